Imports System.Globalization

''' <summary>
''' A text box that holds a number: NumericValue is kept within MinValue..MaxValue and shown in
''' Text. Typed text is taken on Enter or on leaving the box, the Up and Down keys step by
''' ArrowsIncrement and dragging with the left button steps by Increment for each pixel.
''' </summary>
Public Class MyTextBox
    Inherits TextBox

    Private _NumericValue As Double
    Private _RectangleColor As Color = Color.Transparent
    Private _RectangleStyle As ButtonBorderStyle = ButtonBorderStyle.Solid
    Private _ShadowColor As Color = Color.Transparent
    ''' <summary>
    ''' Saved on mouse enter and restored on mouse leave.
    ''' </summary>
    Private BackColor_Normal As Color
    Private DragStartY As Integer
    ''' <summary>
    ''' The value at the start of a left-button drag; each move is measured from the drag's start,
    ''' not from the previous move.
    ''' </summary>
    Private DragStartValue As Double
    Private PaintedParent As Control

    Public Property MinValue As Double
    Public Property MaxValue As Double
    Public Property RoundingStep As Double
    Public Property SuppressZeros As Boolean
    Public Property Increment As Double
    Public Property ArrowsIncrement As Double
    Public Property BackColor_Over As Color = Color.Empty

    Public Property NumericValue As Double
        Get
            Return _NumericValue
        End Get
        Set(ByVal value As Double)
            ' MinValue and MaxValue are 0 until set, so a value assigned before them is clamped to
            ' 0; set both before NumericValue.
            If value < MinValue Then value = MinValue
            If value > MaxValue Then value = MaxValue
            ' Rounding comes after clamping, and a RoundingStep of 0 skips it: with MaxValue 1 and
            ' a step of 0.4, 1 becomes 2.5 steps, rounded to even as 2, giving 0.8.
            If RoundingStep > 0 Then value = Math.Round(value / RoundingStep) * RoundingStep
            _NumericValue = value
            ' Invariant formatting: with SuppressZeros on, 1 shows as "1" and 0.25 as "0.25"; with
            ' it off, 1 shows as "1.00". Up to ten decimals are kept either way.
            If SuppressZeros Then
                Text = value.ToString("0.##########", CultureInfo.InvariantCulture)
            Else
                Text = value.ToString("0.00########", CultureInfo.InvariantCulture)
            End If
        End Set
    End Property

    Public Property NumericValueInteger As Long
        Get
            ' Math.Round rounds halves to even, so 2.5 reads as 2 and 3.5 as 4.
            Return CLng(Math.Round(_NumericValue))
        End Get
        Set(ByVal value As Long)
            ' Goes through NumericValue, so the integer is clamped and rounded like any other
            ' value.
            NumericValue = value
        End Set
    End Property

    Public Property RectangleColor As Color
        Get
            Return _RectangleColor
        End Get
        Set(ByVal value As Color)
            _RectangleColor = value
            ' The frame is drawn by the parent's Paint handler, so the parent is the control that
            ' must repaint.
            Parent?.Invalidate()
        End Set
    End Property

    Public Property RectangleStyle As ButtonBorderStyle
        Get
            Return _RectangleStyle
        End Get
        Set(ByVal value As ButtonBorderStyle)
            _RectangleStyle = value
            Parent?.Invalidate()
        End Set
    End Property

    Public Property ShadowColor As Color
        Get
            Return _ShadowColor
        End Get
        Set(ByVal value As Color)
            _ShadowColor = value
            Parent?.Invalidate()
        End Set
    End Property

    ' -------------------------------------------------------------------------------
    '  Typed text
    ' -------------------------------------------------------------------------------
    Private Sub TakeText()
        Dim v As Double
        ' Parsed with the invariant culture and without thousands separators, so "1.5" is read and
        ' "1,5" is not. Text that fails to parse is replaced by the last value, which rewrites
        ' Text.
        If Double.TryParse(Text.Trim, NumberStyles.Float, CultureInfo.InvariantCulture, v) Then
            NumericValue = v
        Else
            NumericValue = _NumericValue
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Returning True keeps Enter, Up and Down from reaching the text box; Enter also selects
        ' the text so that the next typing replaces it.
        Select Case keyData
            Case Keys.Enter
                TakeText()
                SelectAll()
                Return True
            Case Keys.Up
                ' Typed text is taken first so the step starts from what is shown: typing 5 and
                ' pressing Up with ArrowsIncrement 1 gives 6, clamped at MaxValue.
                TakeText()
                NumericValue += ArrowsIncrement
                Return True
            Case Keys.Down
                TakeText()
                NumericValue -= ArrowsIncrement
                Return True
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        TakeText()
        MyBase.OnLeave(e)
    End Sub

    ' -------------------------------------------------------------------------------
    '  Mouse: back colour while over, drag up or down to change the value
    ' -------------------------------------------------------------------------------
    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        BackColor_Normal = BackColor
        If Not BackColor_Over.IsEmpty Then BackColor = BackColor_Over
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        ' Restored only if a colour was saved, so a leave without an earlier enter keeps the
        ' current colour.
        If Not BackColor_Normal.IsEmpty Then BackColor = BackColor_Normal
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            DragStartY = e.Y
            DragStartValue = _NumericValue
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left AndAlso e.Y <> DragStartY Then
            ' Dragging up raises the value: with Increment 0.2, moving 10 pixels up from a start
            ' value of 1 gives 3.
            NumericValue = DragStartValue + (DragStartY - e.Y) * Increment
        End If
        MyBase.OnMouseMove(e)
    End Sub

    ' -------------------------------------------------------------------------------
    '  Frame and shadow, painted on the parent
    ' -------------------------------------------------------------------------------
    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        If PaintedParent IsNot Nothing Then RemoveHandler PaintedParent.Paint, AddressOf Parent_Paint
        PaintedParent = Parent
        If PaintedParent IsNot Nothing Then AddHandler PaintedParent.Paint, AddressOf Parent_Paint
        MyBase.OnParentChanged(e)
    End Sub

    Private Sub Parent_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        If Visible Then PaintFrame(e.Graphics, Bounds, RectangleColor, 1, RectangleStyle, ShadowColor)
    End Sub

    ''' <summary>
    ''' Draws a frame of the given width round the bounds of a control, and a one-pixel shadow
    ''' right of and below the frame.
    ''' </summary>
    Friend Shared Sub PaintFrame(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal frameColor As Color, ByVal frameWidth As Integer, ByVal style As ButtonBorderStyle, ByVal shadow As Color)
        ' The rectangle grows by the frame width on each side, so the frame lies just outside the
        ' control's bounds.
        Dim r As Rectangle = bounds
        r.Inflate(frameWidth, frameWidth)
        ' A colour with alpha 0, such as Transparent, or a width of 0 draws no frame.
        If frameColor.A > 0 AndAlso frameWidth > 0 Then
            ControlPaint.DrawBorder(g, r, frameColor, frameWidth, style, frameColor, frameWidth, style, frameColor, frameWidth, style, frameColor, frameWidth, style)
        End If
        If shadow.A > 0 Then
            Using p As New Pen(shadow)
                ' The shadow lies one pixel beyond the frame's right and bottom edges, and each
                ' line starts one pixel in from the frame's top or left, so the shadow looks
                ' offset down and to the right.
                g.DrawLine(p, r.Right, r.Top + 1, r.Right, r.Bottom)
                g.DrawLine(p, r.Left + 1, r.Bottom, r.Right, r.Bottom)
            End Using
        End If
    End Sub

End Class
