<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UdpTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TmrLost = New System.Windows.Forms.Timer(Me.components)
        Me.NotyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirteenForm1 = New Raptor_sNest.ThirteenForm()
        Me.ThirteenButton6 = New Raptor_sNest.ThirteenButton()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblLockText = New System.Windows.Forms.Label()
        Me.BlinkIndicator = New System.Windows.Forms.Label()
        Me.lblActiveIndicator = New System.Windows.Forms.Label()
        Me.lblArmedIndicator = New System.Windows.Forms.Label()
        Me.lblLockIndicator = New System.Windows.Forms.Label()
        Me.lblMesgText = New System.Windows.Forms.Label()
        Me.lblActiveText = New System.Windows.Forms.Label()
        Me.lblArmedText = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ThirteenButton5 = New Raptor_sNest.ThirteenButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ThirteenButton4 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton3 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton2 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton1 = New Raptor_sNest.ThirteenButton()
        Me.lblActiveIndicator0 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ThirteenButton7 = New Raptor_sNest.ThirteenButton()
        Me.TrayMenu.SuspendLayout()
        Me.ThirteenForm1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmrLost
        '
        Me.TmrLost.Interval = 1000
        '
        'NotyIcon
        '
        Me.NotyIcon.ContextMenuStrip = Me.TrayMenu
        Me.NotyIcon.Text = "Raptor's Nest"
        Me.NotyIcon.Visible = True
        '
        'TrayMenu
        '
        Me.TrayMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.ShowPanelToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.ShowImageMargin = False
        Me.TrayMenu.Size = New System.Drawing.Size(111, 92)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ShowToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'ShowPanelToolStripMenuItem
        '
        Me.ShowPanelToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ShowPanelToolStripMenuItem.Name = "ShowPanelToolStripMenuItem"
        Me.ShowPanelToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ShowPanelToolStripMenuItem.Text = "Show Panel"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.CloseToolStripMenuItem.Text = "Exit"
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = Raptor_sNest.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton7)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton6)
        Me.ThirteenForm1.Controls.Add(Me.lblStatus)
        Me.ThirteenForm1.Controls.Add(Me.Panel1)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox5)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox4)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox3)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox2)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox1)
        Me.ThirteenForm1.Controls.Add(Me.Label9)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton5)
        Me.ThirteenForm1.Controls.Add(Me.Label8)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton4)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton3)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton2)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton1)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveIndicator0)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox6)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(240, 165)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "Raptor's Nest"
        '
        'ThirteenButton6
        '
        Me.ThirteenButton6.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton6.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton6.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton6.Location = New System.Drawing.Point(163, 5)
        Me.ThirteenButton6.Name = "ThirteenButton6"
        Me.ThirteenButton6.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton6.TabIndex = 24
        Me.ThirteenButton6.Text = " ."
        Me.ThirteenButton6.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(79, 107)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(20, 16)
        Me.lblStatus.TabIndex = 22
        Me.lblStatus.Text = "...."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblLockText)
        Me.Panel1.Controls.Add(Me.BlinkIndicator)
        Me.Panel1.Controls.Add(Me.lblActiveIndicator)
        Me.Panel1.Controls.Add(Me.lblArmedIndicator)
        Me.Panel1.Controls.Add(Me.lblLockIndicator)
        Me.Panel1.Controls.Add(Me.lblMesgText)
        Me.Panel1.Controls.Add(Me.lblActiveText)
        Me.Panel1.Controls.Add(Me.lblArmedText)
        Me.Panel1.Location = New System.Drawing.Point(6, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(72, 95)
        Me.Panel1.TabIndex = 21
        '
        'lblLockText
        '
        Me.lblLockText.AutoSize = True
        Me.lblLockText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLockText.Location = New System.Drawing.Point(19, 51)
        Me.lblLockText.Name = "lblLockText"
        Me.lblLockText.Size = New System.Drawing.Size(43, 13)
        Me.lblLockText.TabIndex = 11
        Me.lblLockText.Text = "Locked"
        Me.lblLockText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlinkIndicator
        '
        Me.BlinkIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BlinkIndicator.Location = New System.Drawing.Point(5, 74)
        Me.BlinkIndicator.Name = "BlinkIndicator"
        Me.BlinkIndicator.Size = New System.Drawing.Size(12, 12)
        Me.BlinkIndicator.TabIndex = 1
        '
        'lblActiveIndicator
        '
        Me.lblActiveIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblActiveIndicator.Location = New System.Drawing.Point(5, 8)
        Me.lblActiveIndicator.Name = "lblActiveIndicator"
        Me.lblActiveIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblActiveIndicator.TabIndex = 4
        '
        'lblArmedIndicator
        '
        Me.lblArmedIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblArmedIndicator.Location = New System.Drawing.Point(5, 30)
        Me.lblArmedIndicator.Name = "lblArmedIndicator"
        Me.lblArmedIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblArmedIndicator.TabIndex = 5
        '
        'lblLockIndicator
        '
        Me.lblLockIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblLockIndicator.Location = New System.Drawing.Point(5, 52)
        Me.lblLockIndicator.Name = "lblLockIndicator"
        Me.lblLockIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblLockIndicator.TabIndex = 6
        '
        'lblMesgText
        '
        Me.lblMesgText.AutoSize = True
        Me.lblMesgText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMesgText.Location = New System.Drawing.Point(20, 73)
        Me.lblMesgText.Name = "lblMesgText"
        Me.lblMesgText.Size = New System.Drawing.Size(16, 13)
        Me.lblMesgText.TabIndex = 8
        Me.lblMesgText.Text = "..."
        Me.lblMesgText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblActiveText
        '
        Me.lblActiveText.AutoSize = True
        Me.lblActiveText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblActiveText.Location = New System.Drawing.Point(20, 8)
        Me.lblActiveText.Name = "lblActiveText"
        Me.lblActiveText.Size = New System.Drawing.Size(37, 13)
        Me.lblActiveText.TabIndex = 9
        Me.lblActiveText.Text = "Active"
        Me.lblActiveText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmedText
        '
        Me.lblArmedText.AutoSize = True
        Me.lblArmedText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblArmedText.Location = New System.Drawing.Point(19, 30)
        Me.lblArmedText.Name = "lblArmedText"
        Me.lblArmedText.Size = New System.Drawing.Size(37, 13)
        Me.lblArmedText.TabIndex = 10
        Me.lblArmedText.Text = "Armed"
        Me.lblArmedText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Locked
        Me.PictureBox5.Location = New System.Drawing.Point(135, 68)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 20
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Unlocked
        Me.PictureBox4.Location = New System.Drawing.Point(127, 60)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Disarmed
        Me.PictureBox3.Location = New System.Drawing.Point(119, 52)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Disabled
        Me.PictureBox2.Location = New System.Drawing.Point(111, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Missing
        Me.PictureBox1.Location = New System.Drawing.Point(106, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "..."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ThirteenButton5
        '
        Me.ThirteenButton5.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton5.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton5.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton5.Location = New System.Drawing.Point(97, 5)
        Me.ThirteenButton5.Name = "ThirteenButton5"
        Me.ThirteenButton5.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton5.TabIndex = 13
        Me.ThirteenButton5.Text = "*"
        Me.ThirteenButton5.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(3, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(571, 2)
        Me.Label8.TabIndex = 12
        '
        'ThirteenButton4
        '
        Me.ThirteenButton4.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton4.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenButton4.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton4.Location = New System.Drawing.Point(97, 136)
        Me.ThirteenButton4.Name = "ThirteenButton4"
        Me.ThirteenButton4.Size = New System.Drawing.Size(65, 25)
        Me.ThirteenButton4.TabIndex = 7
        Me.ThirteenButton4.Text = "Settings"
        Me.ThirteenButton4.UseVisualStyleBackColor = False
        '
        'ThirteenButton3
        '
        Me.ThirteenButton3.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton3.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton3.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton3.Location = New System.Drawing.Point(187, 5)
        Me.ThirteenButton3.Name = "ThirteenButton3"
        Me.ThirteenButton3.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton3.TabIndex = 2
        Me.ThirteenButton3.Text = "_"
        Me.ThirteenButton3.UseVisualStyleBackColor = False
        '
        'ThirteenButton2
        '
        Me.ThirteenButton2.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton2.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton2.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton2.Location = New System.Drawing.Point(211, 5)
        Me.ThirteenButton2.Name = "ThirteenButton2"
        Me.ThirteenButton2.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton2.TabIndex = 1
        Me.ThirteenButton2.Text = "x"
        Me.ThirteenButton2.UseVisualStyleBackColor = False
        '
        'ThirteenButton1
        '
        Me.ThirteenButton1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton1.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenButton1.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton1.Location = New System.Drawing.Point(168, 136)
        Me.ThirteenButton1.Name = "ThirteenButton1"
        Me.ThirteenButton1.Size = New System.Drawing.Size(65, 25)
        Me.ThirteenButton1.TabIndex = 0
        Me.ThirteenButton1.Text = "Close"
        Me.ThirteenButton1.UseVisualStyleBackColor = False
        '
        'lblActiveIndicator0
        '
        Me.lblActiveIndicator0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblActiveIndicator0.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblActiveIndicator0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblActiveIndicator0.Location = New System.Drawing.Point(13, 129)
        Me.lblActiveIndicator0.Name = "lblActiveIndicator0"
        Me.lblActiveIndicator0.Size = New System.Drawing.Size(138, 5)
        Me.lblActiveIndicator0.TabIndex = 15
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.RaptorClaw
        Me.PictureBox6.Location = New System.Drawing.Point(-71, 30)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(162, 99)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 23
        Me.PictureBox6.TabStop = False
        '
        'ThirteenButton7
        '
        Me.ThirteenButton7.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton7.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton7.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton7.Location = New System.Drawing.Point(137, 5)
        Me.ThirteenButton7.Name = "ThirteenButton7"
        Me.ThirteenButton7.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton7.TabIndex = 25
        Me.ThirteenButton7.Text = "+"
        Me.ThirteenButton7.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 165)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Raptor's Nest"
        Me.TrayMenu.ResumeLayout(False)
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ThirteenForm1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ThirteenForm1 As ThirteenForm
    Friend WithEvents ThirteenButton2 As ThirteenButton
    Friend WithEvents ThirteenButton1 As ThirteenButton
    Friend WithEvents ThirteenButton3 As ThirteenButton
    Friend WithEvents UdpTimer As Timer
    Friend WithEvents BlinkIndicator As Label
    Friend WithEvents ThirteenButton4 As ThirteenButton
    Friend WithEvents lblLockIndicator As Label
    Friend WithEvents lblArmedIndicator As Label
    Friend WithEvents lblActiveIndicator As Label
    Friend WithEvents lblMesgText As Label
    Friend WithEvents lblLockText As Label
    Friend WithEvents lblArmedText As Label
    Friend WithEvents lblActiveText As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ThirteenButton5 As ThirteenButton
    Friend WithEvents Label9 As Label
    Friend WithEvents lblActiveIndicator0 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblStatus As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents TmrLost As Timer
    Friend WithEvents NotyIcon As NotifyIcon
    Friend WithEvents TrayMenu As ContextMenuStrip
    Friend WithEvents ShowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThirteenButton6 As ThirteenButton
    Friend WithEvents ShowPanelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThirteenButton7 As ThirteenButton
End Class
