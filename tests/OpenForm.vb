Imports System.IO
Imports System.Reflection

' The tests share one window system and one slot file: they run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Form1 opened as the program opens it (its Load has run), with Timer1 stopped so that each
''' test raises the ticks itself, and what the stand-ins print captured.
''' </summary>
Friend Class OpenForm
    Implements IDisposable

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
    Friend ReadOnly Form As Form1
    Private ReadOnly Output As New StringWriter
    Private ReadOnly OldOut As TextWriter = Console.Out

    Friend Sub New()
        Console.SetOut(Output)
        Form = New Form1
        Form.Show()
        Application.DoEvents()
        Form.Timer1.Stop()
    End Sub

    ' What the stand-ins printed since the last call
    Friend Function TakeOutput() As String
        Dim s As String = Output.ToString
        Output.GetStringBuilder.Clear()
        Return s
    End Function

    Friend Function [Call](ByVal name As String, ParamArray args() As Object) As Object
        Return GetType(Form1).GetMethod(name, Flags).Invoke(Form, args)
    End Function

    ' A private field, or a private control (a WithEvents property)
    Friend Function Member(ByVal name As String) As Object
        Dim f As FieldInfo = GetType(Form1).GetField(name, Flags)
        If f IsNot Nothing Then Return f.GetValue(Form)
        Return GetType(Form1).GetProperty(name, Flags).GetValue(Form)
    End Function

    Friend Sub SetField(ByVal name As String, ByVal value As Object)
        GetType(Form1).GetField(name, Flags).SetValue(Form, value)
    End Sub

    ' Raises an event as the control raises it, through its protected On... method
    Friend Shared Sub Raise(ByVal target As Object, ByVal onMethod As String)
        target.GetType().GetMethod(onMethod, Flags, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Friend Sub Tick()
        Raise(Form.Timer1, "OnTick")
    End Sub

    ' Sets note and volume slots, pizzicato, volume positive and Run, as a user would
    Friend Sub SetUpPizzicato(ByVal noteSlot As Integer, ByVal volumeSlot As Integer)
        Form.txt_NoteSlot.NumericValue = noteSlot
        Form.txt_VolumeSlot.NumericValue = volumeSlot
        Form.chk_VolumeNegative.Checked = False
        Form.cmb_PlayerType.SelectedIndex = 1
        Form.ToolStripButton_Run.Checked = True
    End Sub

    ' One pluck: the volume rises from 0 to 900 past the trigger level (100) with the note slot at note
    Friend Sub Pluck(ByVal noteSlot As Integer, ByVal volumeSlot As Integer, ByVal note As Single)
        SetUpPizzicato(noteSlot, volumeSlot)
        WriteSlot(noteSlot, note)
        WriteSlot(volumeSlot, 0)
        Tick()
        WriteSlot(volumeSlot, 900)
        Tick()
    End Sub

    ' Writes a slot value as the hardware program does
    Friend Shared Sub WriteSlot(ByVal slot As Integer, ByVal value As Single)
        Using fs As New FileStream(Path.Combine(Path.GetTempPath(), "Slots"), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            If fs.Length < 4000 Then fs.SetLength(4000)
            fs.Position = slot * 4
            fs.Write(BitConverter.GetBytes(value), 0, 4)
        End Using
    End Sub

    Friend Shared Function TempFile(ByVal ParamArray lines() As String) As String
        Dim name As String = Path.GetTempFileName()
        File.WriteAllLines(name, lines)
        Return name
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.SetOut(OldOut)
        Form.Close()
        Form.Dispose()
    End Sub

End Class
