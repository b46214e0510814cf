' Global paths and settings shared by the program; the temporary file is created once, when the
' module is first used.
Imports System.IO
Module Variables
    Public SylaTro_Path, PathINI, PathRegex, PathRules, PathProvider As String
    Public TempFile As String = Path.GetTempFileName()
    Public TempFileInfo As FileInfo = New FileInfo(TempFile)

    Public Colors() As Integer = {16119285, 14474460, 13882323, 12632256, 11119017, 8421504, 6908265, 4210752, _
                                  65535, 61183, 56831, 52479, 48127, 43775, 39423, 35071}
End Module
