<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Co_Wybrany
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Co_Wybrany))
        Me.btnWroc = New System.Windows.Forms.Button()
        Me.btnDalejpl = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbListaH = New System.Windows.Forms.ComboBox()
        Me.cmbLista_pdgr = New System.Windows.Forms.ComboBox()
        Me.cmbTplus = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnWroc
        '
        Me.btnWroc.Image = CType(resources.GetObject("btnWroc.Image"), System.Drawing.Image)
        Me.btnWroc.Location = New System.Drawing.Point(38, 221)
        Me.btnWroc.Name = "btnWroc"
        Me.btnWroc.Size = New System.Drawing.Size(118, 36)
        Me.btnWroc.TabIndex = 9
        Me.btnWroc.UseVisualStyleBackColor = True
        '
        'btnDalejpl
        '
        Me.btnDalejpl.BackColor = System.Drawing.Color.White
        Me.btnDalejpl.Image = CType(resources.GetObject("btnDalejpl.Image"), System.Drawing.Image)
        Me.btnDalejpl.Location = New System.Drawing.Point(267, 221)
        Me.btnDalejpl.Name = "btnDalejpl"
        Me.btnDalejpl.Size = New System.Drawing.Size(118, 36)
        Me.btnDalejpl.TabIndex = 10
        Me.btnDalejpl.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dalej.bmp")
        Me.ImageList1.Images.SetKeyName(1, "dalej_en.bmp")
        Me.ImageList1.Images.SetKeyName(2, "dalej_ru.bmp")
        Me.ImageList1.Images.SetKeyName(3, "dalej_de.bmp")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(274, 53)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'cmbListaH
        '
        Me.cmbListaH.BackColor = System.Drawing.Color.White
        Me.cmbListaH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbListaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbListaH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbListaH.FormattingEnabled = True
        Me.cmbListaH.Items.AddRange(New Object() {"100", "150", "175", "200", "225", "250", "275", "300", "350", "400"})
        Me.cmbListaH.Location = New System.Drawing.Point(68, 113)
        Me.cmbListaH.Name = "cmbListaH"
        Me.cmbListaH.Size = New System.Drawing.Size(52, 24)
        Me.cmbListaH.TabIndex = 12
        '
        'cmbLista_pdgr
        '
        Me.cmbLista_pdgr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLista_pdgr.FormattingEnabled = True
        Me.cmbLista_pdgr.Location = New System.Drawing.Point(155, 115)
        Me.cmbLista_pdgr.Name = "cmbLista_pdgr"
        Me.cmbLista_pdgr.Size = New System.Drawing.Size(118, 21)
        Me.cmbLista_pdgr.TabIndex = 15
        '
        'cmbTplus
        '
        Me.cmbTplus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTplus.FormattingEnabled = True
        Me.cmbTplus.Location = New System.Drawing.Point(320, 117)
        Me.cmbTplus.Name = "cmbTplus"
        Me.cmbTplus.Size = New System.Drawing.Size(47, 21)
        Me.cmbTplus.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(285, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "t+ ="
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(350, 56)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(51, 51)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Z.bmp")
        Me.ImageList3.Images.SetKeyName(1, "C.bmp")
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(40, 38)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(274, 53)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(40, 38)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(274, 53)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 20
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(40, 38)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(290, 53)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 21
        Me.PictureBox5.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "wroc.bmp")
        Me.ImageList2.Images.SetKeyName(1, "wroc_en.bmp")
        Me.ImageList2.Images.SetKeyName(2, "wroc_ru.bmp")
        Me.ImageList2.Images.SetKeyName(3, "wroc_de.bmp")
        '
        'Co_Wybrany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(435, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbTplus)
        Me.Controls.Add(Me.cmbLista_pdgr)
        Me.Controls.Add(Me.cmbListaH)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnDalejpl)
        Me.Controls.Add(Me.btnWroc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Co_Wybrany"
        Me.ShowIcon = False
        Me.Text = "Dorrinex"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnWroc As System.Windows.Forms.Button
    Friend WithEvents btnDalejpl As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbListaH As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLista_pdgr As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTplus As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
End Class
