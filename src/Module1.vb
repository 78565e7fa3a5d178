Imports System.Math
Module Module1
    Public Jezyk As Integer
    Public TypPr As Integer
    Public Uklad, Teznik, Szuka, Userteznik As Integer
    Public L, a, W, Qd, QdN, N, qL200 As Single
    Public Msgtxt(37) As String
    Public WyjscieSng, WyjscieWybr As Boolean
    Public Wybr_platew, Wybr_platew1, Num_wys, Num_podgr As Integer
    Public Tplus As Boolean
    Public Nazwa1 As String '1 para, nazwa dzialu profili2 TO TERAZ JUZ NIE MA ZNACZENIA
    Public Nazwa2 As String 'nazwa dzialu profili2
    Function CzytajSng(ByVal Txt As String) As Single
        Dim msg As String
        Dim dlug As Integer
        Dim il As Integer
        Dim mob As Integer
        msg = Msgtxt(18)
        msg = msg & vbCr & Msgtxt(37)
        On Error GoTo errorhandler
        Dim posr As String
        ' Formats 1.2 in the current culture, so the second character is the system decimal
        ' separator, e.g. "1,2" gives a comma.
        posr = Format(1.2, "#.#")
        'sekcja sprawdzenia separatora dziesietnego systemu Windows
        If Mid(posr, 2, 1) = "." Then
            mob = 0
        Else
            mob = 1
        End If
        If Txt = "" Or posr = " " Then
            msg = Msgtxt(37)
            MsgBox(msg, MsgBoxStyle.Exclamation, Msgtxt(36))
            CzytajSng = 0.0
            WyjscieSng = False
            Exit Function
        End If
        ' Turns the other separator into the system one, so "2.5" and "2,5" both parse as 2.5 in
        ' CSng.
        dlug = Len(Txt)
        For il = 1 To dlug
            Select Case mob
                Case 0
                    If Mid(Txt, il, 1) = "," Then Mid(Txt, il, 1) = "."
                Case 1
                    If Mid(Txt, il, 1) = "." Then Mid(Txt, il, 1) = ","
            End Select
        Next il
        CzytajSng = CSng(Txt)
        Exit Function
' Error 13 is a type mismatch from CSng on non-numeric text. WyjscieSng is only ever set to False
' here, so callers reset it before reading. Other errors, such as 6 for a number too large for
' Single, show their number and also return 0 with WyjscieSng = False.
errorhandler:
        If Err.Number = 13 Then
            MsgBox(msg, MsgBoxStyle.Exclamation, Msgtxt(36))
            CzytajSng = 0.0
            WyjscieSng = False
        Else
            MsgBox(msg & " " & Format(Err.Number, ""), MsgBoxStyle.Exclamation, "TORTATO")
            WyjscieSng = False
        End If
        Exit Function
    End Function
    ''' <summary>
    ''' Formats in the current culture, then turns commas into dots, e.g. 2.5 with "0.00" gives
    ''' "2,50" and then "2.50".
    ''' </summary>
    Function NaszFor(ByVal liczba As Single, ByVal wzor As String) As String
        NaszFor = Replace(Format(liczba, wzor), ",", ".")
    End Function
    Sub Zapisz_cfg()
        ' Overwrites GAL.cfg on every save. The line order is the file layout. Write followed by
        ' Print puts an unquoted label after the value.
        FileOpen(1, Application.StartupPath + "\GAL.cfg", OpenMode.Output)
        Write(1, Jezyk)
        Print(1, "Jezyk" & vbCrLf)
        WriteLine(1, TypPr, "TypPr")
        WriteLine(1, Uklad, "Uklad")
        WriteLine(1, L, "rozp_L")
        WriteLine(1, a, "a")
        Write(1, Teznik)
        Print(1, "Teznik" & vbCrLf)
        WriteLine(1, W, "wiatr")
        WriteLine(1, Qd, "Qd")
        WriteLine(1, QdN, "QdN")
        WriteLine(1, N, "N")
        WriteLine(1, qL200, "qL200")
        ' These lines are written with the same values on every save.
        Print(1, "3,Indeks stali" & vbCrLf)
        WriteLine(1, Wybr_platew, "Nr_wybr_pl_od_zera")
        WriteLine(1, Wybr_platew1, "Nr_wybr_pl_plus")
        WriteLine(1, Szuka, "Tryb_szukania")
        Print(1, "3.1,C100_grawitacja" & vbCrLf) 'parametr do spawdzania warunku deformacji - udzial ciezaru wlasnego
        Print(1, "1.7,C100_unoszenie" & vbCrLf)
        Print(1, "4,k" & vbCrLf) 'wykladnik potegowy zaleznosci wspolczynnika niestat przyrostu plastyfikacji
        Print(1, "0,sposob mocowania" & vbCrLf)
        Print(1, "2.46,Ie" & vbCrLf)
        Print(1, "0.7,tb" & vbCrLf)
        Print(1, "14.0,hb" & vbCrLf)
        Print(1, "8000.0,broof" & vbCrLf)
        Print(1, "0,a_dach" & vbCrLf)
        Print(1, "1,polac_jako_tarcza" & vbCrLf)
        Print(1, "1.1,gg" & vbCrLf)
        Print(1, Nazwa1 & vbCrLf)         '1 para, nazwa dzialu profili
        Print(1, Nazwa2 & vbCrLf)         '1 para, nazwa dzialu profili2
        Write(1, Userteznik)
        Print(1, "Interwencja_uzytk" & vbCrLf)
        Print(1, "0" & vbCrLf) 'jednostki obliczen
        FileClose(1)
    End Sub

End Module
