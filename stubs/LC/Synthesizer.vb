' Stand-in for the software synthesizer of the LC library: it makes no sound and writes each note
' it is given to standard output.
Namespace Synth

    Public Class Synthesizer

        Public Sub NoteOn(ByVal note As Integer, ByVal velocity As Integer)
            Console.WriteLine("Synthesizer: note on {0} velocity {1}", note, velocity)
        End Sub

        Public Sub NoteOff(ByVal note As Integer)
            Console.WriteLine("Synthesizer: note off {0}", note)
        End Sub

    End Class

End Namespace
