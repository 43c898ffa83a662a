<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbout))
        Me.ThirteenForm1 = New Raptor_sNest.ThirteenForm()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblActiveIndicator0 = New System.Windows.Forms.Label()
        Me.lblLockText = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblActiveText = New System.Windows.Forms.Label()
        Me.lblMesgText = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblLockIndicator = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblArmedIndicator = New System.Windows.Forms.Label()
        Me.lblActiveIndicator = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ThirteenButton1 = New Raptor_sNest.ThirteenButton()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.ThirteenForm1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = Raptor_sNest.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.LblDate)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox3)
        Me.ThirteenForm1.Controls.Add(Me.Label9)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveIndicator0)
        Me.ThirteenForm1.Controls.Add(Me.lblLockText)
        Me.ThirteenForm1.Controls.Add(Me.lblVersion)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveText)
        Me.ThirteenForm1.Controls.Add(Me.lblMesgText)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox2)
        Me.ThirteenForm1.Controls.Add(Me.lblLockIndicator)
        Me.ThirteenForm1.Controls.Add(Me.Label8)
        Me.ThirteenForm1.Controls.Add(Me.lblArmedIndicator)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveIndicator)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton1)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(288, 225)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "Raptor's Nest - About"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.Raptor_sNest.My.Resources.Resources.Fenrodex_mid__160x240_
        Me.PictureBox3.Location = New System.Drawing.Point(228, 161)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(42, 31)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 22
        Me.PictureBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label9.Location = New System.Drawing.Point(13, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 5)
        Me.Label9.TabIndex = 21
        '
        'lblActiveIndicator0
        '
        Me.lblActiveIndicator0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblActiveIndicator0.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblActiveIndicator0.Location = New System.Drawing.Point(-141, 155)
        Me.lblActiveIndicator0.Name = "lblActiveIndicator0"
        Me.lblActiveIndicator0.Size = New System.Drawing.Size(571, 2)
        Me.lblActiveIndicator0.TabIndex = 20
        '
        'lblLockText
        '
        Me.lblLockText.AutoSize = True
        Me.lblLockText.Location = New System.Drawing.Point(13, 172)
        Me.lblLockText.Name = "lblLockText"
        Me.lblLockText.Size = New System.Drawing.Size(172, 17)
        Me.lblLockText.TabIndex = 19
        Me.lblLockText.Text = "Copyright: Sample Works"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(109, 48)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(27, 17)
        Me.lblVersion.TabIndex = 18
        Me.lblVersion.Text = "ver."
        '
        'lblActiveText
        '
        Me.lblActiveText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblActiveText.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblActiveText.Location = New System.Drawing.Point(13, 191)
        Me.lblActiveText.Name = "lblActiveText"
        Me.lblActiveText.Size = New System.Drawing.Size(171, 5)
        Me.lblActiveText.TabIndex = 17
        '
        'lblMesgText
        '
        Me.lblMesgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMesgText.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblMesgText.Location = New System.Drawing.Point(-141, 115)
        Me.lblMesgText.Name = "lblMesgText"
        Me.lblMesgText.Size = New System.Drawing.Size(571, 2)
        Me.lblMesgText.TabIndex = 16
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Raptor_sNest.My.Resources.Resources.RaptorClaws_New_Gray_Tray
        Me.PictureBox2.Location = New System.Drawing.Point(15, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'lblLockIndicator
        '
        Me.lblLockIndicator.AutoSize = True
        Me.lblLockIndicator.Location = New System.Drawing.Point(12, 131)
        Me.lblLockIndicator.Name = "lblLockIndicator"
        Me.lblLockIndicator.Size = New System.Drawing.Size(152, 17)
        Me.lblLockIndicator.TabIndex = 14
        Me.lblLockIndicator.Text = "Creator: Jordan Sample"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(-141, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(571, 2)
        Me.Label8.TabIndex = 13
        '
        'lblArmedIndicator
        '
        Me.lblArmedIndicator.AutoSize = True
        Me.lblArmedIndicator.Font = New System.Drawing.Font("Segoe UI Semilight", 8.75!)
        Me.lblArmedIndicator.Location = New System.Drawing.Point(109, 81)
        Me.lblArmedIndicator.Name = "lblArmedIndicator"
        Me.lblArmedIndicator.Size = New System.Drawing.Size(172, 30)
        Me.lblArmedIndicator.TabIndex = 3
        Me.lblArmedIndicator.Text = "Created to help users supervise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USB Raptor status remotely. "
        '
        'lblActiveIndicator
        '
        Me.lblActiveIndicator.AutoSize = True
        Me.lblActiveIndicator.Location = New System.Drawing.Point(107, 33)
        Me.lblActiveIndicator.Name = "lblActiveIndicator"
        Me.lblActiveIndicator.Size = New System.Drawing.Size(166, 17)
        Me.lblActiveIndicator.TabIndex = 2
        Me.lblActiveIndicator.Text = "Raptor's Nest is a free utility."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Raptor_sNest.My.Resources.Resources.About
        Me.PictureBox1.Location = New System.Drawing.Point(228, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'ThirteenButton1
        '
        Me.ThirteenButton1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton1.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ThirteenButton1.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton1.Location = New System.Drawing.Point(219, 201)
        Me.ThirteenButton1.Name = "ThirteenButton1"
        Me.ThirteenButton1.Size = New System.Drawing.Size(51, 21)
        Me.ThirteenButton1.TabIndex = 0
        Me.ThirteenButton1.Text = "OK"
        Me.ThirteenButton1.UseVisualStyleBackColor = False
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Location = New System.Drawing.Point(109, 64)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(33, 17)
        Me.LblDate.TabIndex = 23
        Me.LblDate.Text = "date"
        '
        'FrmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 225)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAbout"
        Me.ShowInTaskbar = False
        Me.Text = "About"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ThirteenForm1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ThirteenForm1 As ThirteenForm
    Friend WithEvents ThirteenButton1 As ThirteenButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblArmedIndicator As Label
    Friend WithEvents lblActiveIndicator As Label
    Friend WithEvents lblLockIndicator As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblMesgText As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblActiveText As Label
    Friend WithEvents lblVersion As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents lblActiveIndicator0 As Label
    Friend WithEvents lblLockText As Label
    Friend WithEvents LblDate As Label
End Class
