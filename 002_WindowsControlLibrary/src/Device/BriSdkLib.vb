Imports System.Runtime.InteropServices

''' <summary>
''' The SDK of the USB phone-line box, qnviccub.dll. On Mono the stand-in stubs/qnviccub
''' (libqnviccub.so) answers these calls.
''' </summary>
Public Class BriSdkLib

    Private Const DllName As String = "qnviccub.dll"

    ''' <summary>
    ''' One device event, the same fields the event callback receives one by one.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Public Structure TBriEvent_Data
        Public uChannelID As Short
        Public lEventType As Integer
        Public lEventHandle As Integer
        Public lResult As Integer
        Public lParam As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=600)> _
        Public szData As Byte()
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> _
        Public szDataEx As Byte()
    End Structure

    ''' <summary>
    ''' Returns above 0 when the box is open.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall, CharSet:=CharSet.Ansi)> _
    Public Shared Function QNV_OpenDevice(ByVal lDevType As Integer, ByVal lValue As Integer, ByVal pValue As String) As Integer
    End Function

    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function QNV_CloseDevice(ByVal lDevType As Integer, ByVal lValue As Integer) As Integer
    End Function

    ''' <summary>
    ''' Type 7 gives the channel count (channel -1 or any channel of the box), 0 when not open.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function QNV_DevInfo(ByVal uChannelID As Short, ByVal uDevInfoType As Integer) As Integer
    End Function

    ''' <summary>
    ''' Control 2 is the hook: 1 answers the line, 0 hangs up.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function QNV_SetDevCtrl(ByVal uChannelID As Short, ByVal uCtrlType As Integer, ByVal lValue As Integer) As Integer
    End Function

    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function QNV_SetParam(ByVal uChannelID As Short, ByVal uParamType As Integer, ByVal lValue As Integer) As Integer
    End Function

    ''' <summary>
    ''' Type 32 registers pInValue as the channel's event callback; lValue comes back to it as
    ''' its user data.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function QNV_Event(ByVal uChannelID As Short, ByVal uEventType As Integer, ByVal lValue As Integer,
                                     ByVal pInValue As IntPtr, ByVal pOutValue As IntPtr, ByVal lBufSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' Type 1 starts playing pValue and returns its handle (below 0 on failure); event 7 follows
    ''' when it has played.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall, CharSet:=CharSet.Ansi)> _
    Public Shared Function QNV_PlayFile(ByVal uChannelID As Short, ByVal uPlayType As Integer, ByVal lValue As Integer,
                                        ByVal lValueEx As Integer, ByVal pValue As String) As Integer
    End Function

    ''' <summary>
    ''' Type 1 starts recording into pValue and returns its handle (0 or below on failure); type 9
    ''' with that handle stops it and writes the file.
    ''' </summary>
    <DllImport(DllName, CallingConvention:=CallingConvention.StdCall, CharSet:=CharSet.Ansi)> _
    Public Shared Function QNV_RecordFile(ByVal uChannelID As Short, ByVal uRecordType As Integer, ByVal lValue As Integer,
                                          ByVal lValueEx As Integer, ByVal pValue As String) As Integer
    End Function

End Class
