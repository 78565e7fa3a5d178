''' <summary>
''' Welcome form that reads settings from GAL.cfg when it loads, shows the picture and continue
''' button for the current language, and lets the user switch language by clicking one of four
''' pictures. A continue button or a timer tick stops the timer, reads 37 message lines for the
''' language into Msgtxt and opens Co_Dane as a modal dialog. Jezyk is the shared state: Czytaj_cfg
''' sets it, the picture clicks change it, and Zmiana_jezyka and Czytaj_Msg both select by it. The
''' exit button stops the timer and calls Zapisz_cfg before closing.
''' </summary>
Public Class Co_Wita
    ''' <summary>
    ''' Receives the GAL.cfg fields that are read only to be skipped, so that the following Input
    ''' calls stay aligned with the file layout.
    ''' </summary>
    Dim roblok As String

    Private Sub btnDalej0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalej0.Click
        ' ShowDialog fails on a form that is already visible, so Co_Dane is hidden first; stopping
        ' the timer keeps the tick handler from opening the dialog a second time.
        Co_Dane.Visible = False : Timer1.Stop()
        Call Czytaj_Msg()
        Co_Dane.ShowDialog()
    End Sub

    Private Sub btnDalej1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalej1.Click
        Co_Dane.Visible = False : Timer1.Stop()
        Call Czytaj_Msg()
        Co_Dane.ShowDialog()
    End Sub

    Private Sub btnDalej2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalej2.Click
        Co_Dane.Visible = False : Timer1.Stop()
        Call Czytaj_Msg()
        Co_Dane.ShowDialog()
    End Sub

    Private Sub btnDalej3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalej3.Click
        Co_Dane.Visible = False : Timer1.Stop()
        Call Czytaj_Msg()
        Co_Dane.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Unlike the buttons, the timer path hides this form and closes it once the dialog
        ' returns.
        Me.Hide() : Co_Dane.Visible = False : Timer1.Stop()
        Call Czytaj_Msg()
        Co_Dane.ShowDialog()
        Close()
    End Sub

    Private Sub Co_Wita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The timer starts before the settings are read, so the form advances on its own unless a
        ' button stops the timer first.
        Timer1.Start()
        Call Czytaj_cfg()
        Call Zmiana_jezyka()
    End Sub

    Private Sub btnKoniec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKoniec.Click
        Timer1.Stop()
        Call Zapisz_cfg()
        Close()
    End Sub
    ''' <summary>
    ''' Reads GAL.cfg as a fixed sequence of values, mostly alternating data and separator fields;
    ''' values read into i and hp are discarded. Any added or reordered field in the file needs the
    ''' same change here.
    ''' </summary>
    Private Sub Czytaj_cfg()
        Dim i As Integer
        Dim hp As Single
        FileOpen(1, Application.StartupPath & "\GAL.cfg", OpenMode.Input)
        Input(1, Jezyk) : Input(1, roblok) : Input(1, TypPr) : Input(1, roblok)
        Input(1, Uklad) : Input(1, roblok) : Input(1, L) : Input(1, roblok)
        Input(1, a) : Input(1, roblok) : Input(1, Teznik) : Input(1, roblok)
        Input(1, W) : Input(1, roblok) : Input(1, Qd) : Input(1, roblok)
        Input(1, QdN) : Input(1, roblok) : Input(1, N) : Input(1, roblok)
        Input(1, qL200) : Input(1, roblok) : Input(1, i) : Input(1, roblok)
        Input(1, Wybr_platew) : Input(1, roblok) : Input(1, Wybr_platew1)
        Input(1, roblok) : Input(1, Szuka) : Input(1, roblok) : Input(1, hp)
        Input(1, roblok) : Input(1, hp) : Input(1, roblok) : Input(1, i)
        Input(1, roblok) : Input(1, i) : Input(1, roblok) : Input(1, hp)
        Input(1, roblok) : Input(1, hp) : Input(1, roblok) : Input(1, hp)
        Input(1, roblok) : Input(1, hp) : Input(1, roblok) : Input(1, i)
        Input(1, roblok) : Input(1, i) : Input(1, roblok) : Input(1, hp)
        Input(1, roblok) : Input(1, Nazwa1) : Input(1, Nazwa2)
        Input(1, Userteznik) : Input(1, roblok) : Input(1, i)
        FileClose(1)
        ' Whatever value the file holds, Userteznik always starts at 0 after loading.
        Userteznik = 0
    End Sub
   
    Private Sub Zmiana_jezyka()
        ' Every language's visuals are reset first so that only the branch for the current Jezyk
        ' ends up visible; Jezyk also indexes both image lists.
        PictureBox1.BorderStyle = 0 : PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0 : PictureBox4.BorderStyle = 0
        PictureBox5.Visible = False : PictureBox7.Visible = False
        PictureBox8.Visible = False : PictureBox9.Visible = False
        btnDalej0.Visible = False : btnDalej1.Visible = False
        btnDalej2.Visible = False : btnDalej3.Visible = False
        PictureBox6.Image = ImlWybierzJ.Images(Jezyk)
        btnKoniec.Image = imlKoniec.Images(Jezyk)
        Select Case Jezyk
            Case 0 : PictureBox5.Visible = True : btnDalej0.Visible = True
            Case 1 : PictureBox7.Visible = True : btnDalej1.Visible = True
            Case 2 : PictureBox8.Visible = True : btnDalej2.Visible = True
            Case 3 : PictureBox9.Visible = True : btnDalej3.Visible = True
        End Select
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Jezyk = 0 : Call Zmiana_jezyka()
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Jezyk = 1 : Call Zmiana_jezyka()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Jezyk = 2 : Call Zmiana_jezyka()
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Jezyk = 3 : Call Zmiana_jezyka()
    End Sub
    ''' <summary>
    ''' Chooses the message file by Jezyk and fills Msgtxt entries 1 to 37, so the file must supply
    ''' at least 37 values; entry 0 is left untouched.
    ''' </summary>
    Private Sub Czytaj_Msg()
        Dim I As Integer
        Dim Msj As String = ""
        Select Case Jezyk
            Case 0 : Msj = "\GALpl.txt"
            Case 1 : Msj = "\GALgb.txt"
            Case 2 : Msj = "\GALru.txt"
            Case 3 : Msj = "\GALde.txt"
        End Select
        FileOpen(1, Application.StartupPath & Msj, OpenMode.Input)
        For I = 1 To 37 : Input(1, Msgtxt(I)) : Next : FileClose(1)
    End Sub

End Class
