''' <summary>
''' Draws the window of a borderless form: a dark body, a title bar with its Text and the control
''' box (minimise, maximise, close). Dragging the title bar moves the form.
''' </summary>
Public Class BitdefenderForm
    Inherits ContainerControl

    ''' <summary>
    ''' Height in pixels of the title bar. OnPaint fills this strip, and OnMouseDown starts a drag
    ''' only for a press whose Y lies above this height.
    ''' </summary>
    Private Const TitleHeight As Integer = 30
    Private Const BoxWidth As Integer = 26
    ''' <summary>
    ''' Set by a left press in the title bar outside the boxes, and cleared on any mouse release.
    ''' drag_start holds that press point in control coordinates.
    ''' </summary>
    Private dragging As Boolean
    Private drag_start As Point

    ''' <summary>
    ''' True leaves that box out, and the boxes to its left move one slot to the right, in both
    ''' drawing and hit testing, since both go through Controlbox.
    ''' </summary>
    Public Property DisableControlboxMin As Boolean
    Public Property DisableControlboxMax As Boolean
    Public Property DisableControlboxClose As Boolean

    Public Sub New()
        ' ResizeRedraw matters because the boxes are placed from the right edge, so a resize moves
        ' them and the whole control has to repaint.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        ForeColor = Color.FromArgb(224, 224, 224)
    End Sub

    ''' <summary>
    ''' The boxes of the control box from the right; a disabled one is left out.
    ''' </summary>
    Private Function Controlbox() As List(Of String)
        Dim boxes As New List(Of String)
        If Not DisableControlboxClose Then boxes.Add("X")
        If Not DisableControlboxMax Then boxes.Add("[ ]")
        If Not DisableControlboxMin Then boxes.Add("_")
        Return boxes
    End Function

    ''' <summary>
    ''' The slot index counts from the right edge with a 4 pixel margin. For Width 300, index 0
    ''' gives X 270 and index 1 gives X 244, each 26 wide and 22 high from Y 4.
    ''' </summary>
    Private Function BoxBounds(ByVal index As Integer) As Rectangle
        Return New Rectangle(Width - (index + 1) * BoxWidth - 4, 4, BoxWidth, TitleHeight - 8)
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(Color.FromArgb(32, 32, 32))
        Using title_bar As New SolidBrush(Color.FromArgb(20, 20, 20)), border As New Pen(Color.FromArgb(70, 70, 70))
            e.Graphics.FillRectangle(title_bar, 0, 0, Width, TitleHeight)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(8, 0, Width, TitleHeight), ForeColor, TextFormatFlags.VerticalCenter)
        Dim boxes As List(Of String) = Controlbox()
        For i As Integer = 0 To boxes.Count - 1
            TextRenderer.DrawText(e.Graphics, boxes(i), Font, BoxBounds(i), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' The title is drawn only in OnPaint, so a new Text shows only after this repaint.
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Presses are tested against the same Controlbox order and BoxBounds slots that OnPaint
        ' draws, so with the close box disabled the maximise box takes slot 0.
        Dim form As Form = FindForm()
        Dim boxes As List(Of String) = Controlbox()
        For i As Integer = 0 To boxes.Count - 1
            If BoxBounds(i).Contains(e.Location) Then
                Select Case boxes(i)
                    Case "X"
                        form.Close()
                    Case "_"
                        form.WindowState = FormWindowState.Minimized
                    ' Only "[ ]" reaches this branch; it toggles between Maximized and Normal.
                    Case Else
                        form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
                End Select
                ' A press on a box never starts a drag.
                Exit Sub
            End If
        Next
        dragging = e.Button = MouseButtons.Left And e.Y < TitleHeight
        drag_start = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If dragging Then
            ' The control moves with its form, so after each shift the pointer lies near
            ' drag_start again. Adding only the offset from drag_start keeps the grab point under
            ' the pointer.
            FindForm().Location += New Size(e.X - drag_start.X, e.Y - drag_start.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        dragging = False
    End Sub
End Class

''' <summary>
''' A button drawn in the dark theme, showing its Text.
''' </summary>
Public Class BitdefenderButton
    Inherits Button

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        ForeColor = Color.FromArgb(224, 224, 224)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using face As New SolidBrush(Color.FromArgb(55, 55, 55)), border As New Pen(Color.FromArgb(90, 90, 90))
            e.Graphics.FillRectangle(face, 0, 0, Width - 1, Height - 1)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
    End Sub
End Class
