<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExit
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
        Me.ThirteenForm1 = New Raptor_sNest.ThirteenForm()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.ThirteenCheckBox1 = New Raptor_sNest.ThirteenCheckBox()
        Me.ThirteenButton1 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton2 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenButton3 = New Raptor_sNest.ThirteenButton()
        Me.ThirteenForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = Raptor_sNest.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.lblQuestion)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenCheckBox1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton2)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton3)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(270, 130)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "Raptor's Nest - Exit"
        '
        'lblQuestion
        '
        Me.lblQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblQuestion.Location = New System.Drawing.Point(12, 38)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(246, 30)
        Me.lblQuestion.TabIndex = 0
        Me.lblQuestion.Text = "Exit the program, or hide it to the system tray?"
        '
        'ThirteenCheckBox1
        '
        Me.ThirteenCheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenCheckBox1.Checked = False
        Me.ThirteenCheckBox1.ColorScheme = Raptor_sNest.ThirteenCheckBox.ColorSchemes.Dark
        Me.ThirteenCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenCheckBox1.ForeColor = System.Drawing.Color.White
        Me.ThirteenCheckBox1.Location = New System.Drawing.Point(15, 70)
        Me.ThirteenCheckBox1.Name = "ThirteenCheckBox1"
        Me.ThirteenCheckBox1.Size = New System.Drawing.Size(160, 17)
        Me.ThirteenCheckBox1.TabIndex = 1
        Me.ThirteenCheckBox1.Text = "Remember my choice"
        '
        'ThirteenButton1
        '
        Me.ThirteenButton1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton1.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenButton1.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton1.Location = New System.Drawing.Point(12, 97)
        Me.ThirteenButton1.Name = "ThirteenButton1"
        Me.ThirteenButton1.Size = New System.Drawing.Size(76, 25)
        Me.ThirteenButton1.TabIndex = 2
        Me.ThirteenButton1.Text = "Exit"
        Me.ThirteenButton1.UseVisualStyleBackColor = False
        '
        'ThirteenButton2
        '
        Me.ThirteenButton2.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton2.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenButton2.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton2.Location = New System.Drawing.Point(97, 97)
        Me.ThirteenButton2.Name = "ThirteenButton2"
        Me.ThirteenButton2.Size = New System.Drawing.Size(76, 25)
        Me.ThirteenButton2.TabIndex = 3
        Me.ThirteenButton2.Text = "Hide to tray"
        Me.ThirteenButton2.UseVisualStyleBackColor = False
        '
        'ThirteenButton3
        '
        Me.ThirteenButton3.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton3.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ThirteenButton3.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton3.Location = New System.Drawing.Point(182, 97)
        Me.ThirteenButton3.Name = "ThirteenButton3"
        Me.ThirteenButton3.Size = New System.Drawing.Size(76, 25)
        Me.ThirteenButton3.TabIndex = 4
        Me.ThirteenButton3.Text = "Cancel"
        Me.ThirteenButton3.UseVisualStyleBackColor = False
        '
        'FrmExit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 130)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmExit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Raptor's Nest - Exit"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ThirteenForm1 As Raptor_sNest.ThirteenForm
    Friend WithEvents lblQuestion As Label
    Friend WithEvents ThirteenCheckBox1 As ThirteenCheckBox
    Friend WithEvents ThirteenButton1 As ThirteenButton
    Friend WithEvents ThirteenButton2 As ThirteenButton
    Friend WithEvents ThirteenButton3 As ThirteenButton
End Class
