''' <summary>
''' The test plays the hopper board on one end of a socat pseudo-terminal pair; the program's
''' SerialPort1 opens the other end (com_port in slots.mdb).
''' </summary>
Public Class HopperTests
    Implements IDisposable

    ''' <summary>
    ''' A new Guid for each test instance keeps these links apart from any left by an earlier run.
    ''' </summary>
    Private ReadOnly BoardEnd As String = IO.Path.Combine(IO.Path.GetTempPath(), "board-" & Guid.NewGuid().ToString())
    Private ReadOnly ProgramEnd As String = BoardEnd & "-program"
    Private ReadOnly Pair As Process
    Private ReadOnly BoardIn, BoardOut As IO.FileStream

    Public Sub New()
        ' socat makes two raw pseudo-terminals without echo and links them at these two paths;
        ' bytes written at one end are read at the other.
        Pair = Process.Start("socat", "pty,raw,echo=0,link=" & BoardEnd & " pty,raw,echo=0,link=" & ProgramEnd)
        ' Waits up to five seconds for both links to appear before they are opened.
        Pump(5000, Function() IO.File.Exists(BoardEnd) And IO.File.Exists(ProgramEnd))
        ' Separate read and write streams with a one-byte buffer, so each character sent reaches
        ' the program at once.
        BoardIn = New IO.FileStream(BoardEnd, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        BoardOut = New IO.FileStream(BoardEnd, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
    End Sub

    ''' <summary>
    ''' The streams close before socat is killed, and then both links are removed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        BoardOut.Dispose()
        BoardIn.Dispose()
        Pair.Kill()
        IO.File.Delete(BoardEnd)
        IO.File.Delete(ProgramEnd)
    End Sub

    ''' <summary>Starts the program with the com port enabled on the pair, and agrees to the licence.</summary>
    Private Function StartOnThePair(Optional ByVal settings As String = "") As MyLucky7.Form1
        Dim path = TestForm.FreshDatabase()
        ' The settings argument is appended as further SET assignments, so callers pass it with a
        ' leading comma, such as ", com_log=TRUE".
        Query(path, "UPDATE settings SET use_com_port=TRUE, monitor_hopper=TRUE, com_port='" & ProgramEnd & "'" & settings & " WHERE id=1")
        Dim form = TestForm.Start(fresh:=False)
        form.Button33.PerformClick()
        Return form
    End Function

    Private Sub Send(ByVal characters As String)
        BoardOut.Write(Text.Encoding.ASCII.GetBytes(characters), 0, characters.Length)
        BoardOut.Flush()
    End Sub

    ''' <summary>What the board is asked for (the text before the carriage return) after the key is pressed.</summary>
    Private Function RequestAfter(ByVal form As MyLucky7.Form1, ByVal key As Keys) As String
        ' ReadByte blocks, so the read runs on a worker while this thread runs the key handler and
        ' pumps events; the read stops at a carriage return (13) or at end of stream (-1).
        Dim reading = Threading.Tasks.Task.Run(Function()
                                                   Dim request = ""
                                                   Dim received = BoardIn.ReadByte()
                                                   Do While received >= 0 And received <> 13
                                                       request &= ChrW(received)
                                                       received = BoardIn.ReadByte()
                                                   Loop
                                                   Return request
                                               End Function)
        Run(form, "Form1_KeyDown", form, New KeyEventArgs(key))
        WaitFor(Function() reading.IsCompleted)
        Return reading.Result
    End Function

    'lets the form work until done says so, or five seconds have passed
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Pump(5000, done)
        ' Pump only stops waiting, so this assert turns a five-second timeout into a failure.
        Assert.True(done())
    End Sub

    Private Sub CoinsIn(ByVal form As MyLucky7.Form1, ByVal coins As Integer)
        Send(New String("C"c, coins))
        ' Label7 shows the credits; starting from zero, "CCC" should read "3".
        WaitFor(Function() form.Label7.Text = CStr(coins))
    End Sub

    <Fact>
    Public Sub ACoinFromTheBoardAddsACreditAndIsLogged()
        Dim form = StartOnThePair(", com_log=TRUE")
        Try
            Assert.False(form.Label4.Visible)
            CoinsIn(form, 1)
            Assert.Equal(1L, Query(IO.Path.Combine(TestForm.Folder, "slots.mdb"), "SELECT credits FROM settings WHERE id=1"))
            Assert.Equal(1, form.ListBox3.Items.Count)
            Assert.True(form.Panel9.Visible)
            Run(form, "Button37_Click", form, EventArgs.Empty)
            Assert.Equal(0, form.ListBox3.Items.Count)
            ' After Button32's handler has run, another "C" still counts and takes the credits to
            ' 2.
            RunClosingMessages(form, "Button32_Click")
            Send("C")
            WaitFor(Function() form.Label7.Text = "2")
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ACashOutAsksTheBoardAndEachEjectedCoinLowersTheHopper()
        Dim form = StartOnThePair()
        Try
            CoinsIn(form, 3)
            ' Q sends the credit count to the board and clears the credits before any coin leaves.
            Assert.Equal("3", RequestAfter(form, Keys.Q))
            Assert.Equal("0", form.Label7.Text)
            Send("EEE")
            ' Each "E" is one coin out: the hopper count in TextBox16 goes from 300 to 297, and
            ' the stored total_hopper follows.
            WaitFor(Function() form.TextBox16.Text = "297")
            Assert.Equal(297L, Query(IO.Path.Combine(TestForm.Folder, "slots.mdb"), "SELECT total_hopper FROM settings WHERE id=1"))
            Assert.Equal(0, GetField(form, "CoinsToPay"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AHopperErrorStopsThePayOutAndGivesTheRestBack()
        Dim form = StartOnThePair()
        Try
            CoinsIn(form, 5)
            Assert.Equal("5", RequestAfter(form, Keys.Q))
            ' Two coins leave, then "X" reports a hopper error: the remaining 5 - 2 = 3 go back to
            ' credits and the warning Label4 shows.
            Send("EEX")
            WaitFor(Function() form.Label7.Text = "3")
            Assert.True(form.Label4.Visible)
            Assert.Equal("298", form.TextBox16.Text)
            Assert.Equal(3L, Query(IO.Path.Combine(TestForm.Folder, "slots.mdb"), "SELECT credits FROM settings WHERE id=1"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SilencePastTheIntervalShowsTheOffLineWarningAndAHeartbeatClearsIt()
        Dim form = StartOnThePair(", heartbeat_interval=1")
        Try
            Assert.False(form.Label4.Visible)
            ' With heartbeat_interval=1 and nothing sent, the warning appears; an "H" hides it.
            WaitFor(Function() form.Label4.Visible)
            Send("H")
            WaitFor(Function() Not form.Label4.Visible)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheCountToolPutsCoinsIntoTheHopperAndLogsTheHighThreshold()
        Dim form = StartOnThePair(", threshold_high=301")
        Try
            ' Button63 starts counting: "CC" raises the hopper from 300 to 302 while the credits
            ' stay at 0; a second click ends counting, so the next "C" is a credit again.
            Run(form, "Button63_Click", form, EventArgs.Empty)
            Send("CC")
            WaitFor(Function() form.TextBox16.Text = "302")
            Assert.Equal("0", form.Label7.Text)
            ' one line, when the count rose above 301
            Assert.Equal(1, form.ListBox1.Items.Cast(Of String)().Count(Function(line) line.Contains("High Threshold")))
            Run(form, "Button63_Click", form, EventArgs.Empty)
            CoinsIn(form, 1)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenShowsTheWarningAndTheKeysStillPlay()
        Dim form = StartOnThePair()
        Try
            ' This path has no terminal behind it; saving with Button32 fails to open it and shows
            ' Label4, yet the C key still adds a credit.
            form.ComboBox144.Items.Add(BoardEnd & "-missing")
            form.ComboBox144.Text = BoardEnd & "-missing"
            RunClosingMessages(form, "Button32_Click")
            Assert.True(form.Label4.Visible)
            Run(form, "Form1_KeyDown", form, New KeyEventArgs(Keys.C))
            Assert.Equal("1", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
