''' <summary>
''' Checks what the program shows on start: the licence panel in evaluation mode, with functions
''' locked until Button33 agrees. Values stored in slots.mdb must reach the admin controls and build
''' each reel as an array that holds every item as often as its count. Saving right after loading
''' must leave the compared columns of both tables as they were.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheLicenceInEvaluationModeWithPlayLocked()
        Dim form = TestForm.Start()
        Try
            Assert.True(form.Visible)
            Assert.True(form.Panel8.Visible)
            Assert.True(GetField(form, "LockFunctions"))
            Assert.True(GetField(form, "Eval_Mode"))
            ' Eval_Time is taken at start, within a minute of now.
            Assert.True(Math.Abs(DateDiff("s", GetField(form, "Eval_Time"), Now)) < 60)
            ' StartUpPath is the folder that holds the program's assembly.
            Assert.Equal(TestForm.Folder, GetField(form, "StartUpPath"))
            Assert.Equal("0", form.Label7.Text)

            form.Button33.PerformClick()
            Assert.False(form.Panel8.Visible)
            Assert.False(GetField(form, "LockFunctions"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LoadShowsTheStoredSettingsAndBuildsTheReels()
        Dim path = TestForm.FreshDatabase()
        ' Each changed setting is checked below in its control; mode 'E' shows as "Simulation
        ' Express".
        Query(path, "UPDATE settings SET reel1_number_of_0=2, reel2_number_of_9=4, reel3_number_of_5=0, spin_factor=70, mode='E', com_port='COM7', credits=12, heartbeat_interval=9, item4_audio='coin.wav' WHERE id=1")
        Query(path, "UPDATE pay_chart SET item1=-1, item2=0, bet3=77, special_audio='bigwin.wav', stop_play=TRUE WHERE position=8")
        Dim form = TestForm.Start(fresh:=False)
        Try
            Assert.Equal("2", form.ComboBox1.Text)
            Assert.Equal("4", form.ComboBox29.Text)
            Assert.Equal("70", form.TextBox17.Text)
            Assert.Equal("Simulation Express", form.ComboBox136.Text)
            Assert.Equal("COM7", form.ComboBox144.Text)
            Assert.Equal("9", form.ComboBox145.Text)
            Assert.Equal("coin.wav", form.ComboBox166.Text)
            Assert.Equal(12, GetField(form, "MyTotalCredits"))
            Assert.True(GetField(form, "SimulationExpressMode"))
            ' position 8: items in ComboBox86, 85, 84; bet3 in ComboBox81; audio ComboBox150; stop CheckBox7
            Assert.Equal("any", form.ComboBox86.Text)
            Assert.Equal("-", form.ComboBox85.Text)
            Assert.Equal("77", form.ComboBox81.Text)
            Assert.Equal("bigwin.wav", form.ComboBox150.Text)
            Assert.True(form.CheckBox7.Checked)

            ' the reels hold each item as often as its count: 17, 21 and 19 stops
            Dim reel1 As Integer() = GetField(form, "Reel1Array")
            Dim reel2 As Integer() = GetField(form, "Reel2Array")
            Dim reel3 As Integer() = GetField(form, "Reel3Array")
            Assert.Equal(17, reel1.Length)
            ' reel1_number_of_0=2 puts item 0 on reel 1 twice, and reel3_number_of_5=0 leaves no 5
            ' on reel 3.
            Assert.Equal(2, Array.FindAll(reel1, Function(item) item = 0).Length)
            Assert.Equal(4, Array.FindAll(reel2, Function(item) item = 9).Length)
            Assert.Equal(19, reel3.Length)
            Assert.DoesNotContain(5, reel3)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SaveRightAfterLoadWritesBackWhatWasRead()
        Dim path = TestForm.FreshDatabase()
        Query(path, "UPDATE settings SET com_port='COM3', mode='S', use_nag=TRUE WHERE id=1")
        ' The snapshot is taken before the form loads and compared with the one taken after
        ' saving.
        Dim before = Dump(path)
        Dim form = TestForm.Start(fresh:=False)
        Try
            ' Button32 saves and shows a message box, which RunClosingMessages closes.
            RunClosingMessages(form, "Button32_Click")
            Assert.Equal(before, Dump(path))
        Finally
            form.Dispose()
        End Try
    End Sub

    Private Shared Function Dump(ByVal path As String) As String
        ' Concatenates the compared settings columns across all rows, then each pay_chart row
        ' prefixed by its position and separated by spaces; quote() wraps the password in quotes.
        Return Query(path, "SELECT group_concat(quote(admin_password) || reel1_number_of_0 || reel1_number_of_7 || reel2_number_of_3 || reel3_number_of_9 || '|' || total_hopper || event_logging || threshold_low || threshold_high || spin_factor || immediate_pay || use_nag || mode || enable_keyboard || enable_buttons || monitor_hopper || use_com_port || com_log || com_port || heartbeat_char || heartbeat_interval || coin_inserted_char || coin_ejected_char || hopper_error_char || item1_audio || item9_audio) FROM settings") & _
            Query(path, "SELECT group_concat(position || ':' || item1 || item2 || item3 || bet1 || bet2 || bet3 || percent_of_kitty || special_audio || stop_play, ' ') FROM pay_chart")
    End Function
End Class
