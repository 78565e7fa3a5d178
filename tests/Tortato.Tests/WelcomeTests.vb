''' <summary>
''' Starts Co_Wita on GAL.cfg and checks the globals it reads, along with which title and Next
''' button are shown for the language. Exit is checked to write GAL.cfg in a form the next start
''' reads back.
''' </summary>
Public Class WelcomeTests
    Inherits FormTest

    <Fact>
    Public Sub StartReadsGalCfgAndShowsStoredLanguage()
        WriteCfgWithLanguage(2)
        Using w As New Co_Wita
            w.Show()
            Assert.Equal(2, Jezyk)
            Assert.Equal(11, TypPr)
            Assert.Equal(6.0!, L)
            Assert.Equal(30, Wybr_platew)
            ' With language 2, only the third title and the third Next button are visible.
            Assert.True(w.PictureBox8.Visible And w.btnDalej2.Visible)
            Assert.False(w.PictureBox5.Visible Or w.PictureBox7.Visible Or w.PictureBox9.Visible)
            Assert.False(w.btnDalej0.Visible Or w.btnDalej1.Visible Or w.btnDalej3.Visible)
            Assert.NotNull(w.PictureBox6.Image)
        End Using
    End Sub

    <Fact>
    Public Sub FlagClickSwitchesTitleAndNext()
        Using w As New Co_Wita
            w.Show()
            Dim flags = {w.PictureBox1, w.PictureBox2, w.PictureBox3, w.PictureBox4}
            Dim titles = {w.PictureBox5, w.PictureBox7, w.PictureBox8, w.PictureBox9}
            Dim nexts = {w.btnDalej0, w.btnDalej1, w.btnDalej2, w.btnDalej3}
            ' Each flag click must leave only its own title and Next button visible.
            For j = 3 To 0 Step -1
                ClickOn(flags(j))
                Assert.Equal(j, Jezyk)
                For k = 0 To 3
                    Assert.Equal(k = j, titles(k).Visible)
                    Assert.Equal(k = j, nexts(k).Visible)
                Next
                Assert.NotNull(w.btnKoniec.Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitWritesGalCfgThatTheNextStartReadsBack()
        ' Every line but the changed ones is written as GAL.cfg ships it.
        Dim expected = File.ReadAllLines(ShippedCfg)
        expected(0) = "3,Jezyk"
        expected(3) = "7.5,""rozp_L"""
        Using w As New Co_Wita
            w.Show()
            ClickOn(w.PictureBox4)
            L = 7.5!
            w.btnKoniec.PerformClick()
        End Using
        Assert.Equal(expected, File.ReadAllLines(Cfg))
        ' The globals are cleared so the second start can only get 3, 7.5 and 30 from the file.
        Jezyk = 0 : L = 0 : Wybr_platew = 0
        Using w As New Co_Wita
            w.Show()
            Assert.Equal(3, Jezyk)
            Assert.Equal(7.5!, L)
            Assert.Equal(30, Wybr_platew)
            Assert.True(w.btnDalej3.Visible)
        End Using
    End Sub
End Class
