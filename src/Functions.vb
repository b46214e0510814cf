' Helper routines that convert a color to HTML hex, return the first regex match, build paths
' under the startup folder, normalize whitespace in list values and format byte counts with a
' unit.
Imports System.Text.RegularExpressions
Module Functions
    ''' <summary>
    ''' ToWin32 gives the channels in blue-green-red order, so the padded hex is reversed by pairs;
    ''' Color.Red gives 255, then "FF", padded "0000FF", then "FF0000".
    ''' </summary>
    Function VBToHTML(ByVal VBColor As System.Drawing.Color) As String '轉換 .Net 顏色碼為 HTML 顏色碼
        Dim Color As String = Hex(ColorTranslator.ToWin32(VBColor))
        If Len(Color) < 6 Then Color = New String("0", 6 - Len(Color)) + Color
        VBToHTML = Mid$(Color, 5, 2) + Mid$(Color, 3, 2) + Mid$(Color, 1, 2)
    End Function


    Function GetRegex(ByVal Pattern As String, ByVal From As String) As String
        Try
            Dim RGX As New Regex(Pattern)
            'Return The First Match, if no match retur empty string
            Return RGX.Match(From).Value
        Catch ex As Exception
            ' After the message the function returns Nothing, since no value was assigned.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "error")
        End Try
    End Function

    Public Function FilePath(ByVal FileName As String, Optional ByVal FileExist As Boolean = False) As String
        Dim path As String

        ' Avoids a doubled backslash when the startup path already ends in one.
        If Application.StartupPath.EndsWith("\") Then
            path = Application.StartupPath + FileName
        Else
            path = Application.StartupPath + "\" + FileName
        End If

        ' When the file must exist but does not, a message is shown and Nothing is returned.
        If FileExist = True Then
            If System.IO.File.Exists(path) = True Then
                FilePath = path
            Else
                MsgBox("Can not found this file [ " & path & " ]", MsgBoxStyle.Exclamation, "Error")
            End If
        Else
            FilePath = path
        End If
    End Function

    Public Function GetList(ByVal Str As String) As Array
        ' In VB an empty string compares equal to Nothing here, so both give Nothing.
        If Str <> Nothing Then
            Str = Str.Trim()
            ' Repeating the passes lets longer runs shrink step by step: "a,  b" becomes "a, b",
            ' then "a  b", then "a b", and splits into "a" and "b".
            For i As Integer = 0 To Str.Length - 1
                If InStr(Str, "  ", CompareMethod.Text) > 0 Then : Str = Str.Replace("  ", " ") : End If
                If InStr(Str, "   ", CompareMethod.Text) > 0 Then : Str = Str.Replace("   ", " ") : End If
                If InStr(Str, ",", CompareMethod.Text) > 0 Then : Str = Str.Replace(",", " ") : End If
                If InStr(Str, ", ", CompareMethod.Text) > 0 Then : Str = Str.Replace(", ", ",") : End If
                If InStr(Str, " ,", CompareMethod.Text) > 0 Then : Str = Str.Replace(" ,", ",") : End If
                If InStr(Str, vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab, " ") : End If
                If InStr(Str, vbTab & vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab & vbTab, " ") : End If
                If InStr(Str, vbTab & vbTab & vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab & vbTab & vbTab, " ") : End If
            Next
            Return Split(Str, " ")
        Else
            Return Nothing
        End If

    End Function
    Public Function FixStr(ByVal Str As String) As String
        If Str <> Nothing Then
            Str = Str.Trim()
            ' Pairs of spaces become tabs and adjacent tabs merge, so four spaces end as one tab,
            ' while an odd leftover space stays beside the tab.
            For i As Integer = 0 To Str.Length - 1
                If InStr(Str, "  ", CompareMethod.Text) > 0 Then : Str = Str.Replace("  ", vbTab) : End If
                If InStr(Str, "   ", CompareMethod.Text) > 0 Then : Str = Str.Replace("   ", vbTab) : End If
                If InStr(Str, vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab, vbTab) : End If
                If InStr(Str, vbTab & vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab & vbTab, vbTab) : End If
                If InStr(Str, vbTab & vbTab & vbTab, CompareMethod.Text) > 0 Then : Str = Str.Replace(vbTab & vbTab & vbTab, vbTab) : End If
            Next
            Return Str
        Else
            Return Nothing
        End If
    End Function

    Public Function FormatBytes(ByVal bytes As Double) As String    '顯示大小轉換: 傳回字串
        Dim arrUnits() As String = New String() {"Bytes", "KB", "MB", "GB", "TB"}
        Dim numIndex As Integer = UBound(arrUnits)
        Do While numIndex >= 0
            ' Scans from TB down and takes the largest unit not above the value; 1536 stops at KB
            ' and gives "1.50 KB".
            If bytes >= 1024 ^ numIndex OrElse numIndex = 0 Then
                Return SetDecimal(bytes / (1024 ^ numIndex)) & " " & arrUnits(numIndex)
            End If
            ' A value below 1, including 0, is shown in Bytes.
            numIndex -= 1
        Loop
    End Function

    ''' <summary>
    ''' Keeps about three significant digits: 123.6 becomes 124 by CInt rounding, 12.34 becomes
    ''' "12.3" and 1.5 becomes "1.50".
    ''' </summary>
    Private Function SetDecimal(ByVal Value As Double) As String
        Select Case Value
            Case Is >= 100 : Return Format(CInt(Value), "")
            Case Is >= 10 : Return Format(Value, "0.0")
            Case Else : Return Format(Value, "0.00")
        End Select
    End Function


End Module
