' Drives a coin hopper board over a serial line and plays preview sounds for configured audio
' events. Characters from the board arrive on the serial port's thread, are passed to the form's
' thread through BoardCharactersCallback, and HandleBoardCharacters then adds coins, counts
' ejected coins, returns unpaid coins to the credits on a hopper error, or resets the heartbeat
' count. PayOut and HandleBoardCharacters share CoinsToPay: PayOut adds to it before asking the
' board, and each ejected coin takes one off. Timer8 counts HeartBeatSeconds up between
' heartbeats, and each preview button replaces the shared TestAudio with the file its combo box
' names.
Imports Microsoft.DirectX.AudioVideoPlayback
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its signature matches HandleBoardCharacters, so Invoke can hand over the string read from
    ''' the port.
    ''' </summary>
    Private Delegate Sub BoardCharactersCallback(ByVal characters As String)
    ''' <summary>
    ''' Base folder for every preview path; each preview appends "\resources\custom_audio_events\"
    ''' and a combo box's text to it.
    ''' </summary>
    Dim StartUpPath As String

    ''' <summary>
    ''' Combo boxes holding file names for the preview buttons below; the pairing is not in number
    ''' order, for example Button81 plays ComboBox165 and Button75 plays ComboBox171.
    ''' </summary>
    Friend WithEvents ComboBox165 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox164 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox162 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox171 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox170 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox169 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Pays coins out of the hopper.
    ''' </summary>
    Private Sub PayOut(ByVal coins As Integer)
        ' The log entry is written before the port check, so a pay-out is logged even when the
        ' port is closed and nothing is sent.
        If LogResults Then ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Paid Out: " & coins)
        'the board is asked for the coins (the count and a carriage return); each coin-ejected
        'answer pays one of them
        If SerialPort1.IsOpen Then
            ' A pay-out asked for while another is under way adds to the coins still owed: with 3
            ' left, PayOut(8) makes it 11. With the port closed, CoinsToPay is left as it was.
            CoinsToPay += coins
            ' PayOut(8), for example, sends the text "8" followed by a carriage return.
            SerialPort1.Write(coins & vbCr)
        End If
    End Sub

    'the hopper board
    Dim CoinsToPay As Integer 'coins of the pay-out under way not yet ejected
    ''' <summary>
    ''' Only Timer8 counts it up; OpenComPort and each heartbeat set it back to zero.
    ''' </summary>
    Dim HeartBeatSeconds As Integer 'seconds since the board's last heartbeat
    ''' <summary>
    ''' Changed only by Button63; while it is on, accepted coins raise the hopper count instead of
    ''' the credits.
    ''' </summary>
    Dim HopperCounting As Boolean 'Button63: coins taken go into the hopper, not onto the credits

    ''' <summary>
    ''' Opens SerialPort1 on the saved com port at 1200,8,N,1 when the com port is enabled, and
    ''' closes it when it is not. A port that cannot open shows Label4; play goes on by keyboard.
    ''' </summary>
    Private Sub OpenComPort()
        ' A port is closed first so that the name and settings below can be set again; SerialPort
        ' does not allow the port name to change while the port is open.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        Label4.Visible = False
        ' Starting from zero keeps an old silence count from showing the new connection as
        ' off-line at once.
        HeartBeatSeconds = 0
        ' With the port disabled it stays closed and Label4 stays hidden, so no board errors are
        ' shown.
        If ComPortEnabled = False Then Exit Sub
        SerialPort1.PortName = WhichComPort
        ' These settings must match the board's own; both ends use 1200 baud, 8 data bits, no
        ' parity and one stop bit.
        SerialPort1.BaudRate = 1200
        SerialPort1.DataBits = 8
        SerialPort1.Parity = IO.Ports.Parity.None
        SerialPort1.StopBits = IO.Ports.StopBits.One
        Try
            ' Any failure here, such as a port name that does not exist or a port already in use,
            ' is caught below.
            SerialPort1.Open()
        Catch ex As Exception
            Label4.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' ReadExisting returns whatever is buffered at that moment, which can be several characters at
    ''' once; that is why the handler loops over each one. Invoke waits until the form's thread has
    ''' handled them.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        'this runs on the port's thread: the form changes on its own thread
        Me.Invoke(New BoardCharactersCallback(AddressOf HandleBoardCharacters), SerialPort1.ReadExisting())
    End Sub

    ''' <summary>
    ''' Handles each character from the hopper board, on the form's thread.
    ''' </summary>
    Private Sub HandleBoardCharacters(ByVal characters As String)
        ' The characters of one read are handled in the order they arrived, each on its own.
        For Each received As Char In characters
            ' With ComLog on, every raw character is logged with the time, whatever it means;
            ' Panel9 is shown unless functions are locked.
            If ComLog Then
                ListBox3.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") " & received)
                If LockFunctions = False Then Panel9.Visible = True
            End If
            ' CStr turns the Char into a one-character string so it can be compared with the
            ' string constants; a character matching none of them changes nothing beyond the log.
            Select Case CStr(received)
                Case CoinAccepted_Char
                    'coins are taken at any time, even during spins
                    If HopperCounting Then
                        ' The coin goes onto the hopper count and is not credited to the player.
                        ChangeHopper(1)
                    Else
                        InsertCoin()
                    End If
                Case CoinEjected_Char
                    ' The guard keeps CoinsToPay from going below zero when the board ejects more
                    ' coins than were asked for; the hopper count still goes down for every
                    ' ejected coin.
                    If CoinsToPay > 0 Then CoinsToPay -= 1
                    ChangeHopper(-1)
                Case HopperError_Char
                    'the pay-out stops: the coins not yet paid go back onto the credits
                    Label4.Visible = True
                    ' For example, after PayOut(8) and five ejected coins, the 3 still owed go
                    ' back onto Credits and the count returns to zero. SaveCredits then stores the
                    ' new total.
                    Credits += CoinsToPay
                    CoinsToPay = 0
                    SaveCredits()
                Case Heartbeat_Char
                    ' A heartbeat hides Label4 whatever showed it: a failed open, a hopper error
                    ' or an earlier silence.
                    HeartBeatSeconds = 0
                    Label4.Visible = False
            End Select
        Next
    End Sub

    Private Sub Timer8_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer8.Tick
        'with heartbeat monitoring, a board silent for longer than HeartBeatInterval is off-line
        If CheckHeartBeat = False Or SerialPort1.IsOpen = False Then Exit Sub
        HeartBeatSeconds += 1
        ' If HeartBeatInterval is 5, the label shows on the sixth tick without a heartbeat. The
        ' count keeps growing until a heartbeat arrives or the port is reopened.
        If HeartBeatSeconds > HeartBeatInterval Then Label4.Visible = True
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' A fixed pay-out of eight coins, with the same logging and port check as any other.
        PayOut(8)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        'the hopper count tool: on, then off again
        HopperCounting = Not HopperCounting
        ' IIf evaluates both texts and returns an Object, which becomes the button's caption.
        Button63.Text = IIf(HopperCounting, "End Hopper Count", "Hopper Count Tool")
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Clears only the communications log that HandleBoardCharacters fills; ListBox1 is left as
        ' it is.
        ListBox3.Items.Clear()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ' On the first click TestAudio is Nothing, so Stop throws; the empty Catch swallows that
        ' and the new file still loads below.
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            ' The True argument makes the DirectX Audio object start playing as soon as it loads.
            ' A missing file or an empty combo box throws here and is ignored, which leaves
            ' TestAudio as Nothing until the next successful preview.
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox151.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' Every preview shares TestAudio, so starting one stops and disposes whichever sound is
        ' playing; only one preview plays at a time.
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox150.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox157.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox156.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox155.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox154.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox161.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox160.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox159.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox158.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Here the buttons run downward while the combo boxes run upward: Button82 and Button84 use
    ''' 162 and 164, then Button81 to Button75 use ComboBox165 to ComboBox171.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox162.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox164.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox165.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox166.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox167.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox168.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox169.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox170.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox171.Text, True)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' In this last group, Button48 to Button51 use ComboBox146 to ComboBox149, while Button52 and
    ''' Button53 use ComboBox153 and ComboBox152.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox146.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox147.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox148.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox149.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox153.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            ' As in every preview, a failed load is swallowed with no message, so a bad file name
            ' shows up only as silence.
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox152.Text, True)
        Catch ex As Exception

        End Try
    End Sub
End Class
