Imports System.IO

Module Module_FileNames

    ' Turns each '\' and '/' into the platform's directory separator, and adds DefaultExtension
    ' where the name has none ("" adds nothing).
    Friend Function PlatformAdjustedFileName(ByVal FileName As String, ByVal DefaultExtension As String) As String
        FileName = FileName.Replace("\"c, Path.DirectorySeparatorChar).Replace("/"c, Path.DirectorySeparatorChar)
        If DefaultExtension <> "" AndAlso Not Path.HasExtension(FileName) Then FileName = Path.ChangeExtension(FileName, DefaultExtension)
        Return FileName
    End Function

End Module
