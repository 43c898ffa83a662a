Option Compare Text

Public Class FrmDetect
    Dim Part1 As Integer
    Dim Part2 As Integer
    Dim Part3 As Integer
    Dim Part4 As Integer

    Private Sub FrmDetect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = FrmMain.Icon
        Me.ShowInTaskbar = False

        ' Centres this form over FrmMain, e.g. a main width of 600 and own width of 420 gives
        ' FrmMain.Left + 90.
        Me.Left = FrmMain.Left - (Me.Width - FrmMain.Width) / 2
        Me.Top = FrmMain.Top - (Me.Height - FrmMain.Height) / 2
        ' Equal minimum and maximum sizes stop the sizable tool window from being resized.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size

        LocalIPAddress = GetIPv4Address()
        Label1.Text = LocalIPAddress
        CheckedListBox1.Items.Clear()

        ' Setting TopMost and clearing it brings the form to the front without keeping it above
        ' other windows.
        Me.TopMost = True
        Me.TopMost = False

        Try
            ' This call must come first, because it fills Part1 to Part3, which the target is
            ' built from.
            If IsValidIPAddress(LocalIPAddress) Then
                ScanTarget = Part1 & "." & Part2 & "." & Part3 & ".255"
                LblTarget.Text = ScanTarget
            Else
                LblTarget.Text = "Unable to calculate the target"
            End If
        Catch ex As Exception

        End Try
        Label3.Text = ""
    End Sub

    ''' <summary>
    ''' Returns True only when the address splits into exactly four dot-separated parts, and False
    ''' for anything containing a colon. Each part that converts to a byte is also stored in Part1
    ''' to Part4.
    ''' </summary>
    Function IsValidIPAddress(ByVal strIPAddress As String) As Boolean
        Dim arrIPAddress As Object
        Dim lngCounter As Long
        Dim lngIPCounter As Long
        ' We don't need IPv6 so Exit if contains ":" to
        ' Save cpu cycles
        If strIPAddress.IndexOf(":") > -1 Then Exit Function
        ' Split all dots to poart(s)
        ' part(0).part(1).part(2).part(3)
        arrIPAddress = Split(strIPAddress, ".")
        ' if we dont have an array after the split then exit
        If IsArray(arrIPAddress) = False Then Exit Function
        ' We only have to check for Uarray results because
        ' We already know You have an Array
        For lngCounter = LBound(arrIPAddress) To UBound(arrIPAddress)
            Try
                lngIPCounter = lngIPCounter + 1
                ' If a non-numeric value is in the part or any of the parts
                ' then execution jumps straight to the Catch construct
                ' Set each part to byte value
                arrIPAddress(lngCounter) = CByte(arrIPAddress(lngCounter))
                ' Only the first four parts are stored; extra parts are still counted.
                If lngCounter = 0 Then
                    Part1 = arrIPAddress(lngCounter)
                ElseIf lngCounter = 1 Then
                    Part2 = arrIPAddress(lngCounter)
                ElseIf lngCounter = 2 Then
                    Part3 = arrIPAddress(lngCounter)
                ElseIf lngCounter = 3 Then
                    Part4 = arrIPAddress(lngCounter)
                End If
            Catch Excep As Exception
            End Try
        Next
        ' if we have 4 parts then the return value is True
        IsValidIPAddress = (lngIPCounter = 4)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CheckedListBox1.Items.Clear()
        Label3.Text = ""
        FrmMain.UDPReportPresence(ScanTarget, "??Raptor USB Raptor/" & LocalIPAddress)
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        Dim index As Integer
        Dim itemState As CheckState

        index = CheckedListBox1.SelectedIndex
        ' Make sure an item is selected. 
        If index <> -1 Then
            itemState = CheckedListBox1.GetItemCheckState(index)

            If itemState = CheckState.Checked Then
                itemState = CheckState.Unchecked
            Else
                itemState = CheckState.Checked
            End If

        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
