''' <summary>
''' An owner-drawn combo box: the list items and the box itself are painted in the colours of its
''' properties, and a frame and a shadow are painted round it on the parent.
''' </summary>
Public Class MyComboBox
    Inherits ComboBox

    ''' <summary>
    ''' Set on mouse enter and cleared on mouse leave; OnDrawItem reads it to colour the edit part.
    ''' </summary>
    Private MouseOver As Boolean
    ''' <summary>
    ''' The parent whose Paint event draws the frame, kept so the handler can be removed when the
    ''' box moves to another parent.
    ''' </summary>
    Private PaintedParent As Control

    Public Property BackColor_Over As Color = Color.Empty
    Public Property BackColor_Focused As Color = Color.Empty
    Public Property DropDown_BackColor As Color = SystemColors.Window
    Public Property DropDown_ForeColor As Color = SystemColors.WindowText
    Public Property DropDown_BackSelected As Color = SystemColors.Highlight
    Public Property DropDown_ForeSelected As Color = SystemColors.HighlightText
    Public Property DropDown_BorderColor As Color = Color.Transparent
    Public Property ArrowColor As Color = Color.Transparent
    Public Property ArrowButtonColor As Color = Color.Transparent
    Public Property TextPosition As Integer
    Public Property BorderColor As Color = Color.Transparent
    Public Property BorderSize As Integer
    Public Property ShadowColor As Color = Color.Transparent

    ''' <summary>
    ''' Owner drawing is forced here so that OnDrawItem paints every item and the edit part.
    ''' </summary>
    Public Sub New()
        DrawMode = DrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        Dim back As Color
        Dim fore As Color
        ' In the edit part the colours take precedence in the order focused, hovered, BackColor;
        ' an empty BackColor_Over or BackColor_Focused skips that step.
        If (e.State And DrawItemState.ComboBoxEdit) <> 0 Then
            back = BackColor
            If MouseOver AndAlso Not BackColor_Over.IsEmpty Then back = BackColor_Over
            If Focused AndAlso Not BackColor_Focused.IsEmpty Then back = BackColor_Focused
            fore = ForeColor
        ElseIf (e.State And DrawItemState.Selected) <> 0 Then
            back = DropDown_BackSelected
            fore = DropDown_ForeSelected
        Else
            back = DropDown_BackColor
            fore = DropDown_ForeColor
        End If
        Using b As New SolidBrush(back)
            e.Graphics.FillRectangle(b, e.Bounds)
        End Using
        ' Index is -1 when there is no item to show, so only the background is filled.
        If e.Index >= 0 Then
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, New Point(e.Bounds.X + TextPosition, e.Bounds.Y), fore)
        End If
        ' The border of the drop-down list: the outer edges of its items
        If (e.State And DrawItemState.ComboBoxEdit) = 0 Then
            Dim r As Rectangle = e.Bounds
            Using p As New Pen(DropDown_BorderColor)
                e.Graphics.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom - 1)
                e.Graphics.DrawLine(p, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
                ' Each item draws its own left and right edges, the first item also the top and
                ' the last the bottom, so the items together form one rectangle.
                If e.Index = 0 Then e.Graphics.DrawLine(p, r.Left, r.Top, r.Right - 1, r.Top)
                If e.Index = Items.Count - 1 Then e.Graphics.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End If
        MyBase.OnDrawItem(e)
    End Sub

    ' The arrow button is drawn by the system: its colours are painted over it afterwards
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        If m.Msg <> &HF OrElse Not IsHandleCreated Then Exit Sub ' WM_PAINT
        ' The arrow button is taken to be as wide as a vertical scroll bar; with a client width of
        ' 116 and a 17-pixel bar it covers x 99 to 115, and the arrow is centred at x 108.
        Dim w As Integer = SystemInformation.VerticalScrollBarWidth
        Dim cx As Integer = ClientSize.Width - w \ 2
        Dim cy As Integer = ClientSize.Height \ 2
        Using g As Graphics = CreateGraphics(), b As New SolidBrush(ArrowButtonColor), a As New SolidBrush(ArrowColor)
            g.FillRectangle(b, ClientSize.Width - w, 0, w, ClientSize.Height)
            ' The arrow is a downward triangle 7 pixels wide and 4 high.
            g.FillPolygon(a, {New Point(cx - 3, cy - 1), New Point(cx + 4, cy - 1), New Point(cx, cy + 3)})
        End Using
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MouseOver = True
        Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MouseOver = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        ' The handler leaves the old parent first, so no frame keeps being painted on it.
        If PaintedParent IsNot Nothing Then RemoveHandler PaintedParent.Paint, AddressOf Parent_Paint
        PaintedParent = Parent
        If PaintedParent IsNot Nothing Then AddHandler PaintedParent.Paint, AddressOf Parent_Paint
        MyBase.OnParentChanged(e)
    End Sub

    Private Sub Parent_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        ' The frame uses BorderSize as its width; a width of 0 draws no frame, only the shadow.
        If Visible Then MyTextBox.PaintFrame(e.Graphics, Bounds, BorderColor, BorderSize, ButtonBorderStyle.Solid, ShadowColor)
    End Sub

End Class
