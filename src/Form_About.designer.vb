<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_About))
        Me.GroupBox_AboutInfo = New System.Windows.Forms.GroupBox()
        Me.lbl_About3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.lbl_About2 = New System.Windows.Forms.Label()
        Me.lbl_About1 = New System.Windows.Forms.Label()
        Me.Label_OpenSite = New System.Windows.Forms.Label()
        Me.Label_SendInfo = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_SendInfo2 = New System.Windows.Forms.Label()
        Me.Label_OpenSite2 = New System.Windows.Forms.Label()
        Me.lbl_About4 = New System.Windows.Forms.Label()
        Me.GroupBox_AboutInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_AboutInfo
        '
        Me.GroupBox_AboutInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_AboutInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_AboutInfo.Controls.Add(Me.lbl_About4)
        Me.GroupBox_AboutInfo.Controls.Add(Me.lbl_About3)
        Me.GroupBox_AboutInfo.Controls.Add(Me.Label3)
        Me.GroupBox_AboutInfo.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_AboutInfo.Location = New System.Drawing.Point(12, 178)
        Me.GroupBox_AboutInfo.Name = "GroupBox_AboutInfo"
        Me.GroupBox_AboutInfo.Size = New System.Drawing.Size(667, 92)
        Me.GroupBox_AboutInfo.TabIndex = 1
        Me.GroupBox_AboutInfo.TabStop = False
        Me.GroupBox_AboutInfo.Text = "Info"
        '
        'lbl_About3
        '
        Me.lbl_About3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_About3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_About3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_About3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.lbl_About3.Location = New System.Drawing.Point(12, 25)
        Me.lbl_About3.Name = "lbl_About3"
        Me.lbl_About3.Size = New System.Drawing.Size(643, 27)
        Me.lbl_About3.TabIndex = 1
        Me.lbl_About3.Text = "A project in collaboration with Mario Rossi, Luca Rossi"
        Me.lbl_About3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(63, 283)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Pribevel System"
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_OK.Location = New System.Drawing.Point(604, 318)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 25)
        Me.Button_OK.TabIndex = 2
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'lbl_About2
        '
        Me.lbl_About2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_About2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.lbl_About2.Location = New System.Drawing.Point(264, 116)
        Me.lbl_About2.Name = "lbl_About2"
        Me.lbl_About2.Size = New System.Drawing.Size(408, 34)
        Me.lbl_About2.TabIndex = 3
        Me.lbl_About2.Text = "Acquisition 1 to 24 channels"
        '
        'lbl_About1
        '
        Me.lbl_About1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_About1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_About1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.lbl_About1.Location = New System.Drawing.Point(264, 68)
        Me.lbl_About1.Name = "lbl_About1"
        Me.lbl_About1.Size = New System.Drawing.Size(408, 29)
        Me.lbl_About1.TabIndex = 4
        Me.lbl_About1.Text = "ZalriVio"
        '
        'Label_OpenSite
        '
        Me.Label_OpenSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_OpenSite.AutoSize = True
        Me.Label_OpenSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OpenSite.ForeColor = System.Drawing.Color.Blue
        Me.Label_OpenSite.Location = New System.Drawing.Point(68, 305)
        Me.Label_OpenSite.Name = "Label_OpenSite"
        Me.Label_OpenSite.Size = New System.Drawing.Size(126, 16)
        Me.Label_OpenSite.TabIndex = 5
        Me.Label_OpenSite.Text = "www.maker.example"
        '
        'Label_SendInfo
        '
        Me.Label_SendInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_SendInfo.AutoSize = True
        Me.Label_SendInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SendInfo.ForeColor = System.Drawing.Color.Blue
        Me.Label_SendInfo.Location = New System.Drawing.Point(43, 325)
        Me.Label_SendInfo.Name = "Label_SendInfo"
        Me.Label_SendInfo.Size = New System.Drawing.Size(181, 16)
        Me.Label_SendInfo.TabIndex = 6
        Me.Label_SendInfo.Text = "engineering@maker.example"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 163)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(331, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Partner blog"
        '
        'Label_SendInfo2
        '
        Me.Label_SendInfo2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_SendInfo2.AutoSize = True
        Me.Label_SendInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SendInfo2.ForeColor = System.Drawing.Color.Blue
        Me.Label_SendInfo2.Location = New System.Drawing.Point(349, 325)
        Me.Label_SendInfo2.Name = "Label_SendInfo2"
        Me.Label_SendInfo2.Size = New System.Drawing.Size(114, 16)
        Me.Label_SendInfo2.TabIndex = 9
        Me.Label_SendInfo2.Text = "partner@mail.example"
        '
        'Label_OpenSite2
        '
        Me.Label_OpenSite2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_OpenSite2.AutoSize = True
        Me.Label_OpenSite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OpenSite2.ForeColor = System.Drawing.Color.Blue
        Me.Label_OpenSite2.Location = New System.Drawing.Point(314, 305)
        Me.Label_OpenSite2.Name = "Label_OpenSite2"
        Me.Label_OpenSite2.Size = New System.Drawing.Size(192, 16)
        Me.Label_OpenSite2.TabIndex = 8
        Me.Label_OpenSite2.Text = "partnerblog.example"
        '
        'lbl_About4
        '
        Me.lbl_About4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_About4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_About4.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_About4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.lbl_About4.Location = New System.Drawing.Point(12, 52)
        Me.lbl_About4.Name = "lbl_About4"
        Me.lbl_About4.Size = New System.Drawing.Size(643, 27)
        Me.lbl_About4.TabIndex = 2
        Me.lbl_About4.Text = "and with the blog ""Partner blog"""
        Me.lbl_About4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(691, 352)
        Me.Controls.Add(Me.Label_SendInfo2)
        Me.Controls.Add(Me.Label_OpenSite2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label_SendInfo)
        Me.Controls.Add(Me.Label_OpenSite)
        Me.Controls.Add(Me.lbl_About1)
        Me.Controls.Add(Me.lbl_About2)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.GroupBox_AboutInfo)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.GroupBox_AboutInfo.ResumeLayout(False)
        Me.GroupBox_AboutInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_AboutInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_About2 As System.Windows.Forms.Label
    Friend WithEvents lbl_About1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_OpenSite As System.Windows.Forms.Label
    Friend WithEvents Label_SendInfo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_About3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_SendInfo2 As System.Windows.Forms.Label
    Friend WithEvents Label_OpenSite2 As System.Windows.Forms.Label
    Friend WithEvents lbl_About4 As System.Windows.Forms.Label
End Class
