' Stand-in for the hardware program: `Hal SLOT=VALUE ...` writes each value into the slot file that
' the player reads ("Slots" in the temp folder: 1000 Singles, slot N at byte 4 * N), made with
' 1000 slots at 0 where it is missing, and prints what it wrote.
Imports System.Globalization
Imports System.IO

Module Hal

    Function Main(ByVal args() As String) As Integer
        Dim fileName As String = Path.Combine(Path.GetTempPath(), "Slots")
        Using fs As New FileStream(fileName, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            If fs.Length < 4000 Then fs.SetLength(4000)
            Dim w As New BinaryWriter(fs)
            For Each arg As String In args
                Dim kv() As String = arg.Split("="c)
                Dim slot As Integer
                Dim value As Single
                If kv.Length <> 2 OrElse Not Integer.TryParse(kv(0), slot) OrElse slot < 0 OrElse slot > 999 _
                   OrElse Not Single.TryParse(kv(1), NumberStyles.Float, CultureInfo.InvariantCulture, value) Then
                    Console.Error.WriteLine("Hal: '{0}' is not SLOT=VALUE with a slot from 0 to 999", arg)
                    Return 1
                End If
                fs.Position = slot * 4
                w.Write(value)
                w.Flush()
                Console.WriteLine("slot {0} = {1}", slot, value.ToString(CultureInfo.InvariantCulture))
            Next
        End Using
        Return 0
    End Function

End Module
