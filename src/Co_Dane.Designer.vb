<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Co_Dane
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txta = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtW = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtQd = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtQdN = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtqL200 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.rbZ = New System.Windows.Forms.RadioButton()
        Me.rbC = New System.Windows.Forms.RadioButton()
        Me.chkTplus = New System.Windows.Forms.CheckBox()
        Me.btnWroc = New System.Windows.Forms.Button()
        Me.btnWybierz = New System.Windows.Forms.Button()
        Me.btnDalej = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 13)
        Me.Label1.TabIndex = 0
        '
        'txtL
        '
        Me.txtL.Location = New System.Drawing.Point(214, 20)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(80, 20)
        Me.txtL.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 13)
        Me.Label2.TabIndex = 2
        '
        'txta
        '
        Me.txta.Location = New System.Drawing.Point(214, 46)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(80, 20)
        Me.txta.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 4
        '
        'txtW
        '
        Me.txtW.Location = New System.Drawing.Point(214, 72)
        Me.txtW.Name = "txtW"
        Me.txtW.Size = New System.Drawing.Size(80, 20)
        Me.txtW.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 6
        '
        'txtQd
        '
        Me.txtQd.Location = New System.Drawing.Point(214, 98)
        Me.txtQd.Name = "txtQd"
        Me.txtQd.Size = New System.Drawing.Size(80, 20)
        Me.txtQd.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 8
        '
        'txtQdN
        '
        Me.txtQdN.Location = New System.Drawing.Point(214, 124)
        Me.txtQdN.Name = "txtQdN"
        Me.txtQdN.Size = New System.Drawing.Size(80, 20)
        Me.txtQdN.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 13)
        Me.Label6.TabIndex = 10
        '
        'txtN
        '
        Me.txtN.Location = New System.Drawing.Point(214, 150)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(80, 20)
        Me.txtN.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 13)
        Me.Label7.TabIndex = 12
        '
        'txtqL200
        '
        Me.txtqL200.Location = New System.Drawing.Point(214, 176)
        Me.txtqL200.Name = "txtqL200"
        Me.txtqL200.Size = New System.Drawing.Size(80, 20)
        Me.txtqL200.TabIndex = 13
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(395, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Tortato.My.Resources.Resources.WskaztypCopl
        Me.PictureBox2.Location = New System.Drawing.Point(20, 212)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(274, 53)
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'rbZ
        '
        Me.rbZ.AutoSize = True
        Me.rbZ.Location = New System.Drawing.Point(20, 272)
        Me.rbZ.Name = "rbZ"
        Me.rbZ.Size = New System.Drawing.Size(40, 17)
        Me.rbZ.TabIndex = 16
        Me.rbZ.Text = "Z"
        Me.rbZ.UseVisualStyleBackColor = True
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(70, 272)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(40, 17)
        Me.rbC.TabIndex = 17
        Me.rbC.Text = "C"
        Me.rbC.UseVisualStyleBackColor = True
        '
        'chkTplus
        '
        Me.chkTplus.AutoSize = True
        Me.chkTplus.Location = New System.Drawing.Point(120, 272)
        Me.chkTplus.Name = "chkTplus"
        Me.chkTplus.Size = New System.Drawing.Size(40, 17)
        Me.chkTplus.TabIndex = 18
        Me.chkTplus.Text = "t+"
        Me.chkTplus.UseVisualStyleBackColor = True
        '
        'btnWroc
        '
        Me.btnWroc.Location = New System.Drawing.Point(20, 300)
        Me.btnWroc.Name = "btnWroc"
        Me.btnWroc.Size = New System.Drawing.Size(118, 36)
        Me.btnWroc.TabIndex = 19
        Me.btnWroc.UseVisualStyleBackColor = True
        '
        'btnWybierz
        '
        Me.btnWybierz.Location = New System.Drawing.Point(158, 300)
        Me.btnWybierz.Name = "btnWybierz"
        Me.btnWybierz.Size = New System.Drawing.Size(118, 36)
        Me.btnWybierz.TabIndex = 20
        Me.btnWybierz.UseVisualStyleBackColor = True
        '
        'btnDalej
        '
        Me.btnDalej.Location = New System.Drawing.Point(296, 300)
        Me.btnDalej.Name = "btnDalej"
        Me.btnDalej.Size = New System.Drawing.Size(118, 36)
        Me.btnDalej.TabIndex = 21
        Me.btnDalej.UseVisualStyleBackColor = True
        '
        'Co_Dane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(435, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDalej)
        Me.Controls.Add(Me.btnWybierz)
        Me.Controls.Add(Me.btnWroc)
        Me.Controls.Add(Me.chkTplus)
        Me.Controls.Add(Me.rbC)
        Me.Controls.Add(Me.rbZ)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtqL200)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtQdN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtQd)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtW)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Co_Dane"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dorrinex"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtW As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtQd As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtQdN As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtqL200 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents rbZ As System.Windows.Forms.RadioButton
    Friend WithEvents rbC As System.Windows.Forms.RadioButton
    Friend WithEvents chkTplus As System.Windows.Forms.CheckBox
    Friend WithEvents btnWroc As System.Windows.Forms.Button
    Friend WithEvents btnWybierz As System.Windows.Forms.Button
    Friend WithEvents btnDalej As System.Windows.Forms.Button
End Class
