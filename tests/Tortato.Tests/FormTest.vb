''' <summary>
''' Base of the tests that drive the real forms: each starts from GAL.cfg as shipped, and every
''' message box is closed as it appears, its title and text kept.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared ReadOnly Cfg As String = Path.Combine(Application.StartupPath, "GAL.cfg")
    Protected Shared ReadOnly ShippedCfg As String = Path.Combine(Application.StartupPath, "GAL.shipped.cfg")
    ''' <summary>"title|text" of each message box shown.</summary>
    Protected ReadOnly Messages As New List(Of String)
    Private WithEvents boxCloser As New Timer With {.Interval = 50, .Enabled = True}

    Shared Sub New()
        AddHandler Application.ThreadException, Sub(s, e) Fail(e.Exception)
    End Sub

    Public Sub New()
        File.Copy(ShippedCfg, Cfg, True)
    End Sub

    Private Sub boxCloser_Tick(sender As Object, e As EventArgs) Handles boxCloser.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(f.Text & "|" & CStr(text.GetValue(f)))
                f.Close()
                Exit For
            End If
        Next
    End Sub

    Protected Shared ReadOnly Property Dane As Co_Dane
        Get
            Return Global.Tortato.My.MyProject.Forms.Co_Dane
        End Get
    End Property

    Protected Shared ReadOnly Property Wybrany As Co_Wybrany
        Get
            Return Global.Tortato.My.MyProject.Forms.Co_Wybrany
        End Get
    End Property

    ''' <summary>GAL.cfg as shipped, with its first line (the language) replaced.</summary>
    Protected Sub WriteCfgWithLanguage(jezyk As Integer)
        Dim lines = File.ReadAllLines(Cfg)
        lines(0) = jezyk & ",Jezyk"
        File.WriteAllText(Cfg, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    ''' <summary>
    ''' Runs action from a timer tick once the dialog is shown, inside the modal loop that the next
    ''' call starts. A failure there closes the dialogs and fails the test when it ends.
    ''' </summary>
    Protected Shared Sub WhenShown(dialog As Form, action As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not dialog.Visible Then Return
                               t.Stop()
                               t.Dispose()
                               Try
                                   action()
                               Catch ex As Exception
                                   Fail(ex)
                               End Try
                           End Sub
        t.Start()
    End Sub

    Private Shared failure As Exception

    Private Shared Sub Fail(ex As Exception)
        If failure Is Nothing Then failure = ex
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a PictureBox.</summary>
    Protected Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxCloser.Dispose()
        ' Dialogs whose owner is gone crash Mono's finalizer, so the default instances go now.
        Global.Tortato.My.MyProject.Forms.Co_Dane = Nothing
        Global.Tortato.My.MyProject.Forms.Co_Wybrany = Nothing
        File.Copy(ShippedCfg, Cfg, True)
        Dim ex = failure
        failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("Failed inside a dialog", ex)
    End Sub
End Class
