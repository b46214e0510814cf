' Reports total, free and used physical memory and a percentage, and each call first refreshes one
' shared status structure from the system.
Imports System.Runtime.InteropServices
Module Memory
    <StructLayout(LayoutKind.Sequential)> _
    Structure MEMORYSTATUS
        Dim dwLength As Integer
        Dim dwMemoryLoad As Integer
        ' The sizes are SIZE_T: as wide as a pointer, and unsigned.
        Dim dwTotalPhys As UIntPtr
        Dim dwAvailPhys As UIntPtr
        Dim dwTotalPageFile As UIntPtr
        Dim dwAvailPageFile As UIntPtr
        Dim dwTotalVirtual As UIntPtr
        Dim dwAvailVirtual As UIntPtr
    End Structure

    Declare Sub GlobalMemoryStatus Lib "kernel32" (ByRef lpBuffer As MEMORYSTATUS)
    ''' <summary>
    ''' All four functions share this structure, so each one overwrites it before reading.
    ''' </summary>
    Dim MemState As MEMORYSTATUS

    Function MemoryTotal() As String
        GlobalMemoryStatus(MemState)
        Return FormatBytes(MemState.dwTotalPhys.ToUInt64)
    End Function
    Function MemoryFree() As String
        GlobalMemoryStatus(MemState)
        Return FormatBytes(MemState.dwAvailPhys.ToUInt64)
    End Function
    Function MemoryUsed() As String
        GlobalMemoryStatus(MemState)
        ' Both sizes are cut to whole kilobytes before subtracting, so the result is a multiple of
        ' 1024.
        Return FormatBytes((MemState.dwTotalPhys.ToUInt64 \ 1024UL - MemState.dwAvailPhys.ToUInt64 \ 1024UL) * 1024.0)
    End Function
    Function MemoryLoad() As String
        GlobalMemoryStatus(MemState)
        ' Returns 100 minus the reported load, so a load of 35 gives "65%".
        Return Format(100 - MemState.dwMemoryLoad, "##") & "%"
    End Function

End Module
