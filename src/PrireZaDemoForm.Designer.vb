<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrireZaDemoForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrireZaDemoForm))
        Me.yearLabel = New System.Windows.Forms.Label
        Me.rie = New System.Windows.Forms.PictureBox
        Me.logo = New System.Windows.Forms.PictureBox
        Me.logo7 = New System.Windows.Forms.PictureBox
        Me.rie8 = New System.Windows.Forms.PictureBox
        Me.rie7 = New System.Windows.Forms.PictureBox
        Me.rie6 = New System.Windows.Forms.PictureBox
        Me.rie5 = New System.Windows.Forms.PictureBox
        Me.rie4 = New System.Windows.Forms.PictureBox
        Me.rie3 = New System.Windows.Forms.PictureBox
        Me.rie2 = New System.Windows.Forms.PictureBox
        Me.rie1 = New System.Windows.Forms.PictureBox
        CType(Me.rie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rie1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'yearLabel
        '
        Me.yearLabel.BackColor = System.Drawing.Color.Black
        Me.yearLabel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yearLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.yearLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.yearLabel.Location = New System.Drawing.Point(212, 60)
        Me.yearLabel.Name = "yearLabel"
        Me.yearLabel.Size = New System.Drawing.Size(55, 28)
        Me.yearLabel.TabIndex = 17
        Me.yearLabel.Text = "2006"
        Me.yearLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.yearLabel.Visible = False
        '
        'rie
        '
        Me.rie.BackColor = System.Drawing.Color.Transparent
        Me.rie.Location = New System.Drawing.Point(260, 0)
        Me.rie.Name = "rie"
        Me.rie.Size = New System.Drawing.Size(60, 100)
        Me.rie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rie.TabIndex = 15
        Me.rie.TabStop = False
        Me.rie.WaitOnLoad = True
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.logo.Location = New System.Drawing.Point(68, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(200, 100)
        Me.logo.TabIndex = 16
        Me.logo.TabStop = False
        Me.logo.WaitOnLoad = True
        '
        'logo7
        '
        Me.logo7.Image = CType(resources.GetObject("logo7.Image"), System.Drawing.Image)
        Me.logo7.Location = New System.Drawing.Point(36, 272)
        Me.logo7.Name = "logo7"
        Me.logo7.Size = New System.Drawing.Size(104, 28)
        Me.logo7.TabIndex = 14
        Me.logo7.TabStop = False
        Me.logo7.Visible = False
        '
        'rie8
        '
        Me.rie8.Image = CType(resources.GetObject("rie8.Image"), System.Drawing.Image)
        Me.rie8.Location = New System.Drawing.Point(424, 156)
        Me.rie8.Name = "rie8"
        Me.rie8.Size = New System.Drawing.Size(72, 112)
        Me.rie8.TabIndex = 7
        Me.rie8.TabStop = False
        '
        'rie7
        '
        Me.rie7.Image = CType(resources.GetObject("rie7.Image"), System.Drawing.Image)
        Me.rie7.Location = New System.Drawing.Point(344, 152)
        Me.rie7.Name = "rie7"
        Me.rie7.Size = New System.Drawing.Size(72, 112)
        Me.rie7.TabIndex = 6
        Me.rie7.TabStop = False
        '
        'rie6
        '
        Me.rie6.Image = CType(resources.GetObject("rie6.Image"), System.Drawing.Image)
        Me.rie6.Location = New System.Drawing.Point(264, 156)
        Me.rie6.Name = "rie6"
        Me.rie6.Size = New System.Drawing.Size(72, 112)
        Me.rie6.TabIndex = 5
        Me.rie6.TabStop = False
        '
        'rie5
        '
        Me.rie5.Image = CType(resources.GetObject("rie5.Image"), System.Drawing.Image)
        Me.rie5.Location = New System.Drawing.Point(176, 160)
        Me.rie5.Name = "rie5"
        Me.rie5.Size = New System.Drawing.Size(72, 56)
        Me.rie5.TabIndex = 4
        Me.rie5.TabStop = False
        '
        'rie4
        '
        Me.rie4.Image = CType(resources.GetObject("rie4.Image"), System.Drawing.Image)
        Me.rie4.Location = New System.Drawing.Point(136, 180)
        Me.rie4.Name = "rie4"
        Me.rie4.Size = New System.Drawing.Size(72, 56)
        Me.rie4.TabIndex = 3
        Me.rie4.TabStop = False
        '
        'rie3
        '
        Me.rie3.Image = CType(resources.GetObject("rie3.Image"), System.Drawing.Image)
        Me.rie3.Location = New System.Drawing.Point(100, 172)
        Me.rie3.Name = "rie3"
        Me.rie3.Size = New System.Drawing.Size(72, 56)
        Me.rie3.TabIndex = 2
        Me.rie3.TabStop = False
        '
        'rie2
        '
        Me.rie2.Image = CType(resources.GetObject("rie2.Image"), System.Drawing.Image)
        Me.rie2.Location = New System.Drawing.Point(52, 184)
        Me.rie2.Name = "rie2"
        Me.rie2.Size = New System.Drawing.Size(72, 56)
        Me.rie2.TabIndex = 1
        Me.rie2.TabStop = False
        '
        'rie1
        '
        Me.rie1.Image = CType(resources.GetObject("rie1.Image"), System.Drawing.Image)
        Me.rie1.Location = New System.Drawing.Point(20, 172)
        Me.rie1.Name = "rie1"
        Me.rie1.Size = New System.Drawing.Size(72, 56)
        Me.rie1.TabIndex = 0
        Me.rie1.TabStop = False
        '
        'PrireZaDemoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(322, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.yearLabel)
        Me.Controls.Add(Me.rie)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.logo7)
        Me.Controls.Add(Me.rie8)
        Me.Controls.Add(Me.rie7)
        Me.Controls.Add(Me.rie6)
        Me.Controls.Add(Me.rie5)
        Me.Controls.Add(Me.rie4)
        Me.Controls.Add(Me.rie3)
        Me.Controls.Add(Me.rie2)
        Me.Controls.Add(Me.rie1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrireZaDemoForm"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrireZa"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.rie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rie1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rie1 As System.Windows.Forms.PictureBox
    Friend WithEvents rie2 As System.Windows.Forms.PictureBox
    Friend WithEvents rie3 As System.Windows.Forms.PictureBox
    Friend WithEvents rie4 As System.Windows.Forms.PictureBox
    Friend WithEvents rie5 As System.Windows.Forms.PictureBox
    Friend WithEvents rie6 As System.Windows.Forms.PictureBox
    Friend WithEvents rie7 As System.Windows.Forms.PictureBox
    Friend WithEvents rie8 As System.Windows.Forms.PictureBox
    Friend WithEvents logo7 As System.Windows.Forms.PictureBox
    Friend WithEvents rie As System.Windows.Forms.PictureBox
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents yearLabel As System.Windows.Forms.Label

End Class
