Imports System.Data.SqlClient
Imports System.IO.Ports
Imports Microsoft.DirectX.AudioVideoPlayback

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Upper bound 0 gives each reel array one element, index 0, until it is resized.
    ''' </summary>
    Dim Reel1Array(0) As Integer
    Dim Reel2Array(0) As Integer
    Dim Reel3Array(0) As Integer
    'Create Audio Variables used for Sounds 
    Dim CustomAudio() As String = New String(0) {} 'variable that will hold audio strings 
    Dim ItemAudio() As String = New String(0) {} 'variable that will hold audio strings
    Dim Reel1SpinSound As Audio = Nothing
    Dim Reel2SpinSound As Audio = Nothing
    Dim Reel3SpinSound As Audio = Nothing
    Dim Reel1StopSound As Audio = Nothing
    Dim Reel2StopSound As Audio = Nothing
    Dim Reel3StopSound As Audio = Nothing
    Dim ShortBeep As Audio = Nothing
    Dim Bling As Audio = Nothing
    Dim PayOutMed As Audio = Nothing
    Dim SpinStart As Audio = Nothing
    Dim Ahooga As Audio = Nothing
    Dim Ambient As Audio = Nothing
    Dim CustomAudioSelected As Audio = Nothing
    Dim CustomAudioSelected2 As Audio = Nothing
    'Create the Audio Variables for Reel Stop Audio
    Dim ReelStop1 As Audio = Nothing
    Dim ReelStop2 As Audio = Nothing
    Dim ReelStop3 As Audio = Nothing
    Dim TestAudio As Audio = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'the program's folder, without a closing backslash
        StartUpPath = My.Application.Info.DirectoryPath
        'evaluation version: Timer7 ends the program ten minutes from now
        Eval_Mode = True
        Eval_Time = Now

        'fill the lists the designer leaves empty
        Dim bets(250), percents(100), intervals(59) As Object
        For i As Integer = 0 To 250
            bets(i) = CStr(i)
            If i <= 100 Then percents(i) = CStr(i)
            If i < 60 Then intervals(i) = CStr(i + 1)
        Next
        Dim audioFiles As New List(Of Object)
        audioFiles.Add("")
        For Each audioFile As String In IO.Directory.GetFiles(StartUpPath & "\resources\custom_audio_events")
            audioFiles.Add(IO.Path.GetFileName(audioFile))
        Next
        For position As Integer = 1 To 16
            Dim boxes() As Control = PayLineBoxes(position)
            For i As Integer = 3 To 5
                CType(boxes(i), ComboBox).Items.AddRange(bets)
            Next
            CType(boxes(6), ComboBox).Items.AddRange(percents)
            CType(boxes(7), ComboBox).Items.AddRange(audioFiles.ToArray())
        Next
        For Each box As ComboBox In ItemAudioBoxes()
            box.Items.AddRange(audioFiles.ToArray())
        Next
        ComboBox144.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        ComboBox145.Items.AddRange(intervals)

        LoadSettings()
        BuildReels()
        'the probabilities follow every change of a reel count or a pay-line item
        For reel As Integer = 1 To 3
            For Each box As ComboBox In ReelCountBoxes(reel)
                AddHandler box.SelectedIndexChanged, AddressOf PayLine_Changed
            Next
        Next
        For position As Integer = 1 To 16
            For i As Integer = 0 To 2
                AddHandler CType(PayLineBoxes(position)(i), ComboBox).SelectedIndexChanged, AddressOf PayLine_Changed
            Next
        Next
        PayLine_Changed(Me, EventArgs.Empty)
        KeyPreview = True
        Timer6.Enabled = True
        'the hopper board, and its heartbeat monitor
        OpenComPort()
        Timer8.Enabled = True

        'the licence agreement stays up, and play locked, until Button33 or Button34
        Panel8.Left = 167
        Panel8.Top = 160
        Panel8.Visible = True
        Panel8.BringToFront()
        LockFunctions = True

        If SimulationMode Then
            Label7.Text = SimulationCredits
        Else
            Label7.Text = MyTotalCredits
        End If
    End Sub

    ''' <summary>
    ''' Resizes each reel array to hold each item number as many times as the reel's count says.
    ''' </summary>
    Private Sub BuildReels()
        Reel1Array = ReelStops(ReelCountBoxes(1))
        Reel2Array = ReelStops(ReelCountBoxes(2))
        Reel3Array = ReelStops(ReelCountBoxes(3))
        PictureBox2.Image = ReelStrip(Reel1Array)
        PictureBox3.Image = ReelStrip(Reel2Array)
        PictureBox4.Image = ReelStrip(Reel3Array)
        ReelStop(0) = 0
        ReelStop(1) = 0
        ReelStop(2) = 0
        PictureBox2.Top = ReelTop(0)
        PictureBox3.Top = ReelTop(0)
        PictureBox4.Top = ReelTop(0)
    End Sub

    Private Function ReelStops(ByVal counts() As ComboBox) As Integer()
        Dim stops As New List(Of Integer)
        For item As Integer = 0 To 9
            For i As Integer = 1 To Val(counts(item).Text)
                stops.Add(item)
            Next
        Next
        Return stops.ToArray()
    End Function

    'play
    Dim Bet As Integer
    Dim Spins As Integer
    Dim TotalKitty As Integer
    Dim JackpotCredits As Integer
    Dim PlayLocked As Boolean
    Dim Spinning As Boolean
    Dim ReelStop(2) As Integer 'the stop each reel lands on, an index into its reel array
    Dim ReelTicks(2) As Integer 'timer ticks left before each reel stops
    Dim Dice As New Random
    Dim LastPlay As Date = Now

    ''' <summary>
    ''' The balance play works on: SimulationCredits in simulation mode, else MyTotalCredits. Label7
    ''' shows it.
    ''' </summary>
    Private Property Credits() As Integer
        Get
            If SimulationMode Then Return SimulationCredits
            Return MyTotalCredits
        End Get
        Set(ByVal value As Integer)
            If SimulationMode Then
                SimulationCredits = value
            Else
                MyTotalCredits = value
            End If
            Label7.Text = value
            'play is going on: no idle nag
            LastPlay = Now
            Label112.Visible = False
        End Set
    End Property

    'keys and play buttons act only between spins, with the functions and the game unlocked
    Private Function PlayAllowed() As Boolean
        Return Not Spinning And Not LockFunctions And Not PlayLocked
    End Function

    Private Sub InsertCoin()
        Credits += 1
        PlaySound(ShortBeep, "audio\beep.wav")
        SaveCredits()
    End Sub

    Private Sub BetOne()
        If Bet < 3 And Credits > 0 Then
            Credits -= 1
            Bet += 1
            Label6.Text = Bet
            PlaySound(ShortBeep, "audio\beep.wav")
        End If
    End Sub

    Private Sub PlayMax()
        Do While Bet < 3 And Credits > 0
            BetOne()
        Loop
        Spin()
    End Sub

    Private Sub CashOut()
        Dim coins As Integer = Credits
        If coins = 0 Then Exit Sub
        Credits = 0
        SaveCredits()
        PlaySound(PayOutMed, "audio\payout.wav")
        PayOut(coins)
    End Sub

    ''' <summary>
    ''' Starts the three reels on stops drawn at random from the reel arrays. Each reel runs SpinBy
    ''' ticks of its timer before it stops; Simulation Express leaves the reels still.
    ''' </summary>
    Private Sub Spin()
        If Bet = 0 Or Spinning Then Exit Sub
        'a reel set up with no stops at all cannot spin
        If Reel1Array.Length = 0 Or Reel2Array.Length = 0 Or Reel3Array.Length = 0 Then Exit Sub
        Spinning = True
        Label9.Text = 0
        'the bets feed the kitty
        TotalKitty += Bet
        For reel As Integer = 0 To 2
            ReelStop(reel) = Dice.Next(ReelArray(reel).Length)
            ReelTicks(reel) = SpinBy
        Next
        If SimulationExpressMode Then
            'the reels stay still
            ReelsStopped()
            Exit Sub
        End If
        PlaySound(Reel1SpinSound, "audio\spin.wav")
        PlaySound(Reel2SpinSound, "audio\spin.wav")
        PlaySound(Reel3SpinSound, "audio\spin.wav")
        Timer1.Start()
        Timer2.Start()
        Timer3.Start()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If OnScreenButtons And PlayAllowed() Then CashOut()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OnScreenButtons And PlayAllowed() Then BetOne()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OnScreenButtons And PlayAllowed() Then PlayMax()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OnScreenButtons And PlayAllowed() Then Spin()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        'reset the jackpot credits and unlock game play
        JackpotCredits = 0
        Label123.Text = 0
        PlayLocked = False
        Label120.Visible = False
        Button36.Enabled = False
    End Sub

    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer6.Tick
        'idle nag: once play has stood still for a while, the message and its sound, until play goes on
        If Not Use_Nag Or LockFunctions Or PlayLocked Or Spinning Or SimulationMode Or Label112.Visible Then Exit Sub
        If DateDiff("s", LastPlay, Now) < 10 Then Exit Sub
        Label112.Visible = True
        Label112.BringToFront()
        PlaySound(Ahooga, "audio\ahooga.wav")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        TurnReel(0, Timer1, PictureBox2, Reel1StopSound, ReelStop1)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        TurnReel(1, Timer2, PictureBox3, Reel2StopSound, ReelStop2)
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer3.Tick
        TurnReel(2, Timer3, PictureBox4, Reel3StopSound, ReelStop3)
    End Sub

    Private Sub TurnReel(ByVal reel As Integer, ByVal timer As Timer, ByVal picture As PictureBox, ByRef stopSound As Audio, ByRef itemSound As Audio)
        ReelTicks(reel) -= 1
        If ReelTicks(reel) > 0 Then
            picture.Top -= 50
            'past the last stop the strip starts again from the first
            If picture.Top < ReelTop(ReelArray(reel).Length) Then picture.Top += ReelArray(reel).Length * 200
            Exit Sub
        End If
        timer.Stop()
        picture.Top = ReelTop(ReelStop(reel))
        PlaySound(stopSound, "audio\stop.wav")
        'an item with its own audio (Reel Setup) plays it when it lands
        Dim item As Integer = ReelArray(reel)(ReelStop(reel))
        Dim itemAudioFiles() As String = {Item1Audio, Item2Audio, Item3Audio, Item4Audio, Item5Audio, Item6Audio, Item7Audio, Item8Audio, Item9Audio}
        If item > 0 Then PlaySound(itemSound, "custom_audio_events\" & itemAudioFiles(item - 1))
        If Not (Timer1.Enabled Or Timer2.Enabled Or Timer3.Enabled) Then ReelsStopped()
    End Sub

    Private Sub ReelsStopped()
        Spinning = False
        Spins += 1
        Dim paid As Integer = PayWinner(ReelArray(0)(ReelStop(0)), ReelArray(1)(ReelStop(1)), ReelArray(2)(ReelStop(2)))
        If SimulationMode Then SimulationResult(Bet, paid)
        Bet = 0
        Label6.Text = 0
        SaveCredits()
    End Sub

    Private Function ReelArray(ByVal reel As Integer) As Integer()
        Select Case reel
            Case 0
                Return Reel1Array
            Case 1
                Return Reel2Array
            Case Else
                Return Reel3Array
        End Select
    End Function

    'the strip's Top that puts the middle of a stop's cell on the pay line (Panel4)
    Private Function ReelTop(ByVal reelStop As Integer) As Integer
        Return Panel4.Top + Panel4.Height \ 2 - Panel1.Top - 100 - (reelStop + 1) * 200
    End Function

    ''' <summary>
    ''' The strip a reel's picture box scrolls: one 250 x 200 cell a stop, the last stop again above
    ''' the first and the first two again below the last. The reel art is missing, so each cell is
    ''' plain, with its item number; the blank item 0 is empty.
    ''' </summary>
    Private Function ReelStrip(ByVal stops() As Integer) As Bitmap
        Dim strip As New Bitmap(250, (stops.Length + 3) * 200)
        If stops.Length = 0 Then Return strip
        Dim centred As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
        Using g As Graphics = Graphics.FromImage(strip), numbers As New Font("Microsoft Sans Serif", 72, FontStyle.Bold)
            g.Clear(Color.White)
            For cell As Integer = 0 To stops.Length + 2
                Dim item As Integer = stops((cell + stops.Length - 1) Mod stops.Length)
                g.DrawRectangle(Pens.Silver, 0, cell * 200, 249, 199)
                If item > 0 Then g.DrawString(CStr(item), numbers, Brushes.Black, New RectangleF(0, cell * 200, 250, 200), centred)
            Next
        End Using
        Return strip
    End Function

    Private Sub PlaySound(ByRef sound As Audio, ByVal file As String)
        If SimulationExpressMode Then Exit Sub
        Try
            sound.[Stop]()
            sound.Dispose()
            sound = Nothing
        Catch ex As Exception

        End Try
        Try
            sound = New Audio(StartUpPath & "\resources\" & file, True)
        Catch ex As Exception

        End Try
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
