' Stand-in for the third-party "Thirteen" theme controls that Form1 is built from; the theme
' itself is not to be had, so this is a small working replacement written from the form's calls:
' a colour-scheme setting (the form sets the dark colours itself), an accent colour, a title strip
' that moves the borderless window, a control box, flat buttons and owner-drawn combo boxes.

Public Class ThirteenForm
    Inherits ContainerControl

    Enum ColorSchemes
        Dark
    End Enum

    Private Const TitleHeight As Integer = 32
    Private DragStart As Point
    Private Dragging As Boolean

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using Strip As New SolidBrush(Color.FromArgb(35, 35, 35)), Accent As New SolidBrush(AccentColor)
            e.Graphics.FillRectangle(Strip, 0, 0, Width, TitleHeight)
            e.Graphics.FillRectangle(Accent, 0, TitleHeight - 2, Width, 2)
            Dim TextTop As Single = (TitleHeight - Font.Height) / 2.0F
            e.Graphics.DrawString(Text, Font, Accent, 10, TextTop)
        End Using
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dragging = e.Button = MouseButtons.Left AndAlso e.Y < TitleHeight
        DragStart = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Dragging Then
            Dim Owner As Form = FindForm()
            Owner.Location = New Point(Owner.Left + e.X - DragStart.X, Owner.Top + e.Y - DragStart.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dragging = False
    End Sub
End Class

Public Class ThirteenControlBox
    Inherits Control

    Enum ColorSchemes
        Dark
    End Enum

    Private HoverPart As Integer = -1
    ' Maximising fills the screen's working area and restoring puts back the bounds kept here;
    ' Mono does not report a window manager's maximised state back through WindowState.
    Private Maximised As Boolean
    Private NormalBounds As Rectangle

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Size = New Size(100, 25)
    End Sub

    ''' <summary>0 minimise, 1 maximise or restore, 2 close; -1 outside.</summary>
    Private Function PartAt(ByVal X As Integer) As Integer
        If X < 0 OrElse X >= Width Then Return -1
        Return Math.Min(2, X * 3 \ Width)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim G As Graphics = e.Graphics
        G.Clear(BackColor)
        Dim PartWidth As Integer = Width \ 3
        Using Accent As New SolidBrush(AccentColor), Sign As New Pen(ForeColor, 2)
            If HoverPart >= 0 Then G.FillRectangle(Accent, HoverPart * PartWidth, 0, PartWidth, Height)
            Dim MidY As Integer = Height \ 2
            Dim X As Integer = PartWidth \ 2
            G.DrawLine(Sign, X - 5, MidY + 4, X + 5, MidY + 4)
            X += PartWidth
            If Maximised Then
                G.DrawRectangle(Sign, X - 3, MidY - 5, 8, 8)
                G.DrawRectangle(Sign, X - 6, MidY - 2, 8, 8)
            Else
                G.DrawRectangle(Sign, X - 5, MidY - 5, 10, 10)
            End If
            X += PartWidth
            G.DrawLine(Sign, X - 5, MidY - 5, X + 5, MidY + 5)
            G.DrawLine(Sign, X - 5, MidY + 5, X + 5, MidY - 5)
        End Using
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim Part As Integer = PartAt(e.X)
        If Part <> HoverPart Then
            HoverPart = Part
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        HoverPart = -1
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim Owner As Form = FindForm()
        If e.Button <> MouseButtons.Left Then Return
        Select Case PartAt(e.X)
            Case 0
                Owner.WindowState = FormWindowState.Minimized
            Case 1
                If Maximised Then
                    Owner.Bounds = NormalBounds
                Else
                    NormalBounds = Owner.Bounds
                    Owner.Bounds = Screen.FromControl(Owner).WorkingArea
                End If
                Maximised = Not Maximised
            Case 2
                Owner.Close()
        End Select
        HoverPart = -1
        Invalidate()
    End Sub
End Class

Public Class ThirteenButton
    Inherits Button

    Enum ColorSchemes
        Dark
    End Enum

    Private Hover As Boolean
    Private Pressed As Boolean

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim Back As Color = BackColor
        If Enabled AndAlso Pressed Then
            Back = ControlPaint.Dark(AccentColor, 0.1F)
        ElseIf Enabled AndAlso Hover Then
            Back = AccentColor
        End If
        Dim Fore As Color = If(Enabled, ForeColor, Color.Gray)
        e.Graphics.Clear(Back)
        Using Border As New Pen(If(Enabled, AccentColor, Color.DimGray))
            e.Graphics.DrawRectangle(Border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, Fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        Hover = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        Hover = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Pressed = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Pressed = False
        Invalidate()
    End Sub
End Class

Public Class ThirteenComboBox
    Inherits ComboBox

    Enum ColorSchemes
        Dark
    End Enum

    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes

    ''' <summary>Owner draw: each item on the scheme's back colour, the selected one on the accent.</summary>
    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        If e.Index < 0 Then Return
        Dim Selected As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        Using Back As New SolidBrush(If(Selected, AccentColor, BackColor))
            e.Graphics.FillRectangle(Back, e.Bounds)
        End Using
        TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        MyBase.OnDrawItem(e)
    End Sub
End Class

Public Class ThirteenTextBox
    Inherits TextBox

    Enum ColorSchemes
        Dark
    End Enum

    Public Property ColorScheme As ColorSchemes
End Class
