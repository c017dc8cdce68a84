''' <summary>
''' Plays the game through the form's own key and button handlers and its private fields, all
''' reached by reflection. ForceStops replaces each reel's stop array with a single item so that a
''' spin has a known result, and WaitForTheReels pumps events until Spinning turns False. PayWinner
''' is also called directly to check the pay chart for chosen items and bet levels. Along the way
''' the tests read the credits (Label7), the bet (Label6) and the win (Label9), and the credits,
''' spins and times_hit stored in slots.mdb.
''' </summary>
Public Class PlayTests

    Private Shared Sub Press(ByVal form As MyLucky7.Form1, ByVal ParamArray keys() As Keys)
        For Each key In keys
            Run(form, "Form1_KeyDown", form, New KeyEventArgs(key))
        Next
    End Sub

    ''' <summary>
    ''' A one-element array leaves each reel only one stop to land on.
    ''' </summary>
    Private Shared Sub ForceStops(ByVal form As MyLucky7.Form1, ByVal item1 As Integer, ByVal item2 As Integer, ByVal item3 As Integer)
        SetField(form, "Reel1Array", New Integer() {item1})
        SetField(form, "Reel2Array", New Integer() {item2})
        SetField(form, "Reel3Array", New Integer() {item3})
    End Sub

    Private Shared Sub WaitForTheReels(ByVal form As MyLucky7.Form1)
        ' Gives a spin up to twenty seconds to finish.
        Pump(20000, Function() Not GetField(form, "Spinning"))
    End Sub

    <Fact>
    Public Sub CoinBetAndSpinPayAsThePayChartSays()
        Dim form = TestForm.StartAgreed()
        Try
            SetField(form, "SpinBy", 3)
            ForceStops(form, 1, 1, 1)
            ' Three coins give 3 credits, and B bets one of them: 2 credits and a bet of 1.
            Press(form, Keys.C, Keys.C, Keys.C, Keys.B)
            Assert.Equal("2", form.Label7.Text)
            Assert.Equal("1", form.Label6.Text)
            Press(form, Keys.S)
            Assert.True(GetField(form, "Spinning"))
            ' keys are disabled during reel spins
            Press(form, Keys.C)
            WaitForTheReels(form)
            ' pay line 9 (1, 1, 1) pays 5 for one coin
            Assert.Equal("5", form.Label9.Text)
            ' Credits 2 plus the win of 5 make 7, and the bet is used up.
            Assert.Equal("7", form.Label7.Text)
            Assert.Equal("0", form.Label6.Text)
            Dim path = IO.Path.Combine(TestForm.Folder, "slots.mdb")
            Assert.Equal(7L, Query(path, "SELECT credits FROM settings WHERE id=1"))
            Assert.Equal(1L, Query(path, "SELECT spins FROM settings WHERE id=1"))
            ' The win is counted against pay-chart position 9.
            Assert.Equal(1L, Query(path, "SELECT times_hit FROM pay_chart WHERE position=9"))

            ' Space bets three and spins; Q cashes out
            Press(form, Keys.Space)
            WaitForTheReels(form)
            ' Space takes 3 of the 7 credits; position 9 pays 15 for three coins, so 4 + 15 = 19.
            Assert.Equal("15", form.Label9.Text)
            Assert.Equal("19", form.Label7.Text)
            ' Q clears the credits, both on screen and in storage.
            Press(form, Keys.Q)
            Assert.Equal("0", form.Label7.Text)
            Assert.Equal(0L, Query(path, "SELECT credits FROM settings WHERE id=1"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AnyMatchesEveryItemAndTheBlankOnlyItself()
        Dim form = TestForm.StartAgreed()
        Try
            SetField(form, "Bet", 1)
            ' Each row holds three stops followed by the expected win for a bet of 1.
            For Each stops In {({1, 7, 0, 1}), ({1, 1, 5, 2}), ({9, 2, 0, 2}), ({0, 0, 0, 1}), ({0, 0, 5, 0}), ({7, 1, 1, 0})}
                ' The label is reset so that a case expected to pay 0 can't read the previous
                ' case's win.
                form.Label9.Text = "0"
                Run(form, "PayWinner", stops(0), stops(1), stops(2))
                Assert.Equal(CStr(stops(3)), form.Label9.Text)
            Next
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EachBetLevelPaysItsOwnColumn()
        Dim form = TestForm.StartAgreed()
        Try
            For level = 1 To 3
                SetField(form, "Bet", level)
                Run(form, "PayWinner", 8, 8, 8)
                ' Three 8s pay 50 per bet level (50, 100, 150); the label shows this win alone,
                ' not a running sum.
                Assert.Equal(CStr(50 * level), form.Label9.Text)
            Next
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AStopPlayLineLocksUntilPlayLockReset()
        Dim form = TestForm.StartAgreed()
        Try
            Press(form, Keys.C)
            SetField(form, "Bet", 3)
            SetField(form, "TotalKitty", 100)
            Run(form, "PayWinner", 9, 9, 9)
            ' 300 for three coins plus half the kitty, counted as jackpot credits, not credits
            Assert.Equal("350", form.Label123.Text)
            ' Half of the 100 kitty is paid out and half stays.
            Assert.Equal(50, GetField(form, "TotalKitty"))
            Assert.Equal("1", form.Label7.Text)
            Assert.True(form.Label120.Visible)
            ' The stop-play line shows Label120 and sets PlayLocked, after which a coin is
            ' ignored.
            Assert.True(GetField(form, "PlayLocked"))
            Press(form, Keys.C)
            Assert.Equal("1", form.Label7.Text)

            ' the attendant can still log in and reset
            form.Button6.PerformClick()
            Assert.True(form.Panel6.Visible)
            Run(form, "Button36_Click", form, EventArgs.Empty)
            Run(form, "Button7_Click", form, EventArgs.Empty)
            Assert.Equal("0", form.Label123.Text)
            Assert.False(form.Label120.Visible)
            Assert.False(GetField(form, "PlayLocked"))
            Press(form, Keys.C)
            Assert.Equal("2", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub KeysAndButtonsDoNothingWhileLockedOrSwitchedOff()
        Dim form = TestForm.Start()
        Try
            ' the licence panel locks the functions
            Press(form, Keys.C)
            Assert.Equal("0", form.Label7.Text)
            form.Button33.PerformClick()
            ' KeyboardButtons gates the keys and OnScreenButtons gates the on-screen buttons; each
            ' is checked by setting it False and then True.
            SetField(form, "KeyboardButtons", False)
            Press(form, Keys.C)
            Assert.Equal("0", form.Label7.Text)
            SetField(form, "KeyboardButtons", True)
            Press(form, Keys.C, Keys.C)
            SetField(form, "OnScreenButtons", False)
            Run(form, "Button2_Click", form, EventArgs.Empty)
            Assert.Equal("0", form.Label6.Text)
            SetField(form, "OnScreenButtons", True)
            Run(form, "Button2_Click", form, EventArgs.Empty)
            Assert.Equal("1", form.Label6.Text)
            ' Button5 takes the credits from 1 (left after the bet) to 0.
            Run(form, "Button5_Click", form, EventArgs.Empty)
            Assert.Equal("0", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CreditsSurviveARestartAndALogin()
        Dim form = TestForm.StartAgreed()
        Try
            Press(form, Keys.C, Keys.C, Keys.C, Keys.B)
            ' the admin screens read the settings again; the bet is not counted twice
            form.Button6.PerformClick()
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Run(form, "Button62_Click", form, EventArgs.Empty)
            ' Returning through Button62 leaves credits at 2 and the bet at 1, as they were.
            Assert.Equal("2", form.Label7.Text)
            Assert.Equal("1", form.Label6.Text)
        Finally
            form.Dispose()
        End Try
        form = TestForm.Start(fresh:=False)
        Try
            ' After a restart, the 2 credits and the 1 on the bet come back as 3.
            Assert.Equal("3", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AReelWithNoStopsStartsButDoesNotSpin()
        Dim path = TestForm.FreshDatabase()
        ' Every item count on reel 2 is zero, which leaves that reel with no stops.
        Query(path, "UPDATE settings SET reel2_number_of_0=0, reel2_number_of_1=0, reel2_number_of_2=0, reel2_number_of_3=0, reel2_number_of_4=0, reel2_number_of_5=0, reel2_number_of_6=0, reel2_number_of_7=0, reel2_number_of_8=0, reel2_number_of_9=0 WHERE id=1")
        Dim form = TestForm.Start(fresh:=False)
        Try
            form.Button33.PerformClick()
            ' Space stakes the one credit there is, but with an empty reel no spin starts.
            Press(form, Keys.C, Keys.Space)
            Assert.False(GetField(form, "Spinning"))
            Assert.Equal("1", form.Label6.Text)
            Assert.Equal("0", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
