' Declares plain data structures with public fields and no behaviour: number/name pairs, a
' text-and-count pair, applicability lists with a foundation code, per-language settings with IE
' switches, an OS version record laid out for unmanaged marshaling, and two sets of flags for IE10
' and IE11 prerequisite updates.
Imports System.IO.Compression

Public Structure KB_and_Name
    Public kb As Long
    Public name As String
End Structure

Public Structure BRITENIX_TYPE
    Public Text As String
    Public Anz As Long
End Structure

Public Structure Applies
    Public foundation As Integer
    Public Number_off_Appies As Integer
    ''' <summary>
    ''' A new instance holds Nothing here, so the array must be sized before elements are assigned;
    ''' Number_off_Appies is not kept in step with its length by this code.
    ''' </summary>
    Public KBNumbers() As Long
End Structure

Public Structure Language_type
    Public ShortL As String
    Public LongL As String
    Public is_x86 As Boolean
    Public is_x64 As Boolean
    Public LongName As String
    Public do_not_show_IE9 As Boolean
    Public do_not_show_IE10 As Boolean
    Public do_not_show_IE11 As Boolean
    Public IE10_Parent() As String
    Public IE11_Parent() As String
End Structure

Public Structure OSVersionInfoEX
    Public OSVersionInfoSize As Integer
    Public MajorVersion As Integer
    Public MinorVersion As Integer
    Public BuildNumber As Integer
    Public PlatformId As Integer
    ''' <summary>
    ''' Marshals the string inline as a fixed 128-character buffer, so field order and sizes define
    ''' the unmanaged layout and must not be reordered.
    ''' </summary>
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr,
                                              SizeConst:=128)>
    Public CSDVersion As String
    Public ServicePackMajor As Short
    Public ServicePackMinor As Short
    Public SuiteMask As Short
    Public ProductType As Byte
    Public Reserved As Byte
End Structure

Public Structure IE10_Pre_Requests
    Public UPDATE_2786081 As Boolean
    Public UPDATE_2729094 As Boolean
    Public UPDATE_2731771 As Boolean
    Public UPDATE_2533623 As Boolean
    Public UPDATE_2639308 As Boolean
    Public UPDATE_2670838 As Boolean
End Structure

Public Structure IE11_Pre_Requests
    Public UPDATE_2882822 As Boolean
    Public UPDATE_2888049 As Boolean
    Public UPDATE_2786081 As Boolean
    Public UPDATE_2729094 As Boolean
    Public UPDATE_2731771 As Boolean
    Public UPDATE_2533623 As Boolean
    Public UPDATE_2639308 As Boolean
    Public UPDATE_2670838 As Boolean
    Public UPDATE_2834140 As Boolean
End Structure
