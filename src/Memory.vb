Imports System.Runtime.InteropServices
Module Memory
    <StructLayout(LayoutKind.Sequential)> _
    Structure MEMORYSTATUS
        Dim dwLength As Integer
        Dim dwMemoryLoad As Integer
        Dim dwTotalPhys As Integer
        Dim dwAvailPhys As Integer
        Dim dwTotalPageFile As Integer
        Dim dwAvailPageFile As Integer
        Dim dwTotalVirtual As Integer
        Dim dwAvailVirtual As Integer
    End Structure

    Declare Sub GlobalMemoryStatus Lib "kernel32" (ByRef lpBuffer As MEMORYSTATUS)
    ''' <summary>
    ''' Shared buffer; every function refills it first, so each result is current.
    ''' </summary>
    Dim MemState As MEMORYSTATUS

    Function MemoryTotal() As String
        GlobalMemoryStatus(MemState)
        Return FormatBytes(MemState.dwTotalPhys)
    End Function
    Function MemoryFree() As String
        GlobalMemoryStatus(MemState)
        Return FormatBytes(MemState.dwAvailPhys)
    End Function
    Function MemoryUsed() As String
        GlobalMemoryStatus(MemState)
        ' Both sizes are cut to whole KB before subtracting, so the result is a multiple of 1024.
        Return FormatBytes((MemState.dwTotalPhys \ 1024 - MemState.dwAvailPhys \ 1024) * 1024.0)
    End Function
    Function MemoryLoad() As String
        GlobalMemoryStatus(MemState)
        ' dwMemoryLoad is the percentage in use, so this shows the free percentage; "##" prints
        ' nothing for 0.
        Return Format(100 - MemState.dwMemoryLoad, "##") & "%"
    End Function

End Module
