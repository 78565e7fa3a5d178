''' <summary>
''' Base of the tests that drive the real forms: it keeps GAL.cfg as it was, closes every message
''' box as it appears and keeps its title and text.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared ReadOnly Cfg As String = Path.Combine(Application.StartupPath, "GAL.cfg")
    Private ReadOnly savedCfg As Byte() = File.ReadAllBytes(Cfg)
    ''' <summary>"title|text" of each message box shown.</summary>
    Protected ReadOnly Messages As New List(Of String)
    Private WithEvents boxCloser As New Timer With {.Interval = 50, .Enabled = True}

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

    ''' <summary>Runs action from a timer tick, so it runs inside the modal loop that the next call starts.</summary>
    Protected Shared Sub Later(action As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               t.Dispose()
                               action()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a PictureBox.</summary>
    Protected Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxCloser.Dispose()
        File.WriteAllBytes(Cfg, savedCfg)
    End Sub
End Class
