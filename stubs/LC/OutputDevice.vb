' Stand-in for the MIDI output port of the LC library: it has one device and writes each message
' it is sent as a line to standard output.
Namespace Midi

    Public Class OutputDevice

        Private ReadOnly id As Integer

        Public Shared ReadOnly Property DeviceCount As Integer
            Get
                Return 1
            End Get
        End Property

        Public Shared Function DeviceName(ByVal id As Integer) As String
            If id < 0 OrElse id >= DeviceCount Then Throw New ArgumentOutOfRangeException("id")
            Return "Console MIDI out " & id
        End Function

        Public Sub New(ByVal id As Integer)
            Me.id = id
            Console.WriteLine("{0}: opened", DeviceName(id))
        End Sub

        Public Sub NoteOn(ByVal channel As Integer, ByVal note As Integer, ByVal velocity As Integer)
            CheckChannel(channel)
            Console.WriteLine("{0}: note on channel {1} note {2} velocity {3}", DeviceName(id), channel, note, velocity)
        End Sub

        Public Sub NoteOff(ByVal channel As Integer, ByVal note As Integer)
            CheckChannel(channel)
            Console.WriteLine("{0}: note off channel {1} note {2}", DeviceName(id), channel, note)
        End Sub

        Public Sub Close()
            Console.WriteLine("{0}: closed", DeviceName(id))
        End Sub

        ' A MIDI port has 16 channels, numbered 0 to 15 in its messages.
        Private Shared Sub CheckChannel(ByVal channel As Integer)
            If channel < 0 OrElse channel > 15 Then Throw New ArgumentOutOfRangeException("channel")
        End Sub

    End Class

End Namespace
