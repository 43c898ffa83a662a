''' <summary>
''' The dark skin of the program's borderless forms. ThirteenForm is docked over a form: it draws
''' the form's title and moves the form when its title bar is dragged.
''' </summary>
Public Class ThirteenForm
    Inherits ContainerControl

    Public Enum ColorSchemes
        Dark
    End Enum

    Const TitleHeight As Integer = 30
    ''' <summary>
    ''' Where the pointer was pressed, in the control's own coordinates. The control moves with its
    ''' form, so how far each move strays from this point is how far the form must follow. Pressed
    ''' at (100, 10), a move reported at (105, 12) shifts the form by (5, 2), and the pointer then
    ''' sits at (100, 10) again.
    ''' </summary>
    Dim DragOffset As Point
    Dim Dragging As Boolean

    Public Property AccentColor As Color = Color.DodgerBlue
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark

    Public Sub New()
        ' UserPaint with double buffering lets OnPaint draw everything without flicker, and
        ' ResizeRedraw repaints the whole frame on a resize rather than only the newly exposed
        ' strip.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A press below the title band, or with another button, leaves Dragging False, so the rest
        ' of the surface never moves the form.
        If e.Button = MouseButtons.Left AndAlso e.Y < TitleHeight Then
            Dragging = True
            DragOffset = e.Location
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        ' FindForm is Nothing while the control sits on no form, and moves are then ignored.
        If Dragging AndAlso FindForm() IsNot Nothing Then
            FindForm().Location = FindForm().Location + New Size(e.X - DragOffset.X, e.Y - DragOffset.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dragging = False
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using Accent As New SolidBrush(AccentColor), Border As New Pen(AccentColor)
            e.Graphics.FillRectangle(Accent, 0, 0, Width, 2)
            ' Width - 1 and Height - 1 keep the frame inside the control, because a one-pixel
            ' pen's rectangle covers one pixel more than its size.
            e.Graphics.DrawRectangle(Border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(8, 2, Width - 16, TitleHeight - 2), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
    End Sub
End Class

Public Class ThirteenButton
    Inherits Button

    Public Enum ColorSchemes
        Dark
    End Enum

    Public Property AccentColor As Color = Color.DodgerBlue
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark

    ''' <summary>
    ''' Draws the same flat frame and centred text in every pressed, hovered or focused state, and
    ''' never calls Button's own painting.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using Border As New Pen(AccentColor)
            e.Graphics.DrawRectangle(Border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
    End Sub
End Class

''' <summary>
''' A check box drawn in the dark skin. A click toggles Checked, and every change of Checked
''' raises CheckedChanged with the box as sender.
''' </summary>
Public Class ThirteenCheckBox
    Inherits Control

    Public Enum ColorSchemes
        Dark
    End Enum

    Public Event CheckedChanged(sender As Object)

    Dim CheckedValue As Boolean

    Public Property AccentColor As Color = Color.DodgerBlue
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark

    Public Property Checked As Boolean
        Get
            Return CheckedValue
        End Get
        Set(value As Boolean)
            ' Only a real change repaints and raises CheckedChanged. Assigning the value it
            ' already holds does nothing, so setting True twice raises the event once.
            If value <> CheckedValue Then
                CheckedValue = value
                Invalidate()
                RaiseEvent CheckedChanged(Me)
            End If
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        ' Every click toggles, so two quick clicks are two clicks and not a double-click.
        SetStyle(ControlStyles.StandardDoubleClick, False)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        ' Toggling before MyBase.OnClick means CheckedChanged has fired and Checked holds the new
        ' value by the time Click handlers run.
        Checked = Not Checked
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        MyBase.OnForeColorChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        ' A 12-pixel box centred vertically. At Height 23 its top is (23 - 13) \ 2 = 5, where 13
        ' counts the extra pixel the frame covers.
        Dim Box As New Rectangle(0, (Height - 13) \ 2, 12, 12)
        Using Border As New Pen(If(Enabled, AccentColor, Color.Gray)), Fill As New SolidBrush(If(Enabled, AccentColor, Color.Gray))
            e.Graphics.DrawRectangle(Border, Box)
            ' The 7-pixel mark starts 3 pixels in, leaving a 2-pixel gap to the frame on each side
            ' (pixels 1 to 2 and 10 to 11).
            If Checked Then e.Graphics.FillRectangle(Fill, Box.X + 3, Box.Y + 3, 7, 7)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(17, 0, Width - 17, Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
    End Sub
End Class

Public Class ThirteenTextBox
    Inherits TextBox

    Public Enum ColorSchemes
        Dark
    End Enum

    Public Property AccentColor As Color = Color.DodgerBlue
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark
End Class
