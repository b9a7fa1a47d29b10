''' <summary>
''' Stand-in radio: a plain stand-in for the device, so the program can be tried without one. It
''' answers the program's serial protocol (README, "Serial protocol") on the port named first on
''' the command line and keeps the radio's memory in the file named second: read again at every
''' handshake, written after every change. An absent file starts a blank radio.
''' Usage: mono RadioStub.exe /tmp/radio radio.bin
''' </summary>
Module RadioStub
    Const MemSize As Integer = &H4100
    Const ParrwordAdd As Integer = &H4000
    ReadOnly Ack() As Byte = {&H6}
    Dim Port As System.IO.Ports.SerialPort
    Dim MemFile As String
    Dim Mem(MemSize - 1) As Byte

    Sub Main(ByVal args() As String)
        Dim session As Boolean = False
        Dim c As Integer, a As Integer, n As Integer
        Dim h() As Byte, d() As Byte
        MemFile = args(1)
        Port = New System.IO.Ports.SerialPort(args(0))
        Port.Open()
        Console.WriteLine("ready")
        Do
            c = Port.ReadByte()
            If c = &H2 Then
                ' Handshake: &H02 "LROGRA", then "M" (normal) or "]" (debugging).
                session = False
                h = ReadBytes(7)
                If System.Text.Encoding.ASCII.GetString(h, 0, 6) = "LROGRA" And (h(6) = &H4D Or h(6) = &H5D) Then
                    LoadMem()
                    ' A repeated handshake still waiting is dropped, so it is not taken for the password.
                    Port.DiscardInBuffer()
                    Port.Write(Ack, 0, 1)
                    ' The 8-byte password must match the one at &H4000, else the radio stays silent.
                    d = ReadBytes(8)
                    session = True
                    For i As Integer = 0 To 7
                        If d(i) <> Mem(ParrwordAdd + i) Then session = False
                    Next
                    If session Then Port.Write(Ack, 0, 1)
                End If
            ElseIf c = &H62 Then
                session = False
            ElseIf session And (c = &H52 Or c = &H57 Or c = &H67) Then
                ' Frame: command, page, address, length, then length data bytes (W and g only).
                h = ReadBytes(3)
                a = h(0) * 256 + h(1)
                n = h(2)
                Select Case c
                    Case &H52   ' R: answer with the same header and the data
                        d = New Byte(n + 3) {}
                        d(0) = &H52
                        Array.Copy(h, 0, d, 1, 3)
                        Array.Copy(Mem, a, d, 4, n)
                        Port.Write(d, 0, n + 4)
                    Case &H57   ' W: store, save, acknowledge
                        d = ReadBytes(n)
                        Array.Copy(d, 0, Mem, a, n)
                        SaveMem()
                        Port.Write(Ack, 0, 1)
                    Case &H67   ' g: power tuning, the value whose code is in the last byte, no answer
                        d = ReadBytes(n)
                        Mem(a + d(9)) = d(d(9))
                        SaveMem()
                End Select
            End If
        Loop
    End Sub

    Function ReadBytes(ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            got += Port.Read(b, got, n - got)
        End While
        Return b
    End Function

    ''' <summary>
    ''' A blank radio: empty channels and password (&amp;HFF), zeroed options and calibration,
    ''' no priority channel, model range 400-475MHz, mid power values.
    ''' </summary>
    Sub LoadMem()
        For i As Integer = 0 To MemSize - 1
            Mem(i) = &HFF
        Next
        Array.Clear(Mem, 880, 48)
        Array.Clear(Mem, 960, 24)
        Mem(966) = &HFF
        Mem(985) = &H40
        Mem(984) = &H0
        Mem(987) = &H47
        Mem(986) = &H50
        For i As Integer = 1008 To 1016
            Mem(i) = &H80
        Next
        If System.IO.File.Exists(MemFile) Then
            Dim f() As Byte = System.IO.File.ReadAllBytes(MemFile)
            Array.Copy(f, Mem, Math.Min(f.Length, MemSize))
        Else
            SaveMem()
        End If
    End Sub

    Sub SaveMem()
        System.IO.File.WriteAllBytes(MemFile, Mem)
    End Sub
End Module
