'Stand-in for a CT424 temperature monitor behind its MCP2200 USB-to-serial bridge, for running and testing
'the utility without the device. It is a plain device: it keeps a configuration and serves readings from a
'file, with no trip logic of its own.
'
'While it runs it is an attached MCP2200 (VID 04D8, PID 00DF): a pseudo-terminal whose utility end is
'linked at /dev/ttyACM<n>, with the port's record in the registry, as Windows keeps it, at
'HKLM\SYSTEM\CurrentControlSet\Enum\USB\VID_04D8&PID_00DF\<instance>\Device Parameters, value PortName
'(under Mono MONO_REGISTRY_PATH names the registry's folder). Both are removed when it stops.
'
'Modbus RTU map, kept by both ends (the utility's CT424_Utility.DeviceLink.vb): 19200 8N1, CRC-16,
'address 1 unless given.
'  Holding registers 0-68, function 3 read and function 16 write: the 138 configuration bytes in the
'    utility's dataArray order, two to a register, the lower index as the high byte.
'  Input registers 0-11, function 4 read, signed 16-bit: 0 CJC, 1-3 channels 1-3, 4 the 4-20 mA output
'    register (mA = value / 200 + 3.5), 5-10 channel 1-3 minimum and maximum (the lowest and highest value
'    served), 11 relay and buzzer bits (fan 1, alarm 2, trip 4, buzzer 8). Temperatures are whole degrees
'    in the configured unit.
'
'Usage: mono CT424Device.exe <readings file> [ModBus ID]
'  The readings file, read at each status request, holds lines name=value: cjc, ch1, ch2, ch3, output (the
'  register's value) and fan, alarm, trip, buzzer (on or off). A missing name reads 0 or off.
'  It prints its port once ready, and runs until its standard input ends, SIGINT (Ctrl+C) or SIGTERM.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32
Imports Mono.Unix
Imports Mono.Unix.Native

Module CT424Device

    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function tcgetattr(ByVal fd As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Sub cfmakeraw(ByVal termios As Byte())
    End Sub
    <DllImport("libc")> Private Function tcsetattr(ByVal fd As Integer, ByVal actions As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function read(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function write(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function symlink(ByVal target As String, ByVal link As String) As Integer
    End Function
    <DllImport("libc")> Private Function unlink(ByVal path As String) As Integer
    End Function

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100
    Private Const UsbKey As String = "SYSTEM\CurrentControlSet\Enum\USB\VID_04D8&PID_00DF"

    Private ReadOnly config(137) As Byte
    Private ReadOnly minimum(2) As Integer
    Private ReadOnly maximum(2) As Integer
    Private served As Boolean
    Private address As Byte = 1
    Private readingsFile As String
    Private link As String
    Private instance As String

    Sub Main(ByVal args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono CT424Device.exe <readings file> [ModBus ID]")
            Environment.Exit(2)
        End If
        readingsFile = args(0)
        If args.Length > 1 Then address = CByte(args(1))
        SetDefaultConfiguration()

        Dim master As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IOException("no pseudo-terminal")
        Dim slavePath As String = Marshal.PtrToStringAnsi(ptsname(master))
        'Held open here, so that the master end reads no error while the utility has its end closed
        Dim slave As Integer = open(slavePath, O_RDWR Or O_NOCTTY)
        Dim termios(255) As Byte
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, 0, termios)

        For n As Integer = 0 To 63
            link = "/dev/ttyACM" & n
            If Not File.Exists(link) AndAlso Directory.GetFiles("/dev", "ttyACM" & n).Length = 1 Then unlink(link) 'a stale link to a gone terminal
            If symlink(slavePath, link) = 0 Then Exit For
            link = Nothing
        Next
        If link Is Nothing Then Throw New IOException("no free /dev/ttyACM<n> name")
        instance = Path.GetFileName(link)
        Dim parameters As RegistryKey = Registry.LocalMachine.CreateSubKey(UsbKey & "\" & instance & "\Device Parameters")
        parameters.SetValue("PortName", link)
        parameters.Flush()
        parameters.Close()

        Dim server As New Thread(Sub() Serve(master))
        server.IsBackground = True
        server.Start()
        Dim input As New Thread(Sub()
                                    Console.In.ReadToEnd()
                                    Remove()
                                End Sub)
        input.IsBackground = True
        input.Start()
        Console.WriteLine("CT424 stand-in on " & link & ", ModBus ID " & address)
        Console.Out.Flush()
        UnixSignal.WaitAny({New UnixSignal(Signum.SIGINT), New UnixSignal(Signum.SIGTERM)})
        Remove()
    End Sub

    'Detaches the device: removes its port link and its registry record, then ends the program
    Private Sub Remove()
        SyncLock config
            unlink(link)
            Registry.LocalMachine.DeleteSubKeyTree(UsbKey & "\" & instance, False)
            Environment.Exit(0)
        End SyncLock
    End Sub

    Private Sub SetDefaultConfiguration()
        config(0) = 1 'degrees C
        config(1) = 2 'channel display
        config(3) = 10 'fan exerciser duration
        config(4) = 1 'fan exerciser period
        config(5) = 60 'manual fan timeout
        config(11) = 1 '4-20 mA source
        config(12) = 206 : config(13) = 255 'zero -50
        config(14) = 94 : config(15) = 1 'span 350
        config(16) = address
        config(17) = 7 'bit rate
        config(23) = 2 'LED brightness
        For channel As Integer = 0 To 2
            config(24 + 38 * channel) = 3 'input type
            For trip As Integer = 0 To 2
                config(30 + 38 * channel + 12 * trip) = 1 'hysteresis 1
            Next
        Next
    End Sub

    Private Sub Serve(ByVal master As Integer)
        Dim buffer As New List(Of Byte)
        Dim chunk(255) As Byte
        Do
            Dim got As Integer = read(master, chunk, New IntPtr(chunk.Length)).ToInt32()
            If got <= 0 Then
                Thread.Sleep(20)
                Continue Do
            End If
            buffer.AddRange(chunk.Take(got))
            Do While buffer.Count >= 8
                Dim length As Integer = If(buffer(1) = 16, 9 + buffer(6), 8)
                If buffer.Count < length Then Exit Do
                Dim frame As Byte() = buffer.Take(length).ToArray()
                If CRC16(frame, length - 2) <> (frame(length - 2) Or (CInt(frame(length - 1)) << 8)) Then
                    buffer.RemoveAt(0) 'not a frame's start: look again one byte on
                    Continue Do
                End If
                buffer.RemoveRange(0, length)
                If frame(0) = address Then
                    Dim reply As Byte() = Answer(frame)
                    write(master, reply, New IntPtr(reply.Length))
                End If
            Loop
        Loop
    End Sub

    Private Function Answer(ByVal frame As Byte()) As Byte()
        Dim start As Integer = frame(2) * 256 + frame(3)
        Dim count As Integer = frame(4) * 256 + frame(5)
        Dim reply As New List(Of Byte) From {address, frame(1)}
        Select Case frame(1)
            Case 3
                If count < 1 OrElse start + count > 69 Then Return Refuse(frame(1), 2)
                reply.Add(CByte(count * 2))
                reply.AddRange(config.Skip(start * 2).Take(count * 2))
            Case 4
                Dim registers As Integer() = Readings()
                If count < 1 OrElse start + count > registers.Length Then Return Refuse(frame(1), 2)
                reply.Add(CByte(count * 2))
                For Each value As Integer In registers.Skip(start).Take(count)
                    reply.Add(CByte((value >> 8) And &HFF))
                    reply.Add(CByte(value And &HFF))
                Next
            Case 16
                If count < 1 OrElse start + count > 69 OrElse frame(6) <> count * 2 Then Return Refuse(frame(1), 2)
                Array.Copy(frame, 7, config, start * 2, count * 2)
                reply.AddRange(frame.Skip(2).Take(4))
            Case Else
                Return Refuse(frame(1), 1)
        End Select
        Return WithCRC(reply)
    End Function

    Private Function Refuse(ByVal functionCode As Byte, ByVal exceptionCode As Byte) As Byte()
        Return WithCRC(New List(Of Byte) From {address, CByte(functionCode Or &H80), exceptionCode})
    End Function

    'The 12 input registers from the readings file; each channel's minimum and maximum follow what is served
    Private Function Readings() As Integer()
        Dim values As New Dictionary(Of String, String)
        If File.Exists(readingsFile) Then
            For Each line As String In File.ReadAllLines(readingsFile)
                Dim parts As String() = line.Split("="c)
                If parts.Length = 2 Then values(parts(0).Trim().ToLowerInvariant()) = parts(1).Trim().ToLowerInvariant()
            Next
        End If
        Dim number = Function(name As String) If(values.ContainsKey(name), CInt(values(name)), 0)
        Dim isOn = Function(name As String) values.ContainsKey(name) AndAlso values(name) = "on"
        Dim registers(11) As Integer
        registers(0) = number("cjc")
        For channel As Integer = 0 To 2
            Dim value As Integer = number("ch" & (channel + 1))
            registers(1 + channel) = value
            minimum(channel) = If(served, Math.Min(minimum(channel), value), value)
            maximum(channel) = If(served, Math.Max(maximum(channel), value), value)
            registers(5 + 2 * channel) = minimum(channel)
            registers(6 + 2 * channel) = maximum(channel)
        Next
        served = True
        registers(4) = number("output")
        registers(11) = If(isOn("fan"), 1, 0) Or If(isOn("alarm"), 2, 0) Or If(isOn("trip"), 4, 0) Or If(isOn("buzzer"), 8, 0)
        Return registers
    End Function

    Private Function WithCRC(ByVal frame As List(Of Byte)) As Byte()
        Dim crc As Integer = CRC16(frame.ToArray(), frame.Count)
        frame.Add(CByte(crc And &HFF))
        frame.Add(CByte(crc >> 8))
        Return frame.ToArray()
    End Function

    Private Function CRC16(ByVal data As Byte(), ByVal length As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            crc = crc Xor data(i)
            For bit As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function

End Module
