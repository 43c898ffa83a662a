<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ChkEnableUSBRaptor = New System.Windows.Forms.CheckBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.LnkLblVersion = New System.Windows.Forms.LinkLabel()
        Me.NtIcn = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TmrUDP = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'ChkEnableUSBRaptor
        '
        Me.ChkEnableUSBRaptor.AutoSize = True
        Me.ChkEnableUSBRaptor.Checked = True
        Me.ChkEnableUSBRaptor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkEnableUSBRaptor.UseVisualStyleBackColor = True
        Me.ChkEnableUSBRaptor.Location = New System.Drawing.Point(14, 14)
        Me.ChkEnableUSBRaptor.Name = "ChkEnableUSBRaptor"
        Me.ChkEnableUSBRaptor.Size = New System.Drawing.Size(200, 17)
        Me.ChkEnableUSBRaptor.TabIndex = 0
        Me.ChkEnableUSBRaptor.Text = "Enable USB Raptor"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Chinese", "English", "French", "Dutch", "German", "Greek", "Hungarian", "Italian", "Korean", "Slovak", "Spanish", "Polish", "Portuguese", "Russian", "Turkish", "Vietnamese"})
        Me.ComboBox5.Location = New System.Drawing.Point(260, 12)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox5.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(14, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "PIN..."
        '
        'Button2
        '
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(142, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Detect..."
        '
        'Button3
        '
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(270, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 30)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Export settings..."
        '
        'Button4
        '
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Location = New System.Drawing.Point(14, 90)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 30)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Donate..."
        '
        'Button5
        '
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Location = New System.Drawing.Point(142, 90)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 30)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "About..."
        '
        'LnkLblVersion
        '
        Me.LnkLblVersion.Location = New System.Drawing.Point(14, 140)
        Me.LnkLblVersion.Name = "LnkLblVersion"
        Me.LnkLblVersion.Size = New System.Drawing.Size(376, 20)
        Me.LnkLblVersion.TabIndex = 7
        Me.LnkLblVersion.Text = ""
        '
        'NtIcn
        '
        Me.NtIcn.Text = "USB Raptor"
        Me.NtIcn.Visible = True
        '
        'TmrUDP
        '
        Me.TmrUDP.Interval = 100
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "USBRaptorSettings.txt"
        Me.SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 200)
        Me.Controls.Add(Me.LnkLblVersion)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ChkEnableUSBRaptor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMain"
        Me.Text = "USB Raptor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ChkEnableUSBRaptor As CheckBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents LnkLblVersion As LinkLabel
    Friend WithEvents NtIcn As NotifyIcon
    Friend WithEvents TmrUDP As Timer
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class
