''' <summary>
''' Drives Co_Wybrany directly: each test sets the globals it reads through Open, clicks Next or
''' Back, and then checks Wybr_platew, Wybr_platew1 and WyjscieWybr. Entries walks every height and
''' position and records the index each entry gets, so the other tests can compare against the whole
''' listing. Entries(11, False) is the plain Z list, and it serves as the reference that t+ indexes
''' are checked against.
''' </summary>
Public Class ChooserTests
    Inherits FormTest

    ''' <summary>Opens the chooser on a stored purlin with the globals that Co_Dane hands it.</summary>
    Private Shared Function Open(typ As Integer, plus As Boolean, flat As Integer) As Co_Wybrany
        TypPr = typ : Tplus = plus : Wybr_platew = flat : Jezyk = 0
        Dim f As New Co_Wybrany
        f.Show()
        Return f
    End Function

    ''' <summary>Each entry that the chooser lists, by height and position, with the Wybr_platew that picking it gives.</summary>
    Private Shared Function Entries(typ As Integer, plus As Boolean) As List(Of KeyValuePair(Of Integer, String))
        Dim list As New List(Of KeyValuePair(Of Integer, String))
        ' Each selection updates Wybr_platew, so each recorded pair holds the index the chooser
        ' gives that entry along with its text.
        Using f = Open(typ, plus, 0)
            ' Heights 0 to 9 are taken as the whole of cmbListaH. The inner loop reads Items.Count
            ' after each height change, because heights can list different numbers of positions.
            For h = 0 To 9
                f.cmbListaH.SelectedIndex = h
                For p = 0 To f.cmbLista_pdgr.Items.Count - 1
                    f.cmbLista_pdgr.SelectedIndex = p
                    list.Add(New KeyValuePair(Of Integer, String)(Wybr_platew, f.cmbLista_pdgr.Text))
                Next
            Next
        End Using
        Return list
    End Function

    Private Shared Function FlangeGroup(entry As String) As String
        ' Keeps the text before the first "/", so "Z225x65/70 t= 1.5" gives "Z225x65". An entry
        ' with no "/" makes Substring throw, so this suits Z entries only.
        Return entry.Substring(0, entry.IndexOf("/"))
    End Function

    <Fact>
    Public Sub ChooserOpensOnStoredPurlinAndNextGivesTheChoice()
        Using f = Open(11, False, 30)
            Assert.Equal("225", f.cmbListaH.Text)
            Assert.Equal("Z225x65/70 t= 1.5", f.cmbLista_pdgr.Text)
            ' Picking position 5 at height 225 and confirming stores index 31 and sets
            ' WyjscieWybr.
            f.cmbLista_pdgr.SelectedIndex = 5
            f.btnDalejpl.PerformClick()
        End Using
        Assert.True(WyjscieWybr)
        Assert.Equal(31, Wybr_platew)
        Using f = Open(11, True, 27)
            Assert.Equal("Z225x60/66 t= 2.0", f.cmbLista_pdgr.Text)
            ' Under t+, the second thickness choice leaves Wybr_platew on the listed entry 27 and
            ' puts the base-group entry 29 in Wybr_platew1.
            f.cmbTplus.SelectedIndex = 1
            f.btnDalejpl.PerformClick()
        End Using
        Assert.Equal(27, Wybr_platew)
        Assert.Equal(29, Wybr_platew1)
        Using f = Open(21, False, 30)
            f.btnWroc.PerformClick()
        End Using
        Assert.False(WyjscieWybr)
    End Sub

    <Fact>
    Public Sub EveryListedEntryReopensOnItselfAndBackKeepsIt()
        Dim full = Entries(11, False)
        ' The plain Z listing numbers its 78 entries 0 to 77 in the order shown, so full(i) is the
        ' entry with index i.
        Assert.Equal(Enumerable.Range(0, 78), full.Select(Function(x) x.Key))
        For Each typ In {11, 21}
            For Each plus In {False, True}
                ' t+ applies to Z only, so the C list is walked just once.
                If typ = 21 And plus Then Continue For
                For Each entry In Entries(typ, plus)
                    ' Under t+ the index still names the entry in the full list.
                    If plus Then Assert.Equal(full(entry.Key).Value, entry.Value)
                    Using f = Open(typ, plus, entry.Key)
                        Assert.Equal(entry.Value, f.cmbLista_pdgr.Text)
                        f.btnWroc.PerformClick()
                    End Using
                    ' Back keeps the index the chooser was opened with.
                    Assert.Equal(entry.Key, Wybr_platew)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub HeightChangeKeepsVariantPosition()
        Using f = Open(11, False, 3)
            f.cmbListaH.SelectedIndex = 4
            Assert.Equal(3, f.cmbLista_pdgr.SelectedIndex)
            f.cmbLista_pdgr.SelectedIndex = 9
            ' From position 9, switching to height 0 lands on position 5, and Wybr_platew follows
            ' at 5.
            f.cmbListaH.SelectedIndex = 0
            Assert.Equal(5, f.cmbLista_pdgr.SelectedIndex)
            Assert.Equal(5, Wybr_platew)
        End Using
    End Sub

    <Fact>
    Public Sub TplusThicknessGivesThatThicknessInTheBaseGroup()
        Dim full = Entries(11, False).Select(Function(x) x.Value).ToList()
        For Each entry In Entries(11, True)
            ' offered starts at 1 so an entry without a visible cmbTplus still gets one pass, with
            ' shown left Nothing.
            Dim k = 0, offered = 1
            Do
                Dim shown As String = Nothing
                Using f = Open(11, True, entry.Key)
                    If f.cmbTplus.Visible Then
                        offered = f.cmbTplus.Items.Count
                        f.cmbTplus.SelectedIndex = k
                        shown = f.cmbTplus.Text
                    End If
                    f.btnDalejpl.PerformClick()
                End Using
                Assert.Equal(entry.Key, Wybr_platew)
                ' Wybr_platew1 must name an entry of the same flange group in the full list that
                ' ends in the picked thickness. With no choice shown, the ending check compares
                ' that entry with its own last three characters.
                Assert.Equal(FlangeGroup(entry.Value), FlangeGroup(full(Wybr_platew1)))
                Assert.EndsWith("t= " & If(shown, full(Wybr_platew1).Substring(full(Wybr_platew1).Length - 3)), full(Wybr_platew1))
                ' The base-group entry lies later in the full list than the t+ entry.
                Assert.True(Wybr_platew1 > Wybr_platew)
                k += 1
            Loop While k < offered
        Next
    End Sub
End Class
