''' <summary>
''' The dark theme's container, docked over the borderless form: it paints the body and its Text
''' as the window's title, and dragging the title strip moves the form.
''' </summary>
Public Class ReactorTheme
    Inherits ContainerControl

    ''' <summary>
    ''' Height of the title strip, used both to paint it and to decide where a press may start a
    ''' drag. A left press at Y 20 starts a drag, while one at Y 48 falls on the body and does not.
    ''' </summary>
    Private Const TitleHeight As Integer = 40
    ''' <summary>
    ''' Client point of the press. It stays fixed for the whole drag because the form moves under
    ''' the cursor, so the grab point keeps the same offset from the form's corner.
    ''' </summary>
    Private dragStart As Point
    Private dragging As Boolean = False

    Public Sub New()
        ' UserPaint and AllPaintingInWmPaint leave all drawing to OnPaint. ResizeRedraw repaints
        ' the whole control on resize, so the centred title and the outer border follow the new
        ' size.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        BackColor = Color.FromArgb(38, 38, 38)
        ForeColor = Color.White
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using strip As New SolidBrush(Color.FromArgb(25, 25, 25)), border As New Pen(Color.FromArgb(60, 60, 60))
            e.Graphics.FillRectangle(strip, 0, 0, Width, TitleHeight)
            e.Graphics.DrawLine(border, 0, TitleHeight, Width, TitleHeight)
            ' The pen also covers the right and bottom edge pixels, so the rectangle is one pixel
            ' smaller than the control to stay inside it.
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        Using titleFont As New Font("Verdana", 9.0!, FontStyle.Bold)
            TextRenderer.DrawText(e.Graphics, Text, titleFont, New Rectangle(0, 0, Width, TitleHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Using
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Only a left press inside the strip arms the drag; presses on the body leave the form
        ' where it is.
        If e.Button = MouseButtons.Left AndAlso e.Y < TitleHeight Then
            dragging = True
            dragStart = e.Location
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If dragging Then
            ' Moves the form by the cursor's offset from the press point. A press at (100, 20)
            ' with the cursor now at (160, 60) moves the form 60 right and 40 down, which brings
            ' the cursor back to (100, 20) in client terms.
            FindForm().Location = New Point(FindForm().Left + e.X - dragStart.X, FindForm().Top + e.Y - dragStart.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Any button's release ends the drag, not only the left one's.
        dragging = False
    End Sub
End Class

''' <summary>
''' The theme's text box. MaxCharacters limits its length and UsePasswordMask hides what is typed.
''' </summary>
Public Class ReactorTextBox
    Inherits TextBox

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Passes through to MaxLength, so it only limits what the user types; Text set in code is not
    ''' cut. A negative value is rejected by TextBox with an ArgumentOutOfRangeException.
    ''' </summary>
    Public Property MaxCharacters As Integer
        Get
            Return MaxLength
        End Get
        Set(value As Integer)
            MaxLength = value
        End Set
    End Property

    Public Property UsePasswordMask As Boolean
        Get
            Return UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            UseSystemPasswordChar = value
        End Set
    End Property
End Class

''' <summary>
''' The theme's tab control: it draws each tab header on the dark body, with its text in
''' TabTextColor and its border in TabBorderColor.
''' </summary>
Public Class ReactorTabControl
    Inherits TabControl

    Public Property TabTextColor As Color = Color.White
    Public Property TabBorderColor As Color = Color.White

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Clearing with the parent's colour makes the strip beside and behind the headers match
        ' the surrounding container.
        e.Graphics.Clear(Parent.BackColor)
        Using border As New Pen(TabBorderColor)
            ' The border is grown by one pixel on each side so it frames the page area from just
            ' outside it.
            e.Graphics.DrawRectangle(border, DisplayRectangle.X - 1, DisplayRectangle.Y - 1, DisplayRectangle.Width + 1, DisplayRectangle.Height + 1)
            For index As Integer = 0 To TabCount - 1
                Dim header As Rectangle = GetTabRect(index)
                ' The selected header gets the darker fill, which is the only mark of which tab is
                ' active.
                Using back As New SolidBrush(If(index = SelectedIndex, Color.FromArgb(32, 32, 32), Color.FromArgb(45, 45, 45)))
                    e.Graphics.FillRectangle(back, header)
                End Using
                ' One pixel is taken off the width and height so the right and bottom lines stay
                ' inside this header and do not overlap the next one.
                e.Graphics.DrawRectangle(border, header.X, header.Y, header.Width - 1, header.Height - 1)
                TextRenderer.DrawText(e.Graphics, TabPages(index).Text, Font, header, TabTextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Using
    End Sub
End Class
