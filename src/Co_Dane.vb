''' <summary>
''' Data form, opened modally by Co_Wita. It shows the values loaded from GAL.cfg, opens
''' Co_Wybrany for the purlin, and on confirm reads every text box back with CzytajSng.
''' </summary>
Public Class Co_Dane

    Private Sub Co_Dane_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Msgtxt is loaded by Czytaj_Msg in Co_Wita before this form is shown.
        Label1.Text = Msgtxt(1) : Label2.Text = Msgtxt(2) : Label3.Text = Msgtxt(3)
        Label4.Text = Msgtxt(4) : Label5.Text = Msgtxt(5) : Label6.Text = Msgtxt(6)
        Label7.Text = Msgtxt(7)
        btnWybierz.Text = Msgtxt(8) : btnDalej.Text = Msgtxt(9) : btnWroc.Text = Msgtxt(10)
        txtL.Text = NaszFor(L, "0.00") : txta.Text = NaszFor(a, "0.00")
        txtW.Text = NaszFor(W, "0.00") : txtQd.Text = NaszFor(Qd, "0.00")
        txtQdN.Text = NaszFor(QdN, "0.00") : txtN.Text = NaszFor(N, "0.00")
        txtqL200.Text = NaszFor(qL200, "0.00")
        rbZ.Checked = (TypPr = 11) : rbC.Checked = (TypPr = 21)
        chkTplus.Checked = Tplus
        ' The flags follow the order of Czytaj_Msg's files: pl, gb, ru, de.
        Select Case Jezyk
            Case 0 : PictureBox1.Image = My.Resources.PLm
            Case 1 : PictureBox1.Image = My.Resources.GBm
            Case 2 : PictureBox1.Image = My.Resources.RUm
            Case 3 : PictureBox1.Image = My.Resources.GERm
        End Select
    End Sub

    Private Sub btnWybierz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWybierz.Click
        If rbC.Checked Then TypPr = 21 Else TypPr = 11
        ' t+ is for Z only: Co_Wybrany's index arithmetic under Tplus assumes the shortened Z
        ' lists, while the C lists keep every entry.
        Tplus = chkTplus.Checked And TypPr = 11
        Co_Wybrany.ShowDialog()
    End Sub

    Private Sub btnDalej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalej.Click
        ' CzytajSng only ever sets WyjscieSng to False, so it is reset before reading.
        WyjscieSng = True
        L = CzytajSng(txtL.Text) : a = CzytajSng(txta.Text) : W = CzytajSng(txtW.Text)
        Qd = CzytajSng(txtQd.Text) : QdN = CzytajSng(txtQdN.Text) : N = CzytajSng(txtN.Text)
        qL200 = CzytajSng(txtqL200.Text)
        If WyjscieSng Then Close()
    End Sub

    Private Sub btnWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWroc.Click
        Close()
    End Sub

End Class
