<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Co_Wita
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Co_Wita))
        Me.btnDalej0 = New System.Windows.Forms.Button()
        Me.btnKoniec = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.btnDalej1 = New System.Windows.Forms.Button()
        Me.btnDalej2 = New System.Windows.Forms.Button()
        Me.btnDalej3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ImlWybierzJ = New System.Windows.Forms.ImageList(Me.components)
        Me.imlKoniec = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDalej0
        '
        Me.btnDalej0.Image = CType(resources.GetObject("btnDalej0.Image"), System.Drawing.Image)
        Me.btnDalej0.Location = New System.Drawing.Point(246, 263)
        Me.btnDalej0.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDalej0.Name = "btnDalej0"
        Me.btnDalej0.Size = New System.Drawing.Size(118, 36)
        Me.btnDalej0.TabIndex = 1
        Me.btnDalej0.UseVisualStyleBackColor = True
        '
        'btnKoniec
        '
        Me.btnKoniec.Image = CType(resources.GetObject("btnKoniec.Image"), System.Drawing.Image)
        Me.btnKoniec.Location = New System.Drawing.Point(59, 263)
        Me.btnKoniec.Margin = New System.Windows.Forms.Padding(0)
        Me.btnKoniec.Name = "btnKoniec"
        Me.btnKoniec.Size = New System.Drawing.Size(118, 36)
        Me.btnKoniec.TabIndex = 2
        Me.btnKoniec.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(51, 66)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(287, 35)
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(59, 135)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(220, 31)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(52, 68)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(287, 35)
        Me.PictureBox7.TabIndex = 5
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(52, 68)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(287, 35)
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(52, 68)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(287, 35)
        Me.PictureBox9.TabIndex = 7
        Me.PictureBox9.TabStop = False
        '
        'btnDalej1
        '
        Me.btnDalej1.Image = CType(resources.GetObject("btnDalej1.Image"), System.Drawing.Image)
        Me.btnDalej1.Location = New System.Drawing.Point(246, 263)
        Me.btnDalej1.Name = "btnDalej1"
        Me.btnDalej1.Size = New System.Drawing.Size(118, 36)
        Me.btnDalej1.TabIndex = 8
        Me.btnDalej1.UseVisualStyleBackColor = True
        '
        'btnDalej2
        '
        Me.btnDalej2.Image = CType(resources.GetObject("btnDalej2.Image"), System.Drawing.Image)
        Me.btnDalej2.Location = New System.Drawing.Point(246, 263)
        Me.btnDalej2.Name = "btnDalej2"
        Me.btnDalej2.Size = New System.Drawing.Size(118, 36)
        Me.btnDalej2.TabIndex = 9
        Me.btnDalej2.UseVisualStyleBackColor = True
        '
        'btnDalej3
        '
        Me.btnDalej3.Image = CType(resources.GetObject("btnDalej3.Image"), System.Drawing.Image)
        Me.btnDalej3.Location = New System.Drawing.Point(246, 263)
        Me.btnDalej3.Name = "btnDalej3"
        Me.btnDalej3.Size = New System.Drawing.Size(118, 36)
        Me.btnDalej3.TabIndex = 10
        Me.btnDalej3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(81, 199)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 23)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(145, 199)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 23)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(225, 199)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 23)
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(304, 199)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(35, 23)
        Me.PictureBox4.TabIndex = 14
        Me.PictureBox4.TabStop = False
        '
        'ImlWybierzJ
        '
        Me.ImlWybierzJ.ImageStream = CType(resources.GetObject("ImlWybierzJ.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImlWybierzJ.TransparentColor = System.Drawing.Color.Transparent
        Me.ImlWybierzJ.Images.SetKeyName(0, "wybierz_jezyk_pl.bmp")
        Me.ImlWybierzJ.Images.SetKeyName(1, "wybierz_jezyk_en.bmp")
        Me.ImlWybierzJ.Images.SetKeyName(2, "wybierz_jezyk_ru.bmp")
        Me.ImlWybierzJ.Images.SetKeyName(3, "wybierz_jezyk_de.bmp")
        '
        'imlKoniec
        '
        Me.imlKoniec.ImageStream = CType(resources.GetObject("imlKoniec.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlKoniec.TransparentColor = System.Drawing.Color.Transparent
        Me.imlKoniec.Images.SetKeyName(0, "wyjdz.bmp")
        Me.imlKoniec.Images.SetKeyName(1, "wyjdz_en.bmp")
        Me.imlKoniec.Images.SetKeyName(2, "wyjdz_ru.bmp")
        Me.imlKoniec.Images.SetKeyName(3, "wyjdz_de.bmp")
        '
        'Co_Wita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(429, 339)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnDalej3)
        Me.Controls.Add(Me.btnDalej2)
        Me.Controls.Add(Me.btnDalej1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.btnKoniec)
        Me.Controls.Add(Me.btnDalej0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Co_Wita"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dorrinex"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDalej0 As System.Windows.Forms.Button
    Friend WithEvents btnDalej1 As System.Windows.Forms.Button
    Friend WithEvents btnDalej2 As System.Windows.Forms.Button
    Friend WithEvents btnDalej3 As System.Windows.Forms.Button
    Friend WithEvents btnKoniec As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ImlWybierzJ As System.Windows.Forms.ImageList
    Friend WithEvents imlKoniec As System.Windows.Forms.ImageList
End Class
