' Stand-in for the gas-injection ECU (a device, not rebuilt): a plain program that speaks the
' serial protocol as the M3EXP program uses it, on the path of its end of the link (a pseudo-
' terminal made by socat). It keeps a 256-byte EEPROM, streams moving live readings, sends its
' stored parameters on 52, stores writes (12, address, 15, data) and echoes every byte it gets.
' It runs on petrol during its 5-second warm-up and on gas after it; each 16 switches the fuel.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

Module Ecu

    Private ReadOnly Eeprom(255) As Byte
    Private ReadOnly Received As New BlockingCollection(Of Byte)
    Private link As FileStream
    Private writeState As Integer   ' 0 idle, 1 address expected, 2 separator 15 expected, 3 data expected
    Private writeAddress As Byte
    Private gas As Boolean
    Private warmedUp As Boolean
    Private ReadOnly Clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()

    Sub Main(ByVal args() As String)
        Store(248, "EC300123")          ' serial
        Store(224, "Officina Rossi  ")  ' installer
        Eeprom(241) = 12 : Eeprom(242) = 5 : Eeprom(243) = 14   ' installed 12/5/2014
        Eeprom(1) = 104     ' switch temperature 30 °C, as SetTemp(30)
        Eeprom(2) = 146     ' cold temperature 10 °C, as SetTemp(10)
        Eeprom(16) = 33     ' user byte: sound, level sensor index 1, as usbyte
        Eeprom(17) = 54     ' switch pressure up 0.7 bar, as GetADCValFromPress(0.7)
        Eeprom(18) = 54     ' switch pressure down 0.7 bar, as GetADCValFromPress(0.7)
        Eeprom(19) = 116    ' minimum pressure 0.5 bar, as GetADCValFromPress(0.5 + 1)
        link = New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Dim reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
        reader.Start()
        Do
            Dim cycle As Long = Clock.ElapsedMilliseconds
            Dim t As Double = cycle / 1000.0
            If Not warmedUp AndAlso t > 5 Then warmedUp = True : gas = True
            Send(132, If(gas, 6, 2))
            Dim b As Byte
            Dim answered As New List(Of Byte)
            If Received.TryTake(b, 40) Then answered.Add(b)
            While Received.TryTake(b)
                answered.Add(b)
            End While
            For Each b In answered
                Send(197, b)
                Take(b)
            Next
            SendLive(t)
            Thread.Sleep(CInt(Math.Max(0, 100 - (Clock.ElapsedMilliseconds - cycle))))
        Loop
    End Sub

    Private Sub Store(ByVal address As Integer, ByVal text As String)
        For i As Integer = 0 To text.Length - 1
            Eeprom(address + i) = CByte(AscW(text(i)))
        Next
    End Sub

    Private Sub ReadLoop()
        Dim buffer(255) As Byte
        Do
            Dim n As Integer = link.Read(buffer, 0, buffer.Length)
            If n <= 0 Then Environment.Exit(0)
            For i As Integer = 0 To n - 1
                Received.Add(buffer(i))
            Next
        Loop
    End Sub

    ''' <summary>One frame: start 165, address, separator 53, data, end 170.</summary>
    Private Sub Send(ByVal address As Integer, ByVal data As Integer)
        link.Write({165, CByte(address), 53, CByte(Math.Max(0, Math.Min(255, data))), 170}, 0, 5)
        link.Flush()
    End Sub

    ''' <summary>
    ''' A received byte: 52 asks for the parameters, 16 switches the fuel, 12 opens a write, then
    ''' address, 15, data.
    ''' </summary>
    Private Sub Take(ByVal b As Byte)
        Select Case writeState
            Case 3
                Eeprom(writeAddress) = b
                writeState = 0
            Case 2
                writeState = If(b = 15, 3, If(b = 12, 1, 0))
            Case 1
                writeAddress = b
                writeState = 2
            Case Else
                Select Case b
                    Case 0, 45
                    Case 16
                        gas = Not gas
                    Case 12
                        writeState = 1
                    Case 52
                        SendParameters()
                    Case Else
                        writeAddress = b
                        writeState = 2
                End Select
        End Select
    End Sub

    Private Sub SendParameters()
        Send(21, Eeprom(1))
        Send(22, Eeprom(2))
        Send(27, Eeprom(16))
        Send(31, AscW("1"c)) : Send(32, AscW("2"c))     ' firmware version "12"
        Send(41, AscW("A"c)) : Send(42, AscW("3"c))     ' hardware version "A3"
        Send(34, Eeprom(17))
        Send(35, Eeprom(18))
        Send(37, Eeprom(19))
        For i As Integer = 0 To 7
            Send(101 + 2 * i, Eeprom(248 + i))
        Next
        For i As Integer = 0 To 15
            Send(140 + i, Eeprom(224 + i))
        Next
        For i As Integer = 0 To 2
            Send(117 + i, Eeprom(241 + i))
        Next
    End Sub

    ''' <summary>Live readings that move over time inside the ranges the program shows.</summary>
    Private Sub SendLive(ByVal t As Double)
        Dim wave As Double = Math.Sin(t / 3)
        Dim rpm As Double = 2200 + 1400 * wave
        Dim water As Double = Math.Min(85, 40 + t)
        Dim gasTemp As Double = Math.Min(40, 20 + t / 2)
        Send(157, CInt(rpm / 120))
        Send(165, CInt((3266 - water * 41) / 19.570312))
        Send(168, CInt((3266 - gasTemp * 41) / 19.570312))
        Send(175, CInt(24 + 20 * Math.Sin(t * 2)))
        Send(173, CInt(24 + 20 * Math.Cos(t * 2)))
        Send(178, CInt(150 + 6 * Math.Sin(t)))
        Send(190, CInt(50 + 25 * wave))
        Send(139, CInt(40 + 20 * wave))
        Send(137, If(gas, 66, 4))
        Send(164, CInt(128 + 8 * Math.Sin(t / 2)))
        Send(161, CInt(t) Mod 16 << 3)
        Send(123, 1 << (CInt(t) Mod 5))
    End Sub
End Module
