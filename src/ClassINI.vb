''' <summary>
''' Reads and writes one INI file through the kernel32 profile functions.
''' </summary>
Public Class ClassINI
    ' Section, key, default and value go as plain ANSI strings (LPStr) rather than as Declare's
    ' VBByRefStr, which under Mono cannot pass Nothing, the null that lists and deletes rely on.
    Private Declare Function WritePrivateProfileString Lib "kernel32" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pSection As String, _
                                                                    <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pKey As String, _
                                                                    <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pValue As String, _
                                                                    ByVal pFile As String) As Integer

    Private Declare Function GetPrivateProfileString Lib "kernel32" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pSection As String, _
                                                                  <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pKey As String, _
                                                                  <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pDefault As String, _
                                                                  ByVal prReturn As Byte(), _
                                                                  ByVal pBufferLen As Integer, _
                                                                  ByVal pFile As String) As Integer

    Private INI_Filename As String  'Nombre e INI
    ''' <summary>
    ''' Read capacity in bytes; longer values come back cut to this length.
    ''' </summary>
    Private Buffer_Len As Integer = 256   'Longitud del
    'Constructor
    Public Sub New(ByVal FileNamePath As String)
        MyBase.New()
        INI_Filename = FileNamePath
    End Sub
    'INI_Filename: Almacena y devuelve el nombre
    Public Property IniFileName() As String
        Get
            Return INI_Filename
        End Get
        Set(ByVal Value As String)
            INI_Filename = Value
        End Set
    End Property
    'Buffer_Len: Almacena y devuelve: longitud de
    Private Property BufferLen() As Integer
        Get
            Return Buffer_Len
        End Get
        Set(ByVal Value As Integer)
            ' Clamped to 1..32767, e.g. 50000 becomes 32767 and 0 becomes 1.
            If Value > 32767 Then     'Establece la longitud del buffer
                Buffer_Len = 32767    'modo que será un máximo de
            ElseIf Value < 1 Then     'llamar a IniGetValue.
                Buffer_Len = 1        'Tamaño mínimo.
            Else                      'Establecer valor.
                Buffer_Len = Value
            End If
        End Set
    End Property
    'Función para obtener un valor INI.
    Public Function GetValue(ByVal Section As String, _
                             ByVal Key As String, _
                             Optional ByVal DefaultValue As String = "") As String
        ' When the key or file is missing, the API copies DefaultValue instead.
        Return GetString(Section, Key, DefaultValue)
    End Function
    'Función para establecer un valor INI.
    Public Function SetValue(ByVal Section As String, _
                             ByVal Key As String, _
                             ByVal Value As String)
        WritePrivateProfileString(Section, Key, Value, INI_Filename)
    End Function
    'Función para eliminar un valor de INI.
    Public Function DeleteValue(ByVal Section As String, _
                                ByVal Key As String)
        ' A Nothing value makes the API remove the key.
        WritePrivateProfileString(Section, _
                                  Key, _
                                  Nothing, _
                                  INI_Filename)
    End Function
    'Función para obtener todos los valores de una sección.
    Public Sub GetValues(ByVal Section As String, ByRef Values As Array)
        ' With no key, the API returns the section's key names separated by null characters; each
        ' name is then replaced by its value.
        Values = GetString(Section, Nothing, Nothing).Split(ControlChars.NullChar)
        For i As Integer = 0 To Values.Length - 1 : Values(i) = GetValue(Section, Values(i)) : Next
    End Sub
    'Función para obtener todas las secciones de archivo.
    Public Function GetSections(ByRef Sections As Array)
        ' With no section, the API returns every section name separated by null characters; an
        ' empty file gives a single empty entry.
        Sections = GetString(Nothing, Nothing, Nothing).Split(ControlChars.NullChar)
    End Function
    'Función para eliminar una sección de archivo.
    Public Function DeleteSection(ByVal Section As String)
        ' A Nothing key makes the API remove the whole section.
        WritePrivateProfileString(Section, _
                                  Nothing, _
                                  Nothing, _
                                  INI_Filename)
    End Function
    'Función privada para obtener un valor INI.
    Private Function GetString(ByVal Section As String, _
                                ByVal Key As String, _
                                ByVal DefaultValue As String) As String
        Dim RetVal As Integer
        Dim Buffer As Byte()
        ' ReDim allocates Buffer_Len + 1 bytes, one more than the API is told it may use.
        ReDim Buffer(Buffer_Len)
        ' Declare defaults to the ANSI entry point, so the buffer holds single bytes and RetVal is
        ' the count copied, without the terminator.
        RetVal = GetPrivateProfileString(Section, _
                                         Key, _
                                         DefaultValue, _
                                         Buffer, _
                                         Buffer_Len, _
                                         INI_Filename)
        ' Only trailing nulls are trimmed; nulls inside list results stay as separators.
        ' The A entry points use the system's ANSI code page (UTF-8 under Mono), so the bytes are
        ' read back in it.
        Return System.Text.Encoding.Default.GetString(Buffer, _
                                                                0, RetVal).TrimEnd(ControlChars.NullChar)
    End Function
End Class
