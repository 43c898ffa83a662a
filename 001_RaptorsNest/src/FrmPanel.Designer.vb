<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPanel))
        Me.ThirteenForm1 = New Raptor_sNest.ThirteenForm()
        Me.ThirteenButton2 = New Raptor_sNest.ThirteenButton()
        Me.lblLockText = New System.Windows.Forms.Label()
        Me.LblInd = New System.Windows.Forms.Label()
        Me.lblActiveIndicator = New System.Windows.Forms.Label()
        Me.lblArmedIndicator = New System.Windows.Forms.Label()
        Me.lblLockIndicator = New System.Windows.Forms.Label()
        Me.lblMesgText = New System.Windows.Forms.Label()
        Me.lblActiveText = New System.Windows.Forms.Label()
        Me.lblArmedText = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ThirteenForm1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = Raptor_sNest.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton2)
        Me.ThirteenForm1.Controls.Add(Me.lblLockText)
        Me.ThirteenForm1.Controls.Add(Me.LblInd)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveIndicator)
        Me.ThirteenForm1.Controls.Add(Me.lblArmedIndicator)
        Me.ThirteenForm1.Controls.Add(Me.lblLockIndicator)
        Me.ThirteenForm1.Controls.Add(Me.lblMesgText)
        Me.ThirteenForm1.Controls.Add(Me.lblActiveText)
        Me.ThirteenForm1.Controls.Add(Me.lblArmedText)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox1)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(434, 33)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "Raptor's Nest"
        '
        'ThirteenButton2
        '
        Me.ThirteenButton2.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton2.ColorScheme = Raptor_sNest.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton2.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton2.Location = New System.Drawing.Point(412, 1)
        Me.ThirteenButton2.Name = "ThirteenButton2"
        Me.ThirteenButton2.Size = New System.Drawing.Size(20, 19)
        Me.ThirteenButton2.TabIndex = 20
        Me.ThirteenButton2.Text = "x"
        Me.ThirteenButton2.UseVisualStyleBackColor = False
        '
        'lblLockText
        '
        Me.lblLockText.AutoSize = True
        Me.lblLockText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblLockText.Location = New System.Drawing.Point(275, 9)
        Me.lblLockText.Name = "lblLockText"
        Me.lblLockText.Size = New System.Drawing.Size(43, 13)
        Me.lblLockText.TabIndex = 19
        Me.lblLockText.Text = "Locked"
        Me.lblLockText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInd
        '
        Me.LblInd.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.LblInd.Location = New System.Drawing.Point(335, 9)
        Me.LblInd.Name = "LblInd"
        Me.LblInd.Size = New System.Drawing.Size(12, 12)
        Me.LblInd.TabIndex = 12
        '
        'lblActiveIndicator
        '
        Me.lblActiveIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblActiveIndicator.Location = New System.Drawing.Point(107, 9)
        Me.lblActiveIndicator.Name = "lblActiveIndicator"
        Me.lblActiveIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblActiveIndicator.TabIndex = 13
        '
        'lblArmedIndicator
        '
        Me.lblArmedIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblArmedIndicator.Location = New System.Drawing.Point(183, 9)
        Me.lblArmedIndicator.Name = "lblArmedIndicator"
        Me.lblArmedIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblArmedIndicator.TabIndex = 14
        '
        'lblLockIndicator
        '
        Me.lblLockIndicator.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblLockIndicator.Location = New System.Drawing.Point(259, 9)
        Me.lblLockIndicator.Name = "lblLockIndicator"
        Me.lblLockIndicator.Size = New System.Drawing.Size(12, 12)
        Me.lblLockIndicator.TabIndex = 15
        '
        'lblMesgText
        '
        Me.lblMesgText.AutoSize = True
        Me.lblMesgText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblMesgText.Location = New System.Drawing.Point(351, 9)
        Me.lblMesgText.Name = "lblMesgText"
        Me.lblMesgText.Size = New System.Drawing.Size(16, 13)
        Me.lblMesgText.TabIndex = 16
        Me.lblMesgText.Text = "..."
        Me.lblMesgText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblActiveText
        '
        Me.lblActiveText.AutoSize = True
        Me.lblActiveText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblActiveText.Location = New System.Drawing.Point(122, 9)
        Me.lblActiveText.Name = "lblActiveText"
        Me.lblActiveText.Size = New System.Drawing.Size(37, 13)
        Me.lblActiveText.TabIndex = 17
        Me.lblActiveText.Text = "Active"
        Me.lblActiveText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmedText
        '
        Me.lblArmedText.AutoSize = True
        Me.lblArmedText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblArmedText.Location = New System.Drawing.Point(198, 9)
        Me.lblArmedText.Name = "lblArmedText"
        Me.lblArmedText.Size = New System.Drawing.Size(37, 13)
        Me.lblArmedText.TabIndex = 18
        Me.lblArmedText.Text = "Armed"
        Me.lblArmedText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.RaptorClaw
        Me.PictureBox1.Location = New System.Drawing.Point(359, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(76, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'FrmPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 33)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmPanel"
        Me.ShowInTaskbar = False
        Me.Text = "Raptor's Nest Panel"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ThirteenForm1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ThirteenForm1 As Raptor_sNest.ThirteenForm
    Friend WithEvents lblLockText As Label
    Friend WithEvents LblInd As Label
    Friend WithEvents lblActiveIndicator As Label
    Friend WithEvents lblArmedIndicator As Label
    Friend WithEvents lblLockIndicator As Label
    Friend WithEvents lblMesgText As Label
    Friend WithEvents lblActiveText As Label
    Friend WithEvents lblArmedText As Label
    Friend WithEvents ThirteenButton2 As ThirteenButton
    Friend WithEvents PictureBox1 As PictureBox
End Class
