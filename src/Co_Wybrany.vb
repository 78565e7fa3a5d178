' Lets the user pick one Z section (TypPr 11) or C section (TypPr 21) from a flat catalogue index,
' Wybr_platew. On load the index is split into a height index Num_wys and a position Num_podgr
' within that height, using the height start offsets 0, 6, 12, 18, 26, 37, 48, 57, 66 and 72.
' Lista_pdgr fills the section combo for the current height; when Tplus is set, it leaves out the
' thickest Z gauges, and Pokaz_grub_plus offers extra thicknesses in cmbTplus. The combo handlers
' keep Num_wys, Num_podgr and Wybr_platew in step. btnDalejpl_Click rebuilds the index and sets
' WyjscieWybr to True, while btnWroc_Click sets it to False.
Imports System.Drawing.Printing
Imports System.Drawing

Public Class Co_Wybrany
    ''' <summary>
    ''' Flags for the extra thicknesses 2.0, 2.5 and 3.0 that Pokaz_grub_plus offers in cmbTplus.
    ''' They are reset and recomputed from Num_wys and Num_podgr on each call.
    ''' </summary>
    Dim t20 As Boolean
    Dim t25 As Boolean
    Dim t30 As Boolean
    ''' <summary>
    ''' Number of true flags among t20, t25 and t30, from 0 to 3. Zero hides cmbTplus and Label2.
    ''' </summary>
    Dim Ile_dop_t As Integer

    ''' <summary>
    ''' Rebuilds cmbLista_pdgr for height Num_wys, so Num_wys must be set first. The entries within
    ''' each height are grouped by flange size with rising thickness, and a list position plus that
    ''' height's start offset gives the catalogue index. Any TypPr other than 11 or 21, or a Num_wys
    ''' outside 0 to 9, leaves the list empty.
    ''' </summary>
    Private Sub Lista_pdgr()
        cmbLista_pdgr.Items.Clear()

        Select Case TypPr
            Case 11
                ' Full Z list lengths per height are 6, 6, 6, 8, 11, 11, 9, 9, 6 and 6. With Tplus
                ' they shrink to 4, 4, 4, 6, 8, 8, 6, 6, 4 and 4. For example, height 4 loses
                ' Z225x60/68, Z225x65/74 and Z225x75/83.
                Select Case Num_wys
                    Case 0
                        cmbLista_pdgr.Items.Add("Z100x49/54 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z100x49/56 t= 2.0")
                        ' Under Tplus this thickest gauge is left out, so every later entry in the
                        ' same height moves up one position. The callers undo this shift with
                        ' Num_dod_tlsch.
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z100x49/56 t= 2.5")
                        cmbLista_pdgr.Items.Add("Z100x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z100x60/66 t= 2.0")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z100x60/67 t= 2.5")
                    Case 1
                        cmbLista_pdgr.Items.Add("Z150x49/54 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z150x49/56 t= 2.0")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z150x49/56 t= 2.5")
                        cmbLista_pdgr.Items.Add("Z150x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z150x60/66 t= 2.0")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z150x60/67 t= 2.5")
                    Case 2
                        cmbLista_pdgr.Items.Add("Z175x49/54 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z175x49/56 t= 2.0")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z175x49/56 t= 2.5")
                        cmbLista_pdgr.Items.Add("Z175x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z175x60/66 t= 2.0")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z175x60/67 t= 2.5")
                    Case 3
                        cmbLista_pdgr.Items.Add("Z200x49/54 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z200x49/56 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z200x49/56 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z200x49/57 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z200x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z200x60/66 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z200x60/67 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z200x60/68 t= 3.0")
                    Case 4
                        cmbLista_pdgr.Items.Add("Z225x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z225x60/66 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z225x60/67 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z225x60/68 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z225x65/70 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z225x65/71 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z225x65/73 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z225x65/74 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z225x75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z225x75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z225x75/83 t= 3.0")
                    Case 5
                        cmbLista_pdgr.Items.Add("Z250x60/65 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z250x60/66 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z250x60/67 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z250x60/68 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z250x65/70 t= 1.5")
                        cmbLista_pdgr.Items.Add("Z250x65/71 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z250x65/73 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z250x65/74 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z250x75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z250x75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z250x75/83 t= 3.0")
                    Case 6
                        cmbLista_pdgr.Items.Add("Z275x60/66 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z275x60/67 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z275x60/68 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z275x65/71 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z275x65/73 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z275x65/74 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z275x75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z275x75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z275x75/83 t= 3.0")
                    Case 7
                        cmbLista_pdgr.Items.Add("Z300x 65/71 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z300x 65/73 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z300x 65/74 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z300x 75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z300x 75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z300x 75/83 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z300x92/100 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z300x92/100 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z300x92/100 t= 3.0")
                    Case 8
                        cmbLista_pdgr.Items.Add("Z350x 75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z350x 75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z350x 75/83 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z350x92/100 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z350x92/100 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z350x92/100 t= 3.0")
                    Case 9
                        cmbLista_pdgr.Items.Add("Z400x 75/81 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z400x 75/82 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z400x 75/83 t= 3.0")
                        cmbLista_pdgr.Items.Add("Z400x92/100 t= 2.0")
                        cmbLista_pdgr.Items.Add("Z400x92/100 t= 2.5")
                        If Not Tplus Then cmbLista_pdgr.Items.Add("Z400x92/100 t= 3.0")
                End Select
            ' The C lists are never shortened by Tplus, so their positions always match the full
            ' catalogue layout.
            Case 21
                Select Case Num_wys
                    Case 0
                        ' The trailing numbers are catalogue indexes, equal to the height offset
                        ' plus the list position. For example, C225x65 t= 1.5 sits at position 4
                        ' of height 4, and 26 + 4 = 30.
                        cmbLista_pdgr.Items.Add("C100x51 t= 1.5") '0
                        cmbLista_pdgr.Items.Add("C100x52 t= 2.0") '1
                        cmbLista_pdgr.Items.Add("C100x51 t= 2.5") '2
                        cmbLista_pdgr.Items.Add("C100x59 t= 1.5") '3
                        cmbLista_pdgr.Items.Add("C100x60 t= 2.0") '4
                        cmbLista_pdgr.Items.Add("C100x60 t= 2.5") '5
                    Case 1
                        cmbLista_pdgr.Items.Add("C150x51 t= 1.5") '6
                        cmbLista_pdgr.Items.Add("C150x52 t= 2.0") '7
                        cmbLista_pdgr.Items.Add("C150x51 t= 2.5") '8
                        cmbLista_pdgr.Items.Add("C150x59 t= 1.5") '9
                        cmbLista_pdgr.Items.Add("C150x60 t= 2.0") '10
                        cmbLista_pdgr.Items.Add("C150x60 t= 2.5") '11
                    Case 2
                        cmbLista_pdgr.Items.Add("C175x51 t= 1.5") '12
                        cmbLista_pdgr.Items.Add("C175x52 t= 2.0") '13
                        cmbLista_pdgr.Items.Add("C175x51 t= 2.5") '14
                        cmbLista_pdgr.Items.Add("C175x59 t= 1.5") '15
                        cmbLista_pdgr.Items.Add("C175x60 t= 2.0") '16
                        cmbLista_pdgr.Items.Add("C175x60 t= 2.5") '17
                    Case 3
                        cmbLista_pdgr.Items.Add("C200x51 t= 1.5") '18
                        cmbLista_pdgr.Items.Add("C200x52 t= 2.0") '19
                        cmbLista_pdgr.Items.Add("C200x51 t= 2.5") '20
                        cmbLista_pdgr.Items.Add("C200x52 t= 3.0") '21
                        cmbLista_pdgr.Items.Add("C200x59 t= 1.5") '22
                        cmbLista_pdgr.Items.Add("C200x60 t= 2.0") '23
                        cmbLista_pdgr.Items.Add("C200x60 t= 2.5") '24
                        cmbLista_pdgr.Items.Add("C200x62 t= 3.0") '25
                    Case 4
                        cmbLista_pdgr.Items.Add("C225x59 t= 1.5") '26
                        cmbLista_pdgr.Items.Add("C225x60 t= 2.0") '27
                        cmbLista_pdgr.Items.Add("C225x60 t= 2.5") '28
                        cmbLista_pdgr.Items.Add("C225x62 t= 3.0") '29
                        cmbLista_pdgr.Items.Add("C225x65 t= 1.5") '30
                        cmbLista_pdgr.Items.Add("C225x66 t= 2.0") '31
                        cmbLista_pdgr.Items.Add("C225x66 t= 2.5") '32
                        cmbLista_pdgr.Items.Add("C225x67 t= 3.0") '33
                        cmbLista_pdgr.Items.Add("C225x74 t= 2.0") '34
                        cmbLista_pdgr.Items.Add("C225x73 t= 2.5") '35
                        cmbLista_pdgr.Items.Add("C225x74 t= 3.0") '36
                    Case 5
                        cmbLista_pdgr.Items.Add("C250x59 t= 1.5") '37
                        cmbLista_pdgr.Items.Add("C250x60 t= 2.0") '38
                        cmbLista_pdgr.Items.Add("C250x60 t= 2.5") '39
                        cmbLista_pdgr.Items.Add("C250x62 t= 3.0") '40
                        cmbLista_pdgr.Items.Add("C250x65 t= 1.5") '41
                        cmbLista_pdgr.Items.Add("C250x66 t= 2.0") '42
                        cmbLista_pdgr.Items.Add("C250x66 t= 2.5") '43
                        cmbLista_pdgr.Items.Add("C250x67 t= 3.0") '44
                        cmbLista_pdgr.Items.Add("C250x74 t= 2.0") '45
                        cmbLista_pdgr.Items.Add("C250x73 t= 2.5") '46
                        cmbLista_pdgr.Items.Add("C250x74 t= 3.0") '47
                    Case 6
                        cmbLista_pdgr.Items.Add("C275x60 t= 2.0") '48
                        cmbLista_pdgr.Items.Add("C275x60 t= 2.5") '49
                        cmbLista_pdgr.Items.Add("C275x62 t= 3.0") '50
                        cmbLista_pdgr.Items.Add("C275x66 t= 2.0") '51
                        cmbLista_pdgr.Items.Add("C275x66 t= 2.5") '52
                        cmbLista_pdgr.Items.Add("C275x67 t= 3.0") '53
                        cmbLista_pdgr.Items.Add("C275x74 t= 2.0") '54
                        cmbLista_pdgr.Items.Add("C275x73 t= 2.5") '55
                        cmbLista_pdgr.Items.Add("C275x74 t= 3.0") '56
                    Case 7
                        cmbLista_pdgr.Items.Add("C300x66 t= 2.0") '57
                        cmbLista_pdgr.Items.Add("C300x66 t= 2.5") '58
                        cmbLista_pdgr.Items.Add("C300x67 t= 3.0") '59
                        cmbLista_pdgr.Items.Add("C300x74 t= 2.0") '60
                        cmbLista_pdgr.Items.Add("C300x73 t= 2.5") '61
                        cmbLista_pdgr.Items.Add("C300x74 t= 3.0") '62
                        cmbLista_pdgr.Items.Add("C300x97 t= 2.0") '63
                        cmbLista_pdgr.Items.Add("C300x96 t= 2.5") '64
                        cmbLista_pdgr.Items.Add("C300x97 t= 3.0") '65
                    Case 8
                        cmbLista_pdgr.Items.Add("C350x74 t= 2.0") '66
                        cmbLista_pdgr.Items.Add("C350x73 t= 2.5") '67
                        cmbLista_pdgr.Items.Add("C350x74 t= 3.0") '68
                        cmbLista_pdgr.Items.Add("C350x97 t= 2.0") '69
                        cmbLista_pdgr.Items.Add("C350x96 t= 2.5") '70
                        cmbLista_pdgr.Items.Add("C350x97 t= 3.0") '71
                    Case 9
                        cmbLista_pdgr.Items.Add("C400x74 t= 2.0") '72
                        cmbLista_pdgr.Items.Add("C400x73 t= 2.5") '73
                        cmbLista_pdgr.Items.Add("C400x74 t= 3.0") '74
                        cmbLista_pdgr.Items.Add("C400x97 t= 2.0") '75
                        cmbLista_pdgr.Items.Add("C400x98 t= 2.5") '76
                        cmbLista_pdgr.Items.Add("C400x97 t= 3.0") '77
                End Select
        End Select
        ' Runs while Num_podgr still holds the previous position. Callers that clamp or change
        ' Num_podgr afterwards call Pokaz_grub_plus again.
        If Tplus Then Pokaz_grub_plus()
    End Sub

    ''' <summary>
    ''' Splits the incoming catalogue index into a height and a position, fills both combos, and
    ''' picks the button images and pictures for the language in Jezyk and the section type in
    ''' TypPr.
    ''' </summary>
    Private Sub Co_Wybrany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        t20 = False
        t25 = False
        t30 = False
        Label2.Visible = False
        cmbTplus.Visible = False
        Dim Num_dod_tlsch As Integer
        ' The cascading upper bounds 5, 11, 17, 25, 36, 47, 56, 65 and 71 are each next height's
        ' offset minus 1. For example, Wybr_platew = 30 is above 25 and not above 36, which gives
        ' Num_wys 4 and Num_podgr 30 - 26 = 4. A value above 71 lands in height 9, and one beyond
        ' 77 gives a position the list does not have.
        Select Case Wybr_platew
            Case Is <= 5
                Num_wys = 0
                Num_podgr = Wybr_platew
            Case Is <= 11
                Num_wys = 1
                Num_podgr = Wybr_platew - 6
            Case Is <= 17
                Num_wys = 2
                Num_podgr = Wybr_platew - 12
            Case Is <= 25
                Num_wys = 3
                Num_podgr = Wybr_platew - 18
            Case Is <= 36
                Num_wys = 4
                Num_podgr = Wybr_platew - 26
            Case Is <= 47
                Num_wys = 5
                Num_podgr = Wybr_platew - 37
            Case Is <= 56
                Num_wys = 6
                Num_podgr = Wybr_platew - 48
            Case Is <= 65
                Num_wys = 7
                Num_podgr = Wybr_platew - 57
            Case Is <= 71
                Num_wys = 8
                Num_podgr = Wybr_platew - 66
            Case Else
                Num_wys = 9
                Num_podgr = Wybr_platew - 72
        End Select
        ' With Tplus the combo holds fewer entries, so the position is shifted down by
        ' Num_dod_tlsch before it is used as an index into it. These thresholds are full
        ' positions: each hidden thickest entry (2 and 5 at heights 0 to 2, 3 and 7 at 3, 3, 7 and
        ' 10 at 4 and 5, 2, 5 and 8 at 6 and 7, 2 and 5 above) shifts the later ones, so they are
        ' not btnDalejpl_Click's short-list thresholds.
        If Tplus Then
            ' Example for Wybr_platew = 30: Num_podgr 4 is above 2 but not above 6, so it becomes
            ' 3. That is Z225x65/70 t= 1.5 in the shortened height 4 list, once Z225x60/68 is
            ' removed.
            Select Case Num_wys
                Case 0 To 2
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                Case 3
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                Case 4 To 5
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                    If Num_podgr > 6 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case 6 To 7
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                    If Num_podgr > 4 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case Else
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
            End Select
            Num_podgr = Num_podgr - Num_dod_tlsch
        End If
        ' Chooses the height combo entry by its position, so cmbListaH must hold one item per
        ' height in the same order as Num_wys.
        cmbListaH.Text = cmbListaH.Items(Num_wys)
        ' Filled only after Num_podgr has been shifted, so the Pokaz_grub_plus call inside works
        ' on the short-list position.
        Lista_pdgr()
        ' Num_podgr must be a valid position in the list just built. Otherwise Items throws.
        cmbLista_pdgr.Text = cmbLista_pdgr.Items(Num_podgr).ToString
        ' Jezyk indexes both button image lists, and its order (0 pl, 1 en, 2 ru, 3 de) must
        ' match the image keys. A value outside 0-3 throws here.
        btnDalejpl.Image = ImageList1.Images(Jezyk)
        btnWroc.Image = ImageList2.Images(Jezyk)
        ' All four flag pictures are hidden first so that exactly one stays visible for a Jezyk of
        ' 0 to 3.
        PictureBox1.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        Select Case Jezyk
            Case 0
                PictureBox1.Visible = True
            Case 1
                PictureBox3.Visible = True
            Case 2
                PictureBox4.Visible = True
            Case 3
                PictureBox5.Visible = True
        End Select
        ' PictureBox2 shows image 0 for Z sections and image 1 for C sections. Any other TypPr
        ' keeps the designer image.
        Select Case TypPr
            Case 11
                PictureBox2.Image = ImageList3.Images(0)
            Case 21
                PictureBox2.Image = ImageList3.Images(1)
        End Select
    End Sub

    ''' <summary>
    ''' Closes with WyjscieWybr = False so the caller can tell the dialog was left without
    ''' confirming. Wybr_platew is not restored here, and it may already have been changed by
    ''' cmbLista_pdgr_SelectedIndexChanged.
    ''' </summary>
    Private Sub btnWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWroc.Click
        WyjscieWybr = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns the current height and list position back into the flat catalogue index, adding back
    ''' the entries that Tplus hid, then closes with WyjscieWybr = True.
    ''' </summary>
    Private Sub btnDalejpl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalejpl.Click
        Dim Num_dod_tlsch As Integer

        ' Same height offsets as the bounds in Co_Wybrany_Load. Position 3 at height 4 gives 26 +
        ' 3 = 29 before the Tplus correction.
        Select Case Num_wys
            Case 0
                Wybr_platew = Num_podgr
            Case 1
                Wybr_platew = 6 + Num_podgr
            Case 2
                Wybr_platew = 12 + Num_podgr
            Case 3
                Wybr_platew = 18 + Num_podgr
            Case 4
                Wybr_platew = 26 + Num_podgr
            Case 5
                Wybr_platew = 37 + Num_podgr
            Case 6
                Wybr_platew = 48 + Num_podgr
            Case 7
                Wybr_platew = 57 + Num_podgr
            Case 8
                Wybr_platew = 66 + Num_podgr
            Case Else
                Wybr_platew = 72 + Num_podgr
        End Select
        ' These thresholds are short-list positions. Under the shortened list each later group
        ' starts one place earlier, so these thresholds sit one below those in Co_Wybrany_Load for
        ' heights 4 to 7. Continuing the example, short position 3 at height 4 is above 2 but not
        ' above 5, so one is added: 29 + 1 = 30, which is where the load started.
        If Tplus Then
            Num_dod_tlsch = 0
            Select Case Num_wys
                Case 0 To 2
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                Case 3
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                Case 4 To 5
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                    If Num_podgr > 5 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case 6 To 7
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                    If Num_podgr > 3 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case Else
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
            End Select
            Wybr_platew = Wybr_platew + Num_dod_tlsch
            ' Wybr_platew1 is the catalogue index plus one plus the chosen cmbTplus entry. For
            ' example, Wybr_platew = 27 with the second entry (index 1) selected gives 27 + 1 + 1
            ' = 29.
            If cmbTplus.Visible Then
                Wybr_platew1 = Wybr_platew + cmbTplus.SelectedIndex + 1
            Else
                ' With no extra thicknesses offered, the offset defaults to one past Wybr_platew.
                Wybr_platew1 = Wybr_platew + 1
            End If
        End If
        ' Set last, just before closing, so that a True result always comes with a recomputed
        ' Wybr_platew.
        WyjscieWybr = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Decides which extra thicknesses to offer from the current height Num_wys and list position
    ''' Num_podgr, then rebuilds cmbTplus. If the position is above 6, or the height is not in a
    ''' matched range, no flag is set and the combo is hidden.
    ''' </summary>
    Private Sub Pokaz_grub_plus()
        t20 = False
        t25 = False
        t30 = False
        ' Example: Num_podgr 1 at height 4 sets t25 and t30 only. That makes Ile_dop_t 2 and
        ' cmbTplus holds "2.5" and "3.0". Position 0 at heights 4 and 5 offers all three.
        Select Case Num_podgr
            Case 0
                Select Case Num_wys
                    Case 0 To 3
                        t20 = True
                        t25 = True
                    Case 4, 5
                        t20 = True
                        t25 = True
                        t30 = True
                    Case Is >= 6
                        t20 = False
                        t25 = True
                        t30 = True
                End Select
            Case 1
                Select Case Num_wys
                    Case 0 To 3
                        t25 = True
                    Case 4, 5
                        t25 = True
                        t30 = True
                    Case Is >= 6
                        t30 = True
                End Select
            Case 2
                Select Case Num_wys
                    Case 0 To 2
                        t20 = True
                        t25 = True
                    Case 3 To 5
                        t30 = True
                    Case 6, 7
                        t25 = True
                        t30 = True
                    Case Is >= 8
                        t25 = True
                        t30 = True
                End Select
            Case 3
                Select Case Num_wys
                    Case 0 To 2
                        t25 = True
                    Case 3 To 5
                        t20 = True
                        t25 = True
                        t30 = True
                    Case 6, 7
                        t30 = True
                    Case Is >= 8
                        t30 = True
                End Select
            Case 4
                t25 = True
                t30 = True
            Case 5
                t30 = True
            Case 6
                t25 = True
                t30 = True
        End Select
        ' Counts the flags so the combo is only shown when it will hold at least one entry, which
        ' keeps Items(0) below valid.
        Ile_dop_t = 0
        If t20 Then Ile_dop_t = 1
        If t25 Then Ile_dop_t = Ile_dop_t + 1
        If t30 Then Ile_dop_t = Ile_dop_t + 1
        If Ile_dop_t = 0 Then
            Label2.Visible = False
            cmbTplus.Visible = False
        Else
            ' Entries are added in rising thickness and only for set flags, so a SelectedIndex
            ' names different thicknesses for different positions. btnDalejpl_Click uses only that
            ' index.
            cmbTplus.Items.Clear()
            If t20 Then cmbTplus.Items.Add("2.0")
            If t25 Then cmbTplus.Items.Add("2.5")
            If t30 Then cmbTplus.Items.Add("3.0")
            ' The first offered thickness is shown by default each time the list is rebuilt, so an
            ' earlier choice in cmbTplus is lost.
            cmbTplus.Text = cmbTplus.Items(0)
            Label2.Visible = True
            cmbTplus.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Switches the height, rebuilds the section list for it, and keeps the previous position where
    ''' possible.
    ''' </summary>
    Private Sub cmbListaH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbListaH.SelectedIndexChanged
        Num_wys = cmbListaH.SelectedIndex
        Lista_pdgr()
        ' Num_podgr is the 0-based list position. It is clamped so that Items(Num_podgr) stays
        ' inside the new list, which can be shorter than the previous height's. Values below 0
        ' select the first entry.
        If Num_podgr > cmbLista_pdgr.Items.Count - 1 Then Num_podgr = cmbLista_pdgr.Items.Count - 1
        If Num_podgr < 0 Then Num_podgr = 0
        cmbLista_pdgr.Text = cmbLista_pdgr.Items(Num_podgr).ToString
        ' Called again because the call inside Lista_pdgr ran before the clamp and may have used a
        ' position the new list does not have.
        If Tplus Then Pokaz_grub_plus()
    End Sub

    ''' <summary>
    ''' Tracks the user's section choice. It recomputes Wybr_platew from the height offset and the
    ''' selected position, with the same Tplus correction as btnDalejpl_Click, so the shared index
    ''' follows the combo before the dialog is confirmed.
    ''' </summary>
    Private Sub cmbLista_pdgr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLista_pdgr.SelectedIndexChanged
        Dim Num_dod_tlsch As Integer
        ' SelectedIndex is -1 when no entry is selected. That gives an index one below the height
        ' offset, before any Tplus correction.
        Num_podgr = cmbLista_pdgr.SelectedIndex
        Select Case Num_wys
            Case 0
                Wybr_platew = Num_podgr
            Case 1
                Wybr_platew = 6 + Num_podgr
            Case 2
                Wybr_platew = 12 + Num_podgr
            Case 3
                Wybr_platew = 18 + Num_podgr
            Case 4
                Wybr_platew = 26 + Num_podgr
            Case 5
                Wybr_platew = 37 + Num_podgr
            Case 6
                Wybr_platew = 48 + Num_podgr
            Case 7
                Wybr_platew = 57 + Num_podgr
            Case 8
                Wybr_platew = 66 + Num_podgr
            Case Else
                Wybr_platew = 72 + Num_podgr
        End Select
        ' Reset before the Tplus test so that without Tplus the index is taken unchanged from the
        ' list position.
        Num_dod_tlsch = 0
        If Tplus Then
            Select Case Num_wys
                Case 0 To 2
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                Case 3
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                Case 4 To 5
                    If Num_podgr > 2 Then Num_dod_tlsch = 1
                    If Num_podgr > 5 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case 6 To 7
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
                    If Num_podgr > 3 Then Num_dod_tlsch = Num_dod_tlsch + 1
                Case Else
                    If Num_podgr > 1 Then Num_dod_tlsch = 1
            End Select
            Wybr_platew = Wybr_platew + Num_dod_tlsch
            t20 = False
            t25 = False
            t30 = False
            Select Case Num_podgr
                Case 0
                    Select Case Num_wys
                        Case 0 To 3
                            t20 = True
                            t25 = True
                        Case 4
                            t20 = True
                            t25 = True
                            t30 = True
                        Case Is >= 6
                            t20 = True
                            t25 = True
                            t30 = True
                    End Select
                Case 1
                    Select Case Num_wys
                        Case 0 To 3
                            t25 = True
                        Case 4, 5
                            t25 = True
                            t30 = True
                        Case Is >= 6
                            t25 = True
                            t30 = True
                    End Select
                Case 2
                    Select Case Num_wys
                        Case 0 To 2
                            t20 = True
                            t25 = True
                        Case 3 To 5
                            t30 = True
                        Case 6, 7
                            t25 = True
                            t30 = True
                        Case Is >= 8
                            t30 = True
                    End Select
                Case 3
                    Select Case Num_wys
                        Case 0 To 2
                            t25 = True
                        Case 3 To 5
                            t20 = True
                            t25 = True
                            t30 = True
                        Case 6, 7
                            t30 = True
                        Case Is >= 8
                            t30 = True
                    End Select
                Case 4
                    t25 = True
                    t30 = True
                Case 5
                    t30 = True
                Case 6
                    t25 = True
                    t30 = True
            End Select
        End If
        ' Rebuilds cmbTplus for the newly selected position using Pokaz_grub_plus's own table,
        ' which resets and recomputes t20, t25 and t30.
        If Tplus Then Pokaz_grub_plus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

End Class
