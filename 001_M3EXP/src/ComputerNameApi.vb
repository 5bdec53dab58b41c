''' <summary>
''' Declares the ANSI form of the Win32 GetComputerName call, which reads this machine's name.
''' </summary>
Module ComputerNameApi
    Public Declare Function GetComputerName Lib "KERNEL32" Alias "GetComputerNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer
End Module
