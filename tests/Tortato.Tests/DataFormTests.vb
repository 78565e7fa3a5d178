''' <summary>
''' Starts Co_Wita and acts inside the default-instance Co_Dane and Co_Wybrany dialogs through
''' WhenShown, which has to be set up before the click that opens each one. The tests check the
''' language of labels and messages, the values stored in globals and in GAL.cfg, and which globals
''' Co_Dane hands the chooser. CzytajSng is also called directly, with WyjscieSng reset to True
''' before each read.
''' </summary>
Public Class DataFormTests
    Inherits FormTest

    <Fact>
    Public Sub NextOpensDataFormWhoseConfirmStoresTheValues()
        Dim shown As String = Nothing
        Using w As New Co_Wita
            w.Show()
            ' This is set up before the click because btnDalej0 blocks until the dialog closes.
            WhenShown(Dane, Sub()
                shown = Dane.Label1.Text & "|" & Dane.txtL.Text & "|" & Dane.btnDalej.Text & "|" & Dane.rbZ.Checked &
                    "|" & (Dane.PictureBox1.Image IsNot Nothing)
                ' A comma and a dot both parse, giving 7.5 and 1.25.
                Dane.txtL.Text = "7,5"
                Dane.txta.Text = "1.25"
                Dane.btnDalej.PerformClick()
            End Sub)
            w.btnDalej0.PerformClick()
            Assert.Equal("Rozpiętość L|6.00|Zatwierdź|True|True", shown)
            Assert.False(Dane.Visible)
            Assert.Equal(7.5!, L)
            Assert.Equal(1.25!, a)
            w.btnKoniec.PerformClick()
        End Using
        ' Exit writes L with a dot, even though it was typed with a comma.
        Assert.Contains("7.5,""rozp_L""", File.ReadAllLines(Cfg))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub TimerOpensDataFormInTheStoredLanguage()
        WriteCfgWithLanguage(2)
        Dim shown As String = Nothing
        Using w As New Co_Wita
            w.Show()
            WhenShown(Dane, Sub()
                shown = Dane.Label1.Text & "|" & Dane.btnWroc.Text
                Dane.btnWroc.PerformClick()
            End Sub)
            ' A short Timer1 interval lets it open the data form without a click. The loop pumps
            ' messages until the action has run or 5 s have passed.
            w.Timer1.Interval = 10
            Dim waited = Stopwatch.StartNew()
            While shown Is Nothing And waited.ElapsedMilliseconds < 5000
                Application.DoEvents()
            End While
        End Using
        Assert.Equal("Пролёт L|Назад", shown)
    End Sub

    <Fact>
    Public Sub BadValueKeepsDataFormOpenWithLanguageMessage()
        WriteCfgWithLanguage(3)
        Dim stillOpen As Boolean
        Using w As New Co_Wita
            w.Show()
            WhenShown(Dane, Sub()
                ' Only the emptied box fails, so exactly one message is kept and the form stays
                ' open until Back is clicked.
                Dane.txtN.Text = ""
                Dane.btnDalej.PerformClick()
                stillOpen = Dane.Visible
                Dane.btnWroc.PerformClick()
            End Sub)
            w.btnDalej3.PerformClick()
        End Using
        Assert.True(stillOpen)
        Assert.Equal({"Datenfehler|Geben Sie eine Zahl ein."}, Messages)
    End Sub

    <Fact>
    Public Sub ChooserGetsProfileTypeAndTplusOnlyForZ()
        Dim lists As New List(Of String)
        Using w As New Co_Wita
            w.Show()
            WhenShown(Dane, Sub()
                ' The t+ box stays checked for both types, yet for C the chooser receives Tplus as
                ' False and hides cmbTplus.
                Dane.chkTplus.Checked = True
                For Each typ In {Dane.rbC, Dane.rbZ}
                    typ.Checked = True
                    ' This is set up anew for each type before btnWybierz, because the chooser
                    ' opens modally inside Co_Dane's own modal loop.
                    WhenShown(Wybrany, Sub()
                        lists.Add(TypPr & " " & Tplus & " " & Wybrany.cmbLista_pdgr.Text & " " & Wybrany.cmbTplus.Visible)
                        Wybrany.btnWroc.PerformClick()
                    End Sub)
                    Dane.btnWybierz.PerformClick()
                Next
                Dane.btnWroc.PerformClick()
            End Sub)
            w.btnDalej0.PerformClick()
        End Using
        Assert.Equal({"21 False C225x65 t= 1.5 False", "11 True Z225x65/70 t= 1.5 True"}, lists)
    End Sub

    <Fact>
    Public Sub CzytajSngTakesEitherSeparatorInEitherCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            For Each name In {"en-US", "pl-PL"}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
                ' A failed read only clears WyjscieSng, so it must still be True after both
                ' separators in both cultures.
                WyjscieSng = True
                Assert.Equal(7.5!, CzytajSng("7,5"))
                Assert.Equal(7.5!, CzytajSng("7.5"))
                Assert.True(WyjscieSng)
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub CzytajSngRejectsEmptyAndNonNumericText()
        ' Only the three texts that CzytajSng shows are set, so no Co_Wita is needed.
        Msgtxt(18) = "not a number" : Msgtxt(36) = "title" : Msgtxt(37) = "enter a number"
        WyjscieSng = True
        Assert.Equal(0!, CzytajSng(""))
        Assert.False(WyjscieSng)
        WyjscieSng = True
        Assert.Equal(0!, CzytajSng("abc"))
        Assert.False(WyjscieSng)
        ' Empty text shows texts 36 and 37, while non-numeric text puts text 18 before 37 on a new
        ' line.
        Assert.Equal({"title|enter a number", "title|not a number" & vbCr & "enter a number"}, Messages)
    End Sub
End Class
