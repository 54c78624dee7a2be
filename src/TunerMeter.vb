''' <summary>
''' Draws a center-out bar into a bitmap owned by a PictureBox: a clamped 0..1 value becomes a pixel
''' position, the span between that position and the middle is painted with a
''' red-yellow-green-yellow-red gradient, and the rest takes the back color. Draw rebuilds the
''' bitmap, graphics and brushes only when the client size changes, and CreateFillBrush supplies the
''' gradient.
''' </summary>
Friend Class TunerMeter

  Private pbox As PictureBox
  ' ======================================================================================
  ' Init 
  ' ======================================================================================
  Friend Sub New(ByVal _pbox As PictureBox)
    pbox = _pbox
  End Sub


  Private w, h As Integer
  Private b1 As System.Drawing.Drawing2D.LinearGradientBrush
  Private b2 As Brush
  Private g As Graphics
  ' ======================================================================================
  ' Draw 
  ' ======================================================================================
  Private oldvalue As Double
  Friend Sub Draw(ByVal value As Double)
    If pbox Is Nothing Then Exit Sub
    If pbox.Visible = False Then Exit Sub
    If value < 0 Then value = 0
    If value > 1 Then value = 1
    ' oldvalue starts at 0, so a first call with 0 returns before any bitmap exists; a resize
    ' alone also redraws nothing until the value changes.
    If value = oldvalue Then Exit Sub
    oldvalue = value

    ' The gradient is laid over the client rectangle, so a resize needs a new bitmap, graphics and
    ' brushes; the old ones are disposed.
    If pbox.Image Is Nothing OrElse w <> pbox.ClientSize.Width OrElse h <> pbox.ClientSize.Height Then
      If g IsNot Nothing Then g.Dispose() : b1.Dispose() : b2.Dispose()
      w = pbox.ClientSize.Width
      h = pbox.ClientSize.Height
      Dim oldImage As Image = pbox.Image
      pbox.Image = New Bitmap(w, h)
      If oldImage IsNot Nothing Then oldImage.Dispose()
      g = Graphics.FromImage(pbox.Image)
      b1 = CreateFillBrush(pbox)
      b2 = New SolidBrush(pbox.BackColor)
    End If
    ' With w=200 and value 0.25, index is 50 and center 100, so pixels 50 to 100 get the gradient.
    ' Each third fill repaints everything right of its x, trimming any overrun of the gradient
    ' fill.
    Dim index As Integer = CInt(value * w)
    Dim center As Integer = CInt(w / 2.0F)
    If index < center Then
      g.FillRectangle(b2, 0, 0, index, h)
      g.FillRectangle(b1, index, 0, center, h)
      g.FillRectangle(b2, center, 0, w, h)
    Else
      g.FillRectangle(b2, 0, 0, center, h)
      g.FillRectangle(b1, center, 0, index, h)
      g.FillRectangle(b2, index, 0, w, h)
    End If
    pbox.Invalidate()
  End Sub

  ' ======================================================================================
  ' Fill Brush 
  ' ======================================================================================
  Private Function CreateFillBrush(ByVal pbox As PictureBox) As System.Drawing.Drawing2D.LinearGradientBrush
    ' The black end colors are replaced by InterpolationColors; spanning the client rectangle pins
    ' green to the middle and red to the edges.
    Dim brush As New System.Drawing.Drawing2D.LinearGradientBrush(pbox.ClientRectangle, Color.Black, Color.Black, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
    Dim cb As New System.Drawing.Drawing2D.ColorBlend()
    With cb
      .Colors = {Color.FromArgb(255, 0, 0), Color.FromArgb(255, 200, 0), Color.FromArgb(100, 255, 0), Color.FromArgb(255, 200, 0), Color.FromArgb(255, 0, 0)}
      ' The positions run from 0 to 1 and match the five colors one to one.
      .Positions = {0.0F, 0.35F, 0.5F, 0.65F, 1.0F}
    End With
    brush.InterpolationColors = cb
    CreateFillBrush = brush
  End Function

End Class
