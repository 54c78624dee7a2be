Imports System.IO
Imports System.IO.MemoryMappedFiles

''' <summary>
''' The slots that the hardware program publishes: 1000 Singles, slot N at byte 4 * N, in the
''' file-backed memory-mapped file "Slots" in the temp folder. Slot values run from 0 to 1000.
''' </summary>
Module Module_Slots

    Friend ReadOnly SlotsFileName As String = Path.Combine(Path.GetTempPath(), "Slots")
    Private SlotsView As MemoryMappedViewAccessor

    ' A slot outside 0 to 999, such as -1 for "no slot", reads NaN.
    Friend Function ReadSlot(ByVal Slot As Integer) As Single
        If Slot < 0 OrElse Slot > 999 Then Return Single.NaN
        If SlotsView Is Nothing Then
            SlotsView = MemoryMappedFile.CreateFromFile(SlotsFileName, FileMode.OpenOrCreate, Nothing, 4000).CreateViewAccessor(0, 4000)
        End If
        Return SlotsView.ReadSingle(Slot * 4)
    End Function

End Module
