' Shows an about dialog fixed at its opening size and centred over the main form, listing the
' product version and the executable file's last write time; a helper returns a copy of a bitmap
' drawn at a chosen opacity.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Reflection

Public Class FrmAbout
    Private Sub ThirteenForm1_Click(sender As Object, e As EventArgs) Handles ThirteenForm1.Click
        PictureBox1.Image = Me.Icon.ToBitmap
    End Sub

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Equal minimum and maximum sizes stop the user from resizing the dialog.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        ' Centres vertically over Form1, e.g. a 600-high Form1 and a 300-high dialog gives a 150
        ' offset.
        Me.Top = Form1.Top + (Form1.Height - Me.Height) / 2
        Me.Left = Form1.Left + (Form1.Width - Me.Width) / 2
        lblVersion.Text = "ver. " & Application.ProductVersion
        Dim LastModified As Date = File.GetLastWriteTime(System.Reflection.Assembly.GetExecutingAssembly().Location)
        LblDate.Text = "Build: " & LastModified
    End Sub

    Private Sub ThirteenButton1_Click(sender As Object, e As EventArgs) Handles ThirteenButton1.Click
        Me.Close()
    End Sub

    Function FadeInImage(bmp As Bitmap, opacity As Single) As Bitmap
        Dim pic As New Bitmap(bmp.Width, bmp.Height, PixelFormat.Format32bppArgb)

        ' Out-of-range values are clamped, so 1.5 becomes 1 and -0.2 becomes 0.
        opacity = Math.Max(0.0F, Math.Min(opacity, 1.0F))
        Using ia As New ImageAttributes
            Dim cm As New ColorMatrix
            ' Only the alpha scale changes from the identity matrix, so colours stay the same.
            cm.Matrix33 = opacity
            ia.SetColorMatrix(cm)
            ' Upper-left, upper-right and lower-left corners keep the image at its original size.
            Dim destinationPoints() As PointF = {New Point(0, 0), New Point(bmp.Width, 0), New Point(0, bmp.Height)}

            Using gr As Graphics = Graphics.FromImage(pic)
                gr.DrawImage(bmp, destinationPoints, New RectangleF(Point.Empty, bmp.Size), GraphicsUnit.Pixel, ia)
            End Using
        End Using

        Return pic
    End Function


    Private Sub lblActiveText_Click(sender As Object, e As EventArgs) Handles lblActiveText.Click

    End Sub

    Private Sub FrmAbout_Leave(sender As Object, e As EventArgs) Handles Me.Leave
    End Sub
End Class
