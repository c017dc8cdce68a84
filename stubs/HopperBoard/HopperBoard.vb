'Stand-in for the coin/token hopper board (a device, which cannot be had here). It works on one end
'of a socat pseudo-terminal pair while the program's SerialPort1 opens the other end:
'  mono HopperBoard.exe <pty> [heartbeat char] [coin accepted char] [coin ejected char] [error char] [heartbeat seconds]
'It sends the heartbeat character every interval. For each request of n coins (n as decimal text and a
'carriage return) it sends n coin-ejected characters. A line "coin" on its standard input sends the
'coin-accepted character, a line "error" the error character. The defaults are the program's: H, C,
'E, X and 5 seconds.
Module HopperBoard

    Dim Port As IO.FileStream
    Dim Characters() As String = {"H", "C", "E", "X"}
    Dim Interval As Integer = 5

    Sub Main(ByVal args() As String)
        For i As Integer = 1 To Math.Min(args.Length - 1, 4)
            Characters(i - 1) = args(i)
        Next
        If args.Length > 5 Then Interval = CInt(args(5))
        Dim requests As New IO.FileStream(args(0), IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        Port = New IO.FileStream(args(0), IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
        Dim heartbeat As New Threading.Thread(AddressOf SendHeartbeats)
        heartbeat.IsBackground = True
        heartbeat.Start()
        Dim payer As New Threading.Thread(AddressOf PayRequests)
        payer.IsBackground = True
        payer.Start(requests)

        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Select Case line.Trim()
                Case "coin"
                    Send(Characters(1))
                Case "error"
                    Send(Characters(3))
            End Select
            line = Console.ReadLine()
        Loop
        'without standard input the board goes on until it is stopped
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Sub Send(ByVal data As String)
        SyncLock Port
            Port.Write(Text.Encoding.ASCII.GetBytes(data), 0, data.Length)
            Port.Flush()
        End SyncLock
    End Sub

    Private Sub SendHeartbeats()
        Do
            Send(Characters(0))
            Threading.Thread.Sleep(Interval * 1000)
        Loop
    End Sub

    Private Sub PayRequests(ByVal requests As Object)
        Dim count As String = ""
        Dim received As Integer = CType(requests, IO.FileStream).ReadByte()
        Do While received >= 0
            If received = 13 Then
                Console.WriteLine("paying " & count)
                For coin As Integer = 1 To Val(count)
                    Send(Characters(2))
                Next
                count = ""
            ElseIf Char.IsDigit(ChrW(received)) Then
                count &= ChrW(received)
            End If
            received = CType(requests, IO.FileStream).ReadByte()
        Loop
    End Sub
End Module
