Imports System.Runtime.InteropServices

''' <summary>
''' Declarations of the Windows functions the program calls.
''' </summary>
Public Class LibWrap
    <DllImport("kernel32.dll", EntryPoint:="GetVersionExA")>
    Public Shared Function GetVersionEx2(ByRef osvi As OSVersionInfoEX) As Boolean
    End Function
End Class
