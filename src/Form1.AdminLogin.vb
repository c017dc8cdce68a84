' Runs the admin side of the main form: a password panel with an on-screen keypad, the opening and
' closing of the admin tab screens, the play keys on the keyboard, and a timer-driven simulation
' run. AdminLogin, reached by Button6 or F2, slides Panel6 into view and sets LockFunctions; the
' keypad buttons build PasswordField, and Button8 checks it against the settings table in
' slots.mdb before calling LoadSettings and ShowStatus and showing Panel5 and TabControl1. Whether
' TabControl1 is visible decides which branch Button8 takes and whether keys reach the play
' actions. LockFunctions stays set while the admin screens are open, which blocks a second login
' and stops Timer4, until Button62 or Button7 clears it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim MyTotalCredits As Integer
    Dim Eval_Mode As Boolean
    ''' <summary>
    ''' When set, Button62 shows Panel7 and SimulationCredits on Label7 and starts Timer4; otherwise
    ''' it shows MyTotalCredits and keeps Timer4 off.
    ''' </summary>
    Dim SimulationMode As Boolean
    Dim SimulationCredits As Integer

    ''' <summary>
    ''' Set by AdminLogin and cleared by Button7 (cancel) and Button62 (close admin). While set,
    ''' AdminLogin does nothing, so a second F2 or Button6 press cannot restart the panel, and the
    ''' next Timer4 tick ends any simulation run.
    ''' </summary>
    Dim LockFunctions As Boolean
    'settings that Button32 saves and the running program reads
    Dim LogResults As Boolean
    Dim threshold_low As Integer
    Dim threshold_high As Integer
    Dim SpinBy As Integer
    Dim ImmediatePay As Boolean
    Dim Use_Nag As Boolean
    Dim SimulationExpressMode As Boolean
    Dim KeyboardButtons As Boolean
    Dim OnScreenButtons As Boolean
    Dim CheckHeartBeat As Boolean
    Dim ComPortEnabled As Boolean
    Dim ComLog As Boolean
    Dim WhichComPort As String
    Dim Heartbeat_Char As String
    Dim HeartBeatInterval As Integer
    Dim CoinAccepted_Char As String
    Dim CoinEjected_Char As String
    Dim HopperError_Char As String
    Dim Item1Audio, Item2Audio, Item3Audio, Item4Audio, Item5Audio, Item6Audio, Item7Audio, Item8Audio, Item9Audio As String

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents PasswordField As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Guarded by LockFunctions, so it acts once until the panel is cancelled or the admin screens
    ''' are closed.
    ''' </summary>
    Private Sub AdminLogin()
        'show admin password form
        If LockFunctions = False Then
            Panel9.Visible = False
            ' Lets the form repaint with Panel9 hidden before the password panel is moved and
            ' shown.
            Application.DoEvents()
            ' Set before the panel appears so that a running simulation sees it on its next tick
            ' and stops.
            LockFunctions = True
            Dim myCount As Integer
            Dim myStart As Integer = 800
            Panel6.Top = myStart
            Panel6.Left = 198
            Panel6.BringToFront()
            If Eval_Mode Then
                PasswordField.Text = "12345"
            Else
                PasswordField.Text = ""
            End If
            Panel7.Visible = False
            Panel6.Enabled = True
            Panel6.Visible = True
            ' Steps Top down by 25 from 800; the last value at or above 160 is 175 (800 - 25 ×
            ' 25), so the panel comes to rest at Top 175, the same place Button4 puts it.
            For myCount = myStart To 160 Step -25
                Panel6.Top = myCount
            Next
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AdminLogin()
    End Sub

    ''' <summary>
    ''' The login key of the password panel. With the admin screens closed it checks the password and
    ''' opens them; with them open (Button4) it stores the typed text as the new password.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' One connection per click, opened and closed inside this handler; the database file is
        ' expected next to StartUpPath.
        Dim objconnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        objconnection.Open()
        Dim objcommand As New System.Data.OleDb.OleDbCommand
        objcommand.Connection = objconnection

        ' A visible TabControl1 means the admin screens are already open, which only happens after
        ' a correct password, so the keypad text is taken as the new password rather than checked.
        If TabControl1.Visible Then
            'save the new admin password
            objcommand.CommandText = "UPDATE settings SET admin_password=? WHERE id=1"
            ' OleDb fills ? placeholders by position, so this one parameter goes to admin_password
            ' whatever its name.
            objcommand.Parameters.AddWithValue("@admin_password", PasswordField.Text)
            objcommand.ExecuteNonQuery()
            objconnection.Close()
            Panel6.Visible = False
            Panel6.Enabled = False
            ' LockFunctions is left set here because the admin screens are still open; Button62
            ' clears it.
            Exit Sub
        End If

        objcommand.CommandText = "SELECT admin_password FROM settings WHERE id=1"
        ' Appending "" turns a missing row (Nothing) into an empty string, so the comparison below
        ' does not fail on it.
        Dim password As String = objcommand.ExecuteScalar() & ""
        objconnection.Close()
        If PasswordField.Text <> password Then
            'refused: the field is cleared and the admin screens stay shut
            PasswordField.Text = ""
            ' The panel stays visible and LockFunctions stays set, so another try can be typed;
            ' Button7 is the way out.
            Exit Sub
        End If

        Panel6.Visible = False
        Panel6.Enabled = False
        'the admin screens show what is stored, not what was left unsaved
        LoadSettings()
        ShowStatus()
        Panel5.Left = 0
        Panel5.Top = 0
        Panel5.Visible = True
        Panel5.BringToFront()
        TabControl1.Visible = True
        TabControl1.Enabled = True
        TabControl1.BringToFront()
    End Sub

    ''' <summary>
    ''' Does not touch LockFunctions; since TabControl1 is visible, the next Button8 press takes the
    ''' save branch.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'the password panel takes the new password; Button8 stores it
        PasswordField.Text = ""
        Panel6.Top = 175
        Panel6.Left = 198
        Panel6.Enabled = True
        Panel6.Visible = True
        Panel6.BringToFront()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'while the admin screens are open the keys are theirs
        If TabControl1.Visible Then Exit Sub
        ' F2 is checked before the KeyboardButtons and PlayAllowed test, so the login can be
        ' reached even when keyboard play is off.
        If e.KeyCode = Keys.F2 Then
            AdminLogin()
            Exit Sub
        End If
        'the play keys, disabled during reel spins
        If Not KeyboardButtons Or Not PlayAllowed() Then Exit Sub
        Select Case e.KeyCode
            Case Keys.Space
                PlayMax()
            Case Keys.B
                BetOne()
            Case Keys.S
                Spin()
            Case Keys.C
                InsertCoin()
            Case Keys.Q
                CashOut()
            Case Else
                ' Keys not listed leave here before SuppressKeyPress, so they reach the focused
                ' control unchanged.
                Exit Sub
        End Select
        'a focused button does not take the key as a click as well
        e.SuppressKeyPress = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'cancel Password Form function hide form
        Me.Panel6.Visible = False
        Me.Panel6.Enabled = False
        ' Clearing it lets AdminLogin run again and lets Timer4 ticks play again if the timer is
        ' enabled.
        LockFunctions = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Each keypad button appends one fixed character to PasswordField; nothing limits the
        ' length, and the text is compared or saved only when Button8 is pressed.
        PasswordField.Text += "1"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PasswordField.Text += "2"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        PasswordField.Text += "3"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        PasswordField.Text += "4"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        PasswordField.Text += "5"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        PasswordField.Text += "6"
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        PasswordField.Text += "7"
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        PasswordField.Text += "8"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        PasswordField.Text += "9"
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        PasswordField.Text += "0"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Clears the whole entry; there is no single-character delete key on this keypad.
        PasswordField.Text = ""
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        PasswordField.Text += "Q"
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        PasswordField.Text += "W"
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        PasswordField.Text += "E"
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        PasswordField.Text += "R"
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        PasswordField.Text += "T"
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        PasswordField.Text += "Y"
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        PasswordField.Text += "U"
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        PasswordField.Text += "I"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        PasswordField.Text += "O"
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        PasswordField.Text += "P"
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        PasswordField.Text += "A"
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        PasswordField.Text += "S"
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        PasswordField.Text += "D"
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        PasswordField.Text += "F"
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        PasswordField.Text += "G"
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        PasswordField.Text += "H"
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        PasswordField.Text += "J"
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        PasswordField.Text += "K"
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        PasswordField.Text += "L"
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        PasswordField.Text += "Z"
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        PasswordField.Text += "X"
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        PasswordField.Text += "C"
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        PasswordField.Text += "V"
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        PasswordField.Text += "B"
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        PasswordField.Text += "N"
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        PasswordField.Text += "M"
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Appends a space, so a password saved with spaces can be typed back on this keypad.
        PasswordField.Text += " "
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click

        TabControl1.Visible = False
        TabControl1.Enabled = False
        ' Panel7 was hidden by AdminLogin and is brought back only in simulation mode.
        If SimulationMode Then Panel7.Visible = True
        Panel5.Visible = False
        ' Re-enables AdminLogin and lets Timer4 ticks play instead of stopping.
        LockFunctions = False

        If SimulationMode Then
            Label7.Text = SimulationCredits
            ' A fresh run with zeroed totals starts only if an earlier tick saw LockFunctions and
            ' cleared SimulationRunning; if the timer was paused with Button38 instead, the old
            ' totals carry on.
            Timer4.Enabled = True
        Else
            Label7.Text = MyTotalCredits
            Timer4.Enabled = False
        End If

        Application.DoEvents()

    End Sub

    'the simulation run that Timer4 plays
    Dim SimulationRunning As Boolean
    ''' <summary>
    ''' Spins, Wins, Paid and Bet are running sums for the current run; High and Low hold the
    ''' extremes that SimulationCredits reached, starting from its value on the run's first tick.
    ''' </summary>
    Dim SimulationSpins, SimulationWins, SimulationPaid, SimulationBet, SimulationHigh, SimulationLow As Integer

    ''' <summary>
    ''' One simulated spin a tick, at bet max on SimulationCredits, with coins put in as needed.
    ''' Clicking the configuration icon between spins (AdminLogin) ends the run.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer4.Tick
        ' The first tick after AdminLogin sets LockFunctions turns the timer off and marks the run
        ' as over, so the next start zeroes the totals.
        If LockFunctions Then
            Timer4.Enabled = False
            SimulationRunning = False
            Exit Sub
        End If
        ' Skips ticks while reels are still moving, so one spin finishes before the next is
        ' started.
        If Spinning Then Exit Sub
        If Not SimulationRunning Then
            SimulationRunning = True
            SimulationSpins = 0
            SimulationWins = 0
            SimulationPaid = 0
            SimulationBet = 0
            SimulationHigh = SimulationCredits
            SimulationLow = SimulationCredits
        End If
        ' Puts in coins one at a time until Credits is at least 3, e.g. 1 becomes 3 after two
        ' passes; 3 or more is left as it is.
        Do While Credits < 3
            Credits += 1
        Loop
        PlayMax()
    End Sub

    ''' <summary>
    ''' Callers pass the amount bet and the amount paid for one spin, and should update
    ''' SimulationCredits first, because the high and low marks are read from it here.
    ''' </summary>
    Private Sub SimulationResult(ByVal betPlaced As Integer, ByVal paid As Integer)
        SimulationSpins += 1
        SimulationBet += betPlaced
        SimulationPaid += paid
        If paid > 0 Then SimulationWins += 1
        SimulationHigh = Math.Max(SimulationHigh, SimulationCredits)
        SimulationLow = Math.Min(SimulationLow, SimulationCredits)
        ' After the increment above SimulationSpins is at least 1; e.g. 4 wins in 10 spins gives 4
        ' / 10 × 100 = "40.0%".
        Dim winPercent As String = Format(SimulationWins / SimulationSpins * 100, "0.0") & "%"
        ' Paid over bet as a percentage, e.g. 270 paid on 300 bet gives "90.0%"; integer operands
        ' with / give a Double, so the decimal is kept.
        Dim payBack As String = Format(SimulationPaid / SimulationBet * 100, "0.0") & "%"
        Label1.Text = "Spins: " & SimulationSpins & " / *"
        Label115.Text = "Wins: " & SimulationWins & " (" & winPercent & ")"
        Label116.Text = "Paid/Bet: " & SimulationPaid & " / " & SimulationBet
        Label113.Text = "Pay-Out: " & payBack
        Label2.Text = "Highest Credits: " & SimulationHigh
        Label3.Text = "Lowest Credits: " & SimulationLow
        'the System Status tab shows the last run
        Label125.Text = payBack
        Label118.Text = winPercent
        ' Stamped with the current date in MM/dd/yyyy form each time a result comes in, so the
        ' label shows the day of the last update.
        Label124.Text = "Pay Back%" & vbCrLf & "Simulated " & SimulationSpins & " Spins, on " & Format(Now, "MM/dd/yyyy")
        Label127.Text = "Win%" & vbCrLf & "Simulated " & SimulationSpins & " Spins, on " & Format(Now, "MM/dd/yyyy")
    End Sub

    ''' <summary>
    ''' Only pauses or resumes the timer; the run's totals and SimulationRunning are not reset.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        'pause or go on with the simulation
        Timer4.Enabled = Not Timer4.Enabled
    End Sub

    ''' <summary>
    ''' Ends the application; the admin screens are not closed first and nothing is saved here.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Application.Exit()
    End Sub

End Class
