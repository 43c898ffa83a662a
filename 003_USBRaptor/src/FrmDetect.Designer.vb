<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDetect
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblLocalIP = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LblTarget = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PicBoxEggs = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicBoxEggs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLocalIP
        '
        Me.lblLocalIP.Location = New System.Drawing.Point(103, 28)
        Me.lblLocalIP.Name = "lblLocalIP"
        Me.lblLocalIP.Size = New System.Drawing.Size(83, 13)
        Me.lblLocalIP.TabIndex = 0
        Me.lblLocalIP.Text = "Local IP:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(184, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Local IP"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(103, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Scan target:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(286, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 47)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Start detection"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LblTarget
        '
        Me.LblTarget.AutoSize = True
        Me.LblTarget.Location = New System.Drawing.Point(184, 51)
        Me.LblTarget.Name = "LblTarget"
        Me.LblTarget.Size = New System.Drawing.Size(38, 13)
        Me.LblTarget.TabIndex = 5
        Me.LblTarget.Text = "Target"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ImgSearch
        Me.PictureBox1.Location = New System.Drawing.Point(22, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(103, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "..."
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(106, 93)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CheckedListBox1.Size = New System.Drawing.Size(258, 64)
        Me.CheckedListBox1.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LblTarget)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblLocalIP)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(378, 167)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detect active USB Raptors"
        '
        'PicBoxEggs
        '
        Me.PicBoxEggs.Image = My.Resources.Resources.RaptorClaws2
        Me.PicBoxEggs.Location = New System.Drawing.Point(-345, -249)
        Me.PicBoxEggs.Name = "PicBoxEggs"
        Me.PicBoxEggs.Size = New System.Drawing.Size(877, 595)
        Me.PicBoxEggs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxEggs.TabIndex = 44
        Me.PicBoxEggs.TabStop = False
        '
        'FrmDetect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 192)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PicBoxEggs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FrmDetect"
        Me.ShowInTaskbar = False
        Me.Text = "USB Raptor -  Detection tool "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicBoxEggs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblLocalIP As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents LblTarget As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PicBoxEggs As PictureBox
End Class
