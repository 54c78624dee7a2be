' Sets a control to a normalized value between 0 and 1, choosing the mapping by control type, and
' raises the shared updating flag only while it does so. A renderer paints checked toggle buttons
' in a tool strip with a gold gradient. A chord enum and several parameterless delegates are
' declared alongside. A module draws a two-colour fill bar into a PictureBox's image to show a
' 0..1 level.
Imports Microsoft.Win32
Imports LC.Utility
Imports LC.Midi
Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.IO.MemoryMappedFiles
Imports LC.Synth
Imports System.Drawing.Drawing2D


Partial Public Class Form1
   Inherits System.Windows.Forms.Form


#Region " Input Controls Updating "

   ''' <summary>
   ''' The value is scaled across the control's own range; for example, a TrackBar from 0 to 127
   ''' given 0.5 gets Truncate(63.5) = 63.
   ''' </summary>
   Private Sub UpdateControl(ByVal index As Integer, ByVal value As Single)

      ' NaN returns before the updating flag is touched, so the control and the flag stay as they
      ' were.
      If Single.IsNaN(value) Then Exit Sub

      updating = True

      Dim c As Control = _controls(index)

      If TypeOf c Is TrackBar Then
         Dim t As TrackBar = DirectCast(c, TrackBar)
         Dim rng As Integer = t.Maximum - t.Minimum
         t.Value = CInt(Math.Truncate(rng * value + t.Minimum))
      Else
         If TypeOf c Is NumericUpDown Then
            Dim n As NumericUpDown = DirectCast(c, NumericUpDown)
            Dim rng As Integer = CInt(n.Maximum - n.Minimum)
            ' A NumericUpDown keeps the fraction as a Decimal; for example, a range of 10 to 20
            ' with 0.25 becomes 12.5.
            n.Value = CDec(rng * value + n.Minimum)
         Else
            If TypeOf c Is CheckBox Then
               Dim chb As CheckBox = DirectCast(c, CheckBox)
               ' Anything at or above 0.5 checks the box.
               If value < 0.5 Then
                  chb.Checked = False
               Else
                  chb.Checked = True
               End If
            Else
               If TypeOf c Is ComboBox Then
                  Dim co As ComboBox = DirectCast(c, ComboBox)
                  ' Math.Round rounds halves to even; with 4 items, 0.5 gives Round(1.5) = 2.
                  co.SelectedIndex = CInt(Math.Round((co.Items.Count - 1) * value))
               End If
            End If
         End If
      End If
      updating = False

   End Sub

#End Region


   Public Class ToolStripButtonRenderer
      Inherits ToolStripProfessionalRenderer

      Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
         Dim btn As ToolStripButton = DirectCast(e.Item, ToolStripButton)
         ' Only buttons that toggle on click and are currently checked get the custom background;
         ' all others use the base rendering.
         If btn IsNot Nothing AndAlso btn.CheckOnClick AndAlso btn.Checked Then
            ' Width and height are reduced by one so the outline's right and bottom edges stay
            ' inside the item.
            Dim bounds As New Rectangle(0, 0, e.Item.Width - 1, e.Item.Height - 1)
            Dim brush As New LinearGradientBrush(bounds, Color.Gold, Color.FromArgb(250, 250, 250), LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(brush, bounds)
            e.Graphics.DrawRectangle(Pens.Orange, bounds)
            brush.Dispose()
         Else
            MyBase.OnRenderButtonBackground(e)
         End If
      End Sub
   End Class

   Friend Enum Chords As Integer
      Sus2
      Sus4
      Major
      Major6
      Major7
      Major7plus
      Major9
      Major9plus
      Major69
      Major79
      Major11
      Major11plus
      Major13
      Major13plus
      Minor
      Minor6
      Minor7
      Minor7plus
      Minor9
      Minor9plus
      Minor69
      Minor79
      Minor11
      Minor11plus
      Minor13
      Minor13plus
      Augmented
      Augmented6
      Augmented7
      Augmented7plus
      Augmented9
      Augmented9plus
      Augmented69
      Augmented79
      Diminished
      Diminished6
      Diminished7
      Diminished7plus
      Diminished9
      Diminished9plus
      Diminished69
      Diminished79
      SevenNotes
      AllNotes
      InvalidChord
   End Enum

   Public Delegate Sub LastChordDelegate()
   Public Delegate Sub NextChordDelegate()
   Public Delegate Sub SelectChordDelegate()
   Public Delegate Sub SelectLastVoiceDelegate()
   Public Delegate Sub SelectNextVoiceDelegate()
   Public Delegate Sub SelectVoiceDelegate()

End Class

Module Module_FillBars
   Friend Sub FillSliderIndicator(ByVal pbox As PictureBox, ByVal value As Double, ByVal c1 As Drawing.Color, ByVal c2 As Drawing.Color)

      If pbox Is Nothing Then Exit Sub
      If pbox.Visible = False Then Exit Sub

      Dim W As Integer = pbox.ClientSize.Width
      Dim H As Integer = pbox.ClientSize.Height
      ' The bitmap is created once at the current client size and reused after that, even if the
      ' box is later resized.
      If pbox.Image Is Nothing Then pbox.Image = New Bitmap(W, H)
      If value < 0 Then value = 0
      If value > 1 Then value = 1
      ' For example, with W = 100 and value 0.37, WW = 37: c1 fills 37 pixels on the left and c2
      ' fills the remaining 63.
      Dim WW As Integer = CInt(value * W)
      Using g As Graphics = Graphics.FromImage(pbox.Image), b1 As New SolidBrush(c1), b2 As New SolidBrush(c2)
         g.FillRectangle(b1, 0, 0, WW, H)
         g.FillRectangle(b2, WW, 0, W - WW, H)
      End Using
      ' Drawing into the Image doesn't repaint the box, so Invalidate forces the new bar to show.
      pbox.Invalidate()
   End Sub
End Module
