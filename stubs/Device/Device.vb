' Stand-in for the DUT7000 device, the master station (UDP 11001) and the verification bench
' (UDP 11002), for running DutSetW without the hardware. One state serves all of them: every
' parameter block a write sends is kept and returned on the matching read (all zero at start),
' a resume sets the groups it names back to zero, and AI reads (AppId 110) answer what the two
' analog outputs last written put out.
'   mono Device.exe [--serial PTY] [--udp DEVICEPORT]   (defaults: no serial line, UDP 11000)
' Serial frames: byte 0 address, byte 2 function code, data, reply length (2), CRC-16 (2); a frame
' ends with a pause on the line. Ethernet frames: see Form1.Request.
Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets

Module Device
    Const APP_PARAM As Integer = 10002
    Const APP_AQ As Integer = 10003
    Const APP_AI As Integer = 110

    ' Parameter blocks (AppId 10002) and their sizes.
    ReadOnly Sizes As New Dictionary(Of Integer, Integer) From {
        {1, 242}, {2, 512}, {3, 208}, {4, 64}, {5, 401}, {6, 34}, {7, 128}, {8, 6}, {9, 24}}
    ' Serial function code -> {AppId, ObjId, 1 for a write}.
    ReadOnly SerialCodes As New Dictionary(Of Integer, Integer()) From {
        {75, {APP_PARAM, 1, 0}}, {76, {APP_PARAM, 1, 1}}, {73, {APP_PARAM, 2, 0}}, {74, {APP_PARAM, 2, 1}},
        {70, {APP_PARAM, 3, 0}}, {71, {APP_PARAM, 3, 1}}, {66, {APP_PARAM, 4, 0}}, {67, {APP_PARAM, 4, 1}},
        {78, {APP_PARAM, 5, 0}}, {79, {APP_PARAM, 5, 1}}, {57, {APP_PARAM, 6, 0}}, {64, {APP_PARAM, 6, 1}},
        {32, {APP_PARAM, 7, 0}}, {33, {APP_PARAM, 7, 1}}, {58, {APP_PARAM, 8, 1}}, {59, {APP_PARAM, 9, 1}},
        {54, {APP_PARAM, 10, 1}}, {65, {APP_PARAM, 11, 1}},
        {14, {APP_AQ, 14, 1}}, {16, {APP_AQ, 16, 1}}, {34, {APP_AQ, 18, 1}}, {35, {APP_AQ, 15, 0}},
        {38, {APP_AQ, 20, 1}}, {39, {APP_AQ, 17, 0}}, {41, {APP_AQ, 21, 1}}}
    ' Resume bit -> the blocks it sets back: 0 control, 1 SM, 2 slave devices, 4 device (high-speed),
    ' 5 resend, 6 ZigBee, 7 redundancy.
    ReadOnly ResumeGroups As Integer()() = {New Integer() {1}, New Integer() {2}, New Integer() {7}, New Integer() {}, New Integer() {8, 9}, New Integer() {5, 4}, New Integer() {6}, New Integer() {3}}

    ReadOnly Blocks As New Dictionary(Of Integer, Byte())
    Dim AQType As Byte              'bit 0/1: channel is analog, bit 4/5: voltage
    Dim ZeroFull(7) As Byte         'zero 0, full 0, zero 1, full 1 (Short each)
    Dim DQState As Byte
    ReadOnly Outputs(1) As Double   'mA or V that the two analog outputs put out

    Sub Main(ByVal args() As String)
        Dim udpPort As Integer = 11000
        Dim serialPath As String = Nothing
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--udp" Then udpPort = CInt(args(i + 1))
            If args(i) = "--serial" Then serialPath = args(i + 1)
        Next
        For Each port As Integer In {udpPort, 11001, 11002}
            Dim client As New UdpClient(New IPEndPoint(IPAddress.Loopback, port))
            Dim t As New Threading.Thread(Sub() ServeUdp(client))
            t.IsBackground = True
            t.Start()
        Next
        Console.WriteLine("device: UDP " & udpPort & ", 11001, 11002" & If(serialPath Is Nothing, "", ", serial " & serialPath))
        If serialPath IsNot Nothing Then ServeSerial(serialPath) Else Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Sub ServeUdp(ByVal client As UdpClient)
        Do
            Dim from As IPEndPoint = Nothing
            Dim frame As Byte() = client.Receive(from)
            If frame.Length < 16 Then Continue Do
            Dim service As Integer = frame(0) And &H3F
            Dim data(Math.Max(frame.Length - 18, 0) - 1) As Byte
            If service = &HD Then Array.Copy(frame, 18, data, 0, data.Length)
            Dim payload As Byte()
            SyncLock Blocks
                payload = Handle(Word(frame, 10), Word(frame, 12), service = &HD, data, False)
            End SyncLock
            Dim reply(11 + payload.Length) As Byte
            reply(0) = CByte(service Or &H40)
            reply(4) = CByte(reply.Length >> 8) : reply(5) = CByte(reply.Length And &HFF)
            reply(6) = frame(6) : reply(7) = frame(7)
            payload.CopyTo(reply, 12)
            client.Send(reply, reply.Length, from)
        Loop
    End Sub

    Function Word(ByVal frame As Byte(), ByVal index As Integer) As Integer
        Return frame(index) * 256 + frame(index + 1)
    End Function

    Sub ServeSerial(ByVal path As String)
        Dim port As New SerialPort(path, 9600)
        port.ReadTimeout = 30
        port.Open()
        Dim frame As New List(Of Byte)
        Do
            Try
                frame.Add(CByte(port.ReadByte()))
                Continue Do
            Catch ex As TimeoutException
                If frame.Count = 0 Then Continue Do
            End Try
            Dim f As Byte() = frame.ToArray()
            frame.Clear()
            If f.Length < 7 OrElse BitConverter.ToInt16(f, f.Length - 2) <> Crc16(f, f.Length - 2) Then Continue Do
            Dim code As Integer = f(2)
            If Not SerialCodes.ContainsKey(code) Then Continue Do
            Dim target As Integer() = SerialCodes(code)
            Dim data(f.Length - 8) As Byte
            Array.Copy(f, 3, data, 0, data.Length)
            Dim payload As Byte()
            SyncLock Blocks
                payload = Handle(target(0), target(1), target(2) = 1, data, True)
            End SyncLock
            Dim replyLength As Integer = BitConverter.ToUInt16(f, f.Length - 4)
            Dim reply(replyLength - 1) As Byte
            reply(0) = f(0)
            reply(2) = f(2)
            Array.Copy(payload, 0, reply, 3, Math.Min(payload.Length, replyLength - 7))
            BitConverter.GetBytes(CShort(replyLength)).CopyTo(reply, replyLength - 4)
            BitConverter.GetBytes(Crc16(reply, replyLength - 2)).CopyTo(reply, replyLength - 2)
            port.Write(reply, 0, reply.Length)
        Loop
    End Sub

    Function Crc16(ByVal data As Byte(), ByVal length As Integer) As Short
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            crc = crc Xor data(i)
            For b As Integer = 1 To 8
                crc = If((crc And 1) <> 0, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return BitConverter.ToInt16(BitConverter.GetBytes(crc), 0)
    End Function

    ''' <summary>Carries out one read or write; returns the data of the reply.</summary>
    Function Handle(ByVal app As Integer, ByVal obj As Integer, ByVal isWrite As Boolean, ByVal data As Byte(), ByVal serial As Boolean) As Byte()
        Console.WriteLine(If(isWrite, "write ", "read ") & app & "/" & obj & If(isWrite, ": " & BitConverter.ToString(data), ""))
        If app = APP_AI Then
            Dim ai(15) As Byte
            For ch As Integer = 0 To 1
                BitConverter.GetBytes(CShort(Math.Round(Outputs(ch) * 500))).CopyTo(ai, ch * 2)
            Next
            Return ai
        End If
        If app = APP_AQ Then
            If Not isWrite Then Return If(obj = 17, New Byte() {AQType}, ZeroFull)
            Select Case obj
                Case 20 : AQType = data(0)
                Case 14 : DQState = data(0)
                Case 21
                    Outputs(0) = If(data(0) <> 0, 20, 0)
                    Outputs(1) = Outputs(0)
                Case 16
                    ' Serial outputs count 0.1 mA or 1/40 V, Ethernet outputs 1/1000.
                    Dim scale As Double = If(Not serial, 1000, If((AQType And &H10) <> 0, 40, 10))
                    Outputs(0) = BitConverter.ToInt16(data, 0) / scale
                    Outputs(1) = BitConverter.ToInt16(data, 2) / scale
                Case 18
                    ' Sub-commands 0-3 keep a zero/full coefficient, 4-7 put out the zero or full
                    ' calibration point of channel (sub - 4) \ 2.
                    If data(0) < 4 Then
                        Array.Copy(data, 1, ZeroFull, data(0) * 2, 2)
                    ElseIf data(0) < 8 Then
                        Dim voltage As Boolean = (AQType And &H10) <> 0
                        Dim full As Boolean = (data(0) And 1) = 1
                        Outputs((data(0) - 4) \ 2) = If(voltage, If(full, 17.0, 6.0), If(full, 15.0, 5.0))
                    End If
            End Select
            Return New Byte() {}
        End If
        If Not isWrite Then
            If Not Blocks.ContainsKey(obj) Then Blocks(obj) = New Byte(Sizes(obj) - 1) {}
            Return Blocks(obj)
        End If
        Select Case obj
            Case 7
                If Not Blocks.ContainsKey(7) Then Blocks(7) = New Byte(127) {}
                Array.Copy(data, 1, Blocks(7), data(0) * 8, 8)
            Case 10
                For bit As Integer = 0 To 7
                    If (data(0) And (1 << bit)) <> 0 Then
                        For Each block As Integer In ResumeGroups(bit)
                            Blocks.Remove(block)
                        Next
                    End If
                Next
            Case 11
            Case Else
                Blocks(obj) = data
        End Select
        Return New Byte() {}
    End Function
End Module
