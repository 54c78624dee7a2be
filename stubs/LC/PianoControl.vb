' Stand-in for the piano keyboard control of the LC library: it draws the white and black keys
' from LowNoteID to HighNoteID over its width and shows the pressed ones in NoteOnColor (white
' keys) or NoteBlackOnColor (black keys).
Imports System.Drawing
Imports System.Windows.Forms

Namespace Midi.UI

    Public Class PianoControl
        Inherits Control

        Private ReadOnly pressed As New HashSet(Of Integer)

        Public Property LowNoteID As Integer = 21
        Public Property HighNoteID As Integer = 108
        Public Property NoteOnColor As Color = Color.SkyBlue
        Public Property NoteBlackOnColor As Color = Color.SteelBlue

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Sub PressPianoKey(ByVal noteID As Integer)
            If noteID < LowNoteID OrElse noteID > HighNoteID Then Exit Sub
            pressed.Add(noteID)
            Invalidate()
        End Sub

        Public Sub ReleasePianoKey(ByVal noteID As Integer)
            If pressed.Remove(noteID) Then Invalidate()
        End Sub

        Private Shared Function IsBlack(ByVal noteID As Integer) As Boolean
            Select Case noteID Mod 12
                Case 1, 3, 6, 8, 10
                    Return True
            End Select
            Return False
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim whites As Integer = 0
            For n As Integer = LowNoteID To HighNoteID
                If Not IsBlack(n) Then whites += 1
            Next
            If whites = 0 Then Exit Sub
            Dim w As Single = CSng(Width) / whites
            Dim h As Integer = Height - 1
            ' White keys first, then the black ones over the border between two white keys.
            Dim x As Single = 0
            For n As Integer = LowNoteID To HighNoteID
                If IsBlack(n) Then Continue For
                Dim r As New RectangleF(x, 0, w, h)
                Using b As New SolidBrush(If(pressed.Contains(n), NoteOnColor, Color.White))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
                x += w
            Next
            x = 0
            For n As Integer = LowNoteID To HighNoteID
                If Not IsBlack(n) Then
                    x += w
                    Continue For
                End If
                Dim r As New RectangleF(x - w * 0.3F, 0, w * 0.6F, h * 0.6F)
                Using b As New SolidBrush(If(pressed.Contains(n), NoteBlackOnColor, Color.Black))
                    e.Graphics.FillRectangle(b, r)
                End Using
            Next
        End Sub

    End Class

End Namespace
