Option Strict Off
Option Explicit On

''' <summary>
''' Values shared by Form1 and the settings windows: the command queue, the frame buffers of the
''' serial and the Ethernet link, and the parameters that several windows read or write.
''' </summary>
Module GlobalVar
    ''' <summary>The command queue: ControlNumber(ControlVar) is the next code Form1 runs.</summary>
    Public Structure CommStruct
        Public ControlNumber() As Short
        Public ControlVar As Short
        Public TrsCmdLen As Integer     '串口发送帧长度
        Public ReceiveStrLen As Integer '串口应答帧长度
    End Structure

    Public Structure CrcStruct
        Public StrBuf() As Byte         '串口收发帧
    End Structure

    Public g_CommVar As CommStruct
    Public g_CrcData As CrcStruct
    Public g_ReceiveData() As Byte      '网口应答帧
    Public g_WriteData() As Byte        '网口写入数据
    Public g_ReadMessageID As Short
    Public g_WriteMessageID As Short
    Public g_AppId As Short
    Public g_ObjId As Short
    Public g_SubIndex As Short
    Public g_DOState As Byte
    Public g_AOOut(7) As Short
    Public g_ReadATimes As Short = 2    '每个校准点读AI的次数
    Public g_DebugPrint As String
    Public g_PrintInfo As String

    Public fbd_Check(9) As Byte
    Public qaq_Protect(7) As Byte
    Public g_Change(15) As Boolean      '从设备信息中改过的行
    Public g_bParamResume As Short      '要恢复的参数组，第i位对应第i组
    Public g_bIsWriteInAndOut As Short

    'Zigbee参数
    Public nLogicType As Short
    Public nNetType As Short
    Public DNO As Integer
    Public bEnable As Short
    Public uChannels As Integer         '通信信道，第11~26位
    Public AC(7) As Byte
    Public EXPANID(7) As Byte
    Public bChainAddr As Byte
    Public uReadDevice As Short
    Public uWriteDevice As Short
    Public uMaxWaitTime As Short
    Public uCheckTime As Short

    ' 按字节复制内存，与 VB6 的 RtlMoveMemory 声明相同。
    Public Declare Sub CopyMemoryByte Lib "libc" Alias "memmove" (ByRef Destination As Byte, ByRef Source As Byte, ByVal Length As Integer)
    Public Declare Sub CopyMemoryShort Lib "libc" Alias "memmove" (ByRef Destination As Short, ByRef Source As Byte, ByVal Length As Integer)
    Public Declare Sub CopyMemoryInt Lib "libc" Alias "memmove" (ByRef Destination As Integer, ByRef Source As Byte, ByVal Length As Integer)
    Public Declare Sub CopyMemoryToByte Lib "libc" Alias "memmove" (ByRef Destination As Byte, ByRef Source As Short, ByVal Length As Integer)
    Public Declare Sub CopyMemoryIntToByte Lib "libc" Alias "memmove" (ByRef Destination As Byte, ByRef Source As Integer, ByVal Length As Integer)

    ''' <summary>Swaps the two bytes (host and network byte order).</summary>
    Public Function ChangeDataOrder(ByVal Data() As Byte) As Byte()
        Dim Result(1) As Byte
        Result(0) = Data(1)
        Result(1) = Data(0)
        Return Result
    End Function

    ''' <summary>The unsigned value of a 16-bit field kept in a Short.</summary>
    Public Function GetUintVal(ByVal Value As Short) As Integer
        Return Value And &HFFFF&
    End Function

    ''' <summary>Keeps 0 to 65535 in a Short, the reverse of GetUintVal.</summary>
    Public Function GetIntValFromLong(ByVal Value As Integer) As Short
        If Value > 32767 Then Value = Value - 65536
        Return Value
    End Function

    Public Function GetByteValFromInt(ByVal Value As Short) As Byte
        Return Value And &HFF
    End Function

    Public Function GetByteVal(ByVal Value As Byte) As Short
        Return Value
    End Function
End Module
