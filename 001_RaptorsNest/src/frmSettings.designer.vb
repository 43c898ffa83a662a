<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSettings))
        Me.ThirteenForm1 = New Raptor_sNest.ThirteenForm()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ThirteenCheckBox6 = New Raptor_sNest.ThirteenCheckBox()
        Me.ThirteenCheckBox5 = New Raptor_sNest.ThirteenCheckBox()
        Me.lblMesgText = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ThirteenCheckBox4 = New Raptor_sNest.ThirteenCheckBox()
        Me.ThirteenCheckBox3 = New Raptor_sNest.ThirteenCheckBox()
        Me.lblLockIndicator = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ThirteenCheckBox7 = New Raptor_sNest.ThirteenCheckBox()
        Me.lblArmedIndicator = New System.Windows.Forms.Label()
        Me.ThirteenCheckBox2 = New Raptor_sNest.ThirteenCheckBox()
        Me.ThirteenCheckBox1 = New Raptor_sNest.ThirteenCheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ThirteenTextBox1 = New Raptor_sNest.ThirteenTextBox()
        Me.lblActiveIndicator = New System.Windows.Forms.Label()
        Me.ThirteenButton2 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton1 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenForm1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = Raptor_sNest.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.GroupBox4)
        Me.ThirteenForm1.Controls.Add(Me.GroupBox3)
        Me.ThirteenForm1.Controls.Add(Me.GroupBox2)
        Me.ThirteenForm1.Controls.Add(Me.GroupBox1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton2)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton1)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(206, 434)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "Raptor's Nest - Settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ThirteenCheckBox6)
        Me.GroupBox4.Controls.Add(Me.ThirteenCheckBox5)
        Me.GroupBox4.Controls.Add(Me.lblMesgText)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 311)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 84)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'ThirteenCheckBox6
        '
        Me.ThirteenCheckBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox6.Checked = False
        Me.ThirteenCheckBox6.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenCheckBox6.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox6.Location = New System.Drawing.Point(16, 27)
        Me.ThirteenCheckBox6.Name = "ThirteenCheckBox6"
        Me.ThirteenCheckBox6.Size = New System.Drawing.Size(59, 17)
        Me.ThirteenCheckBox6.TabIndex = 10
        Me.ThirteenCheckBox6.Text = "Sound"
        '
        'ThirteenCheckBox5
        '
        Me.ThirteenCheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox5.Checked = False
        Me.ThirteenCheckBox5.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenCheckBox5.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox5.Location = New System.Drawing.Point(16, 50)
        Me.ThirteenCheckBox5.Name = "ThirteenCheckBox5"
        Me.ThirteenCheckBox5.Size = New System.Drawing.Size(121, 17)
        Me.ThirteenCheckBox5.TabIndex = 11
        Me.ThirteenCheckBox5.Text = "Pop up a message"
        '
        'lblMesgText
        '
        Me.lblMesgText.AutoSize = True
        Me.lblMesgText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMesgText.Location = New System.Drawing.Point(8, 0)
        Me.lblMesgText.Name = "lblMesgText"
        Me.lblMesgText.Size = New System.Drawing.Size(142, 13)
        Me.lblMesgText.TabIndex = 9
        Me.lblMesgText.Text = "When computer signal is lost"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ThirteenCheckBox4)
        Me.GroupBox3.Controls.Add(Me.ThirteenCheckBox3)
        Me.GroupBox3.Controls.Add(Me.lblLockIndicator)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 221)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(180, 84)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'ThirteenCheckBox4
        '
        Me.ThirteenCheckBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox4.Checked = False
        Me.ThirteenCheckBox4.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenCheckBox4.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox4.Location = New System.Drawing.Point(19, 47)
        Me.ThirteenCheckBox4.Name = "ThirteenCheckBox4"
        Me.ThirteenCheckBox4.Size = New System.Drawing.Size(121, 17)
        Me.ThirteenCheckBox4.TabIndex = 8
        Me.ThirteenCheckBox4.Text = "Pop up a message"
        '
        'ThirteenCheckBox3
        '
        Me.ThirteenCheckBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox3.Checked = False
        Me.ThirteenCheckBox3.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenCheckBox3.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox3.Location = New System.Drawing.Point(19, 24)
        Me.ThirteenCheckBox3.Name = "ThirteenCheckBox3"
        Me.ThirteenCheckBox3.Size = New System.Drawing.Size(59, 17)
        Me.ThirteenCheckBox3.TabIndex = 7
        Me.ThirteenCheckBox3.Text = "Sound"
        '
        'lblLockIndicator
        '
        Me.lblLockIndicator.AutoSize = True
        Me.lblLockIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLockIndicator.Location = New System.Drawing.Point(6, 0)
        Me.lblLockIndicator.Name = "lblLockIndicator"
        Me.lblLockIndicator.Size = New System.Drawing.Size(159, 13)
        Me.lblLockIndicator.TabIndex = 6
        Me.lblLockIndicator.Text = "When computer goes unlocked "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ThirteenCheckBox7)
        Me.GroupBox2.Controls.Add(Me.lblArmedIndicator)
        Me.GroupBox2.Controls.Add(Me.ThirteenCheckBox2)
        Me.GroupBox2.Controls.Add(Me.ThirteenCheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 114)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'ThirteenCheckBox7
        '
        Me.ThirteenCheckBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox7.Checked = False
        Me.ThirteenCheckBox7.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenCheckBox7.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox7.Location = New System.Drawing.Point(20, 25)
        Me.ThirteenCheckBox7.Name = "ThirteenCheckBox7"
        Me.ThirteenCheckBox7.Size = New System.Drawing.Size(123, 17)
        Me.ThirteenCheckBox7.TabIndex = 6
        Me.ThirteenCheckBox7.Text = "Start in system tray"
        '
        'lblArmedIndicator
        '
        Me.lblArmedIndicator.AutoSize = True
        Me.lblArmedIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblArmedIndicator.Location = New System.Drawing.Point(14, 0)
        Me.lblArmedIndicator.Name = "lblArmedIndicator"
        Me.lblArmedIndicator.Size = New System.Drawing.Size(83, 13)
        Me.lblArmedIndicator.TabIndex = 2
        Me.lblArmedIndicator.Text = "Program options"
        '
        'ThirteenCheckBox2
        '
        Me.ThirteenCheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox2.Checked = False
        Me.ThirteenCheckBox2.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenCheckBox2.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox2.Location = New System.Drawing.Point(20, 81)
        Me.ThirteenCheckBox2.Name = "ThirteenCheckBox2"
        Me.ThirteenCheckBox2.Size = New System.Drawing.Size(149, 17)
        Me.ThirteenCheckBox2.TabIndex = 5
        Me.ThirteenCheckBox2.Text = "Show last code received "
        '
        'ThirteenCheckBox1
        '
        Me.ThirteenCheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox1.Checked = False
        Me.ThirteenCheckBox1.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenCheckBox1.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox1.Location = New System.Drawing.Point(20, 53)
        Me.ThirteenCheckBox1.Name = "ThirteenCheckBox1"
        Me.ThirteenCheckBox1.Size = New System.Drawing.Size(124, 17)
        Me.ThirteenCheckBox1.TabIndex = 4
        Me.ThirteenCheckBox1.Text = "Show status details"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ThirteenTextBox1)
        Me.GroupBox1.Controls.Add(Me.lblActiveIndicator)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(13, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 54)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'ThirteenTextBox1
        '
        Me.ThirteenTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ThirteenTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirteenTextBox1.ColorScheme = Raptor_sNest.ThirteenTextBox.ColorSchemes.Dark
        Me.ThirteenTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenTextBox1.ForeColor = System.Drawing.Color.White
        Me.ThirteenTextBox1.Location = New System.Drawing.Point(13, 19)
        Me.ThirteenTextBox1.Name = "ThirteenTextBox1"
        Me.ThirteenTextBox1.Size = New System.Drawing.Size(149, 20)
        Me.ThirteenTextBox1.TabIndex = 0
        '
        'lblActiveIndicator
        '
        Me.lblActiveIndicator.AutoSize = True
        Me.lblActiveIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblActiveIndicator.Location = New System.Drawing.Point(10, -1)
        Me.lblActiveIndicator.Name = "lblActiveIndicator"
        Me.lblActiveIndicator.Size = New System.Drawing.Size(96, 13)
        Me.lblActiveIndicator.TabIndex = 1
        Me.lblActiveIndicator.Text = "Computer to watch"
        '
        'ThirteenButton2
        '
        Me.ThirteenButton2.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton2.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenButton2.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton2.Location = New System.Drawing.Point(120, 405)
        Me.ThirteenButton2.Name = "ThirteenButton2"
        Me.ThirteenButton2.Size = New System.Drawing.Size(73, 23)
        Me.ThirteenButton2.TabIndex = 3
        Me.ThirteenButton2.Text = "OK"
        Me.ThirteenButton2.UseVisualStyleBackColor = False
        '
        'ThirteenButton1
        '
        Me.ThirteenButton1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton1.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ThirteenButton1.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton1.Location = New System.Drawing.Point(41, 405)
        Me.ThirteenButton1.Name = "ThirteenButton1"
        Me.ThirteenButton1.Size = New System.Drawing.Size(73, 23)
        Me.ThirteenButton1.TabIndex = 2
        Me.ThirteenButton1.Text = "Cancel"
        Me.ThirteenButton1.UseVisualStyleBackColor = False
        '
        'FrmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(206, 434)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSettings"
        Me.ShowInTaskbar = False
        Me.Text = "Raptor's Nest"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ThirteenForm1 As ThirteenForm
    Friend WithEvents ThirteenTextBox1 As ThirteenTextBox
    Friend WithEvents lblActiveIndicator As Label
    Friend WithEvents ThirteenButton2 As ThirteenButton
    Friend WithEvents ThirteenButton1 As ThirteenButton
    Friend WithEvents ThirteenCheckBox1 As ThirteenCheckBox
    Friend WithEvents ThirteenCheckBox2 As ThirteenCheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ThirteenCheckBox6 As ThirteenCheckBox
    Friend WithEvents ThirteenCheckBox5 As ThirteenCheckBox
    Friend WithEvents lblMesgText As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ThirteenCheckBox4 As ThirteenCheckBox
    Friend WithEvents ThirteenCheckBox3 As ThirteenCheckBox
    Friend WithEvents lblLockIndicator As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblArmedIndicator As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ThirteenCheckBox7 As ThirteenCheckBox
End Class
