Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "clicks"

    ''' <summary>
    ''' Writes every setting on this screen to slots.mdb, copies most of them into the running
    ''' globals, then leaves the settings screen. All writes go to the settings row with id=1 and to
    ''' the pay_chart rows with position 1 to 16. Each UPDATE runs on its own, so statements that
    ''' ran before one that throws stay written, and the later ones do not run.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        'save program settings
        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        ' The Jet 4.0 OLE DB provider exists only as a 32-bit component, so the process must run
        ' as 32-bit for Open to succeed. The database file is expected in StartUpPath.
        objconnection.Open()
        ' A statement that throws still closes the connection below.
        Try
        ' One command object serves every statement below; only CommandText and the parameter list
        ' change between them.
        Dim objcommand As New OleDbCommand
        ' Binding the command to the connection opened above has to happen before the first
        ' ExecuteNonQuery. From here on every UPDATE in this handler runs on that one connection,
        ' and the Finally block closes it whether all writes succeed or one throws part way
        ' through.
        objcommand.Connection = objconnection

        'save pay chart
        objcommand.CommandText = "UPDATE settings SET reel1_number_of_0=" & CInt(ComboBox1.Text) & ", reel1_number_of_1=" & CInt(ComboBox6.Text) & ", reel1_number_of_2=" & CInt(ComboBox9.Text) & ", reel1_number_of_3=" & CInt(ComboBox12.Text) & ", reel1_number_of_4=" & CInt(ComboBox15.Text) & ", reel1_number_of_5=" & CInt(ComboBox18.Text) & ", reel1_number_of_6=" & CInt(ComboBox21.Text) & ", reel1_number_of_7=" & CInt(ComboBox24.Text) & ", reel1_number_of_8=" & CInt(ComboBox27.Text) & ", reel1_number_of_9=" & CInt(ComboBox30.Text) & " WHERE id=1"
        ' If no settings row has id=1, each UPDATE affects zero rows and raises no error; the
        ' returned row count is not read.
        objcommand.ExecuteNonQuery()
        ' Reel 2 reads ComboBox2 for item 0 and then every third box up to ComboBox29. The reel
        ' count boxes interleave: for item n from 1 to 9, reel 1 uses ComboBox(3n+3), reel 2
        ' ComboBox(3n+2) and reel 3 ComboBox(3n+1). Item 0 uses ComboBox1, 2 and 3. For example,
        ' item 4 is ComboBox15, ComboBox14 and ComboBox13 on reels 1, 2 and 3.
        objcommand.CommandText = "UPDATE settings SET reel2_number_of_0=" & CInt(ComboBox2.Text) & ", reel2_number_of_1=" & CInt(ComboBox5.Text) & ", reel2_number_of_2=" & CInt(ComboBox8.Text) & ", reel2_number_of_3=" & CInt(ComboBox11.Text) & ", reel2_number_of_4=" & CInt(ComboBox14.Text) & ", reel2_number_of_5=" & CInt(ComboBox17.Text) & ", reel2_number_of_6=" & CInt(ComboBox20.Text) & ", reel2_number_of_7=" & CInt(ComboBox23.Text) & ", reel2_number_of_8=" & CInt(ComboBox26.Text) & ", reel2_number_of_9=" & CInt(ComboBox29.Text) & " WHERE id=1"
        objcommand.ExecuteNonQuery()
        ' None of the thirty reel count boxes passes through IsNumeric, so empty or non-numeric
        ' text makes CInt throw InvalidCastException while a statement is being built. Reel rows
        ' already executed stay written, and no later setting is saved or copied to its global.
        objcommand.CommandText = "UPDATE settings SET reel3_number_of_0=" & CInt(ComboBox3.Text) & ", reel3_number_of_1=" & CInt(ComboBox4.Text) & ", reel3_number_of_2=" & CInt(ComboBox7.Text) & ", reel3_number_of_3=" & CInt(ComboBox10.Text) & ", reel3_number_of_4=" & CInt(ComboBox13.Text) & ", reel3_number_of_5=" & CInt(ComboBox16.Text) & ", reel3_number_of_6=" & CInt(ComboBox19.Text) & ", reel3_number_of_7=" & CInt(ComboBox22.Text) & ", reel3_number_of_8=" & CInt(ComboBox25.Text) & ", reel3_number_of_9=" & CInt(ComboBox28.Text) & " WHERE id=1"
        ' LoadSettings fills these same thirty boxes from the same columns through ReelCountBoxes.
        ' BuildReels runs only after the Finally block, so changed counts reach the reels only
        ' once the whole save has finished.
        objcommand.ExecuteNonQuery()


        'save total of metal in hopper
        If IsNumeric(TextBox16.Text) = True Then
            ' Non-numeric text leaves the stored total unchanged. IsNumeric also passes decimals
            ' and values beyond the Integer range. CInt rounds halves to even, so "2.5" becomes 2
            ' and "3.5" becomes 4, and it throws OverflowException for "3000000000".
            objcommand.CommandText = "UPDATE settings SET total_hopper=" & CInt(TextBox16.Text) & " WHERE id=1"
            ' Only the column changes here, since no global holds the hopper total. ChangeHopper
            ' takes its starting value from TextBox16 with Val and writes each new total back to
            ' both the box and this column.
            objcommand.ExecuteNonQuery()
        End If

        'save logging setting
        If CheckBox2.Checked = True Then
            ' The global and the stored flag are set together in each branch, so the running
            ' machine matches the database without a reload.
            LogResults = True
            ' In each of these paired blocks the global is assigned before its UPDATE runs. If
            ' that write throws, the running value has already changed while the column keeps its
            ' old one.
            objcommand.CommandText = "UPDATE settings SET event_logging=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            LogResults = False
            objcommand.CommandText = "UPDATE settings SET event_logging=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        ' ChangeHopper compares each new hopper total with threshold_low and threshold_high, so a
        ' value accepted here takes effect at the next coin change without a reload.
        If IsNumeric(TextBox23.Text) = True Then
            ' Non-numeric text skips both the global and the column, so the previous threshold
            ' stays in force. The same holds for threshold_high and spin_factor below.
            threshold_low = CInt(TextBox23.Text)
            ' CInt is applied a second time to the same box text for the SQL, so the global and
            ' the column get the same rounded number. For example, "99.5" becomes 100 in both.
            objcommand.CommandText = "UPDATE settings SET threshold_low=" & CInt(TextBox23.Text) & " WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        If IsNumeric(TextBox24.Text) = True Then
            ' ChangeHopper logs only when a change lifts the total from at or below this value to
            ' above it. Nothing here compares threshold_high with threshold_low, so any pair of
            ' numbers is accepted.
            threshold_high = CInt(TextBox24.Text)
            objcommand.CommandText = "UPDATE settings SET threshold_high=" & CInt(TextBox24.Text) & " WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If


        If IsNumeric(TextBox17.Text) = True Then
            ' LoadSettings reads spin_factor back through Val, which gives 0 for an empty column.
            ' Here, by contrast, non-numeric input leaves the earlier SpinBy in place.
            SpinBy = CInt(TextBox17.Text)
            objcommand.CommandText = "UPDATE settings SET spin_factor=" & CInt(TextBox17.Text) & " WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save immediate pay setting
        If CheckBox22.Checked = True Then
            ' PayWinner reads ImmediatePay at each win. With it True and simulation off, a win
            ' that does not stop play goes to PayOut instead of being added to Credits.
            ImmediatePay = True
            objcommand.CommandText = "UPDATE settings SET immediate_pay=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            ImmediatePay = False
            objcommand.CommandText = "UPDATE settings SET immediate_pay=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save USE CREDIT NAG
        If CheckBox20.Checked = True Then
            ' LoadSettings sets CheckBox20 from use_nag and then copies the box into Use_Nag, so
            ' after a load the checkbox and the flag agree, just as this block keeps them agreeing
            ' on save.
            Use_Nag = True
            objcommand.CommandText = "UPDATE settings SET use_nag=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            Use_Nag = False
            objcommand.CommandText = "UPDATE settings SET use_nag=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save MODE
        Select Case ComboBox136.Text
            ' These labels are the same strings LoadSettings passes to ShowValue for the codes 'S'
            ' and 'E' and for any other code. A load followed by an unchanged save therefore
            ' stores the same mode letter.
            Case "Simulation"
                SimulationMode = True
                SimulationExpressMode = False
                Label29.Text = "Simulation"
                ' PayWinner, SaveCredits and the play view below all test SimulationMode. In
                ' either simulation mode, wins skip times_hit, kitty_log and payout and are added
                ' to Credits, and SaveCredits stores nothing.
                objcommand.CommandText = "UPDATE settings SET mode='S' WHERE id=1"
                objcommand.ExecuteNonQuery()
            ' Express keeps SimulationMode True as well; 'E' is the only stored mode that sets
            ' both flags.
            Case "Simulation Express"
                ' LoadSettings gives Label29 this same text when the stored code is 'E', so the
                ' label reads the same after a save as after the next start.
                Label29.Text = "Simulation/Exp"
                SimulationMode = True
                SimulationExpressMode = True
                objcommand.CommandText = "UPDATE settings SET mode='E' WHERE id=1"
                objcommand.ExecuteNonQuery()
            ' Any text other than the two labels above, including empty, lands here and stores
            ' 'N'.
            Case Else
                ' Clearing both flags here matches LoadSettings. It selects "Normal" for any
                ' stored letter other than S or E and derives both flags as False from that box
                ' text.
                Label29.Text = "Normal"
                SimulationMode = False
                SimulationExpressMode = False
                objcommand.CommandText = "UPDATE settings SET mode='N' WHERE id=1"
                objcommand.ExecuteNonQuery()
        End Select

        'save KEYBOARD BUTTON USE
        If CheckBox23.Checked = True Then
            KeyboardButtons = True
            objcommand.CommandText = "UPDATE settings SET enable_keyboard=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            KeyboardButtons = False
            objcommand.CommandText = "UPDATE settings SET enable_keyboard=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save ONSCREEN BUTTON USE
        If CheckBox24.Checked = True Then
            OnScreenButtons = True
            objcommand.CommandText = "UPDATE settings SET enable_buttons=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            OnScreenButtons = False
            objcommand.CommandText = "UPDATE settings SET enable_buttons=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save HOPPER BUTTON USE
        If CheckBox1.Checked = True Then 'hopper heartbeat monitoring
            ' ShowStatus reports CheckHeartBeat on Label20 as "Monitoring On" or "Monitoring Off",
            ' so the status tab reflects this choice as soon as the save completes.
            CheckHeartBeat = True
            objcommand.CommandText = "UPDATE settings SET monitor_hopper=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            CheckHeartBeat = False
            objcommand.CommandText = "UPDATE settings SET monitor_hopper=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save com port USE
        If CheckBox21.Checked = True Then
            ' ComPortEnabled and WhichComPort are both set before OpenComPort runs after the
            ' Finally block, so the port is reopened with the values chosen on this screen in the
            ' same click.
            ComPortEnabled = True
            objcommand.CommandText = "UPDATE settings SET use_com_port=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            ComPortEnabled = False
            objcommand.CommandText = "UPDATE settings SET use_com_port=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If

        'save com port logging use
        If CheckBox19.Checked = True Then
            ComLog = True
            objcommand.CommandText = "UPDATE settings SET com_log=TRUE WHERE id=1"
            objcommand.ExecuteNonQuery()
        Else
            ComLog = False
            objcommand.CommandText = "UPDATE settings SET com_log=FALSE WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If


        'save com port
        WhichComPort = ComboBox144.Text
        ' Text settings such as the port name, the signal characters and the audio names go in
        ' through ? parameters rather than into the SQL text, so quotes inside them need no
        ' escaping. Only numbers and True/False literals are concatenated.
        objcommand.CommandText = "UPDATE settings SET com_port=? WHERE id=1"
        ' OLE DB binds parameters by the position of each ? in the text, not by name, so
        ' "@com_port" is only a label. Any added ? needs its value added in the same order.
        objcommand.Parameters.AddWithValue("@com_port", ComboBox144.Text)
        objcommand.ExecuteNonQuery()
        ' The command is reused, so the parameter list is cleared here; otherwise the next
        ' statement would carry this value as an extra parameter.
        objcommand.Parameters.Clear()

        'save heartbeat char
        Heartbeat_Char = TextBox20.Text
        ' Stored exactly as typed, with no length check; empty text is written as an empty string.
        objcommand.CommandText = "UPDATE settings SET heartbeat_char=? WHERE id=1"
        ' The heartbeat, coin inserted, coin ejected and hopper error characters all follow one
        ' pattern. The global takes the box text, the column stores it, and LoadSettings reads
        ' each column back into the same box and the same global.
        objcommand.Parameters.AddWithValue("@heartbeat_char", TextBox20.Text)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'save heartbeat interval
        If IsNumeric(ComboBox145.Text) = True Then
            ' HeartBeatInterval changes only for numeric text. On reload, ShowValue selects the
            ' stored interval in ComboBox145 and first adds it to the list if the list lacks it,
            ' so an interval typed by hand still shows.
            HeartBeatInterval = CInt(ComboBox145.Text)
            objcommand.CommandText = "UPDATE settings SET heartbeat_interval=" & CInt(ComboBox145.Text) & " WHERE id=1"
            objcommand.ExecuteNonQuery()
        End If


        'save coin accepted char
        CoinAccepted_Char = TextBox21.Text
        ' The column is coin_inserted_char while the global is CoinAccepted_Char. LoadSettings
        ' uses the same pairing, so the two stay linked despite the different names.
        objcommand.CommandText = "UPDATE settings SET coin_inserted_char=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@coin_inserted_char", TextBox21.Text)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'save coin ejected char
        CoinEjected_Char = TextBox22.Text
        objcommand.CommandText = "UPDATE settings SET coin_ejected_char=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@coin_ejected_char", TextBox22.Text)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'save hopper error char
        HopperError_Char = TextBox1.Text
        objcommand.CommandText = "UPDATE settings SET hopper_error_char=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@hopper_error_char", TextBox1.Text)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'save custom audio file items 1-9
        Item1Audio = ComboBox162.Text
        ' Each item's global is set and a timestamped line is added to ListBox1 on every save,
        ' changed or not. All nine are logged before any of their database writes run, so a write
        ' that throws still leaves the log lines and the new globals in place.
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item1 Custom Audio: " & Item1Audio)

        ' The item audio boxes are ComboBox162 followed by ComboBox164 to ComboBox171.
        ' ItemAudioBoxes lists the same nine in the same order, and LoadSettings relies on that
        ' order to refill them from item1_audio to item9_audio.
        Item2Audio = ComboBox164.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item2 Custom Audio: " & Item2Audio)

        Item3Audio = ComboBox165.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item3 Custom Audio: " & Item3Audio)

        Item4Audio = ComboBox166.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item4 Custom Audio: " & Item4Audio)

        Item5Audio = ComboBox167.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item5 Custom Audio: " & Item5Audio)

        Item6Audio = ComboBox168.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item6 Custom Audio: " & Item6Audio)

        Item7Audio = ComboBox169.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item7 Custom Audio: " & Item7Audio)

        Item8Audio = ComboBox170.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item8 Custom Audio: " & Item8Audio)

        Item9Audio = ComboBox171.Text
        ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Updated Item9 Custom Audio: " & Item9Audio)

        ' Each write takes the global just assigned rather than rereading its box, so the stored
        ' name, the running global and the ListBox1 line all carry the same text.
        objcommand.CommandText = "UPDATE settings SET item1_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item1_audio", Item1Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item2_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item2_audio", Item2Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item3_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item3_audio", Item3Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item4_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item4_audio", Item4Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item5_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item5_audio", Item5Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item6_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item6_audio", Item6Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item7_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item7_audio", Item7Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item8_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item8_audio", Item8Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()
        objcommand.CommandText = "UPDATE settings SET item9_audio=? WHERE id=1"
        objcommand.Parameters.AddWithValue("@item9_audio", Item9Audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'save lucky 7 paychart
        Dim temp_item1, temp_item2, temp_item3, temp_bet1, temp_bet2, temp_bet3, temp_percent_kitty As Integer
        ' One set of temporaries serves all sixteen positions. Each position below reassigns all
        ' nine before its UPDATE, so no value carries over from the position before.
        Dim temp_audio As String
        Dim temp_stop As Boolean
        'position 1
        If IsNumeric(ComboBox31.Text) = True Then
            ' Items are stored as follows: a number as itself, the word "any" as -1, and anything
            ' else, such as "-" or empty text, as 0. ItemText turns these back into "any", "-" or
            ' digits when LoadSettings fills the boxes, so a typed "0" also reloads as "-".
            temp_item1 = CInt(ComboBox31.Text)
        Else
            If ComboBox31.Text = "any" Then
                ' ItemMatches treats a stored -1 as matching every reel item, so "any" in one of
                ' the three boxes lets that reel show anything for the line to win.
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox32.Text) = True Then
            temp_item2 = CInt(ComboBox32.Text)
        Else
            If ComboBox32.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox33.Text) = True Then
            temp_item3 = CInt(ComboBox33.Text)
        Else
            If ComboBox33.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        ' Bets and the kitty percentage have no "any" form: anything non-numeric, including empty,
        ' stores 0.
        If IsNumeric(ComboBox34.Text) = True Then
            ' PayWinner pays the column named by the current Bet, so with Bet at 2 a matching line
            ' pays its bet2 value. A 0 here means that bet level pays nothing from this column.
            temp_bet1 = CInt(ComboBox34.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox35.Text) = True Then
            temp_bet2 = CInt(ComboBox35.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox36.Text) = True Then
            temp_bet3 = CInt(ComboBox36.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox37.Text) = True Then
            ' PayWinner takes this percentage of TotalKitty with integer division. For example, 15
            ' with a kitty of 230 adds 230*15\100 = 34 to the win and leaves 196 in the kitty.
            temp_percent_kitty = CInt(ComboBox37.Text)
        Else
            temp_percent_kitty = 0
        End If


        ' Positions 1 to 4 take audio from ComboBox146 to ComboBox149 in order, but their stop
        ' checkboxes are CheckBox3, CheckBox4, CheckBox6 and CheckBox5.
        temp_audio = ComboBox146.Text

        If CheckBox3.Checked = True Then
            ' Outside simulation, a line stored with stop_play True makes PayWinner set PlayLocked
            ' and add the win to JackpotCredits instead of paying it or adding it to Credits.
            temp_stop = True
        Else
            temp_stop = False
        End If


        ' Only special_audio goes through a parameter, so this text holds exactly one ? and gets
        ' exactly one value. The other values are concatenated: Integers as digits, so -1 appears
        ' as -1, and temp_stop as True or False, which Jet reads as Boolean literals.
        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=1"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        ' The row is found by its position value alone. If no row has that position, nothing is
        ' updated, and saving goes on with the next position.
        objcommand.ExecuteNonQuery()
        ' Clearing here is what lets the next position add its own single special_audio value for
        ' its single ? in the text.
        objcommand.Parameters.Clear()

        'position 2
        If IsNumeric(ComboBox44.Text) = True Then
            ' From position 2 on, the seven value boxes run downward: items from the highest
            ' number, then bet1 to bet3, then the kitty percentage. Position n from 2 to 15 starts
            ' at ComboBox(30+7n), so position 2 uses ComboBox44 down to ComboBox38 and position 3
            ' starts at ComboBox51.
            temp_item1 = CInt(ComboBox44.Text)
        Else
            If ComboBox44.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox43.Text) = True Then
            temp_item2 = CInt(ComboBox43.Text)
        Else
            If ComboBox43.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox42.Text) = True Then
            temp_item3 = CInt(ComboBox42.Text)
        Else
            If ComboBox42.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox41.Text) = True Then
            temp_bet1 = CInt(ComboBox41.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox40.Text) = True Then
            temp_bet2 = CInt(ComboBox40.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox39.Text) = True Then
            temp_bet3 = CInt(ComboBox39.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox38.Text) = True Then
            temp_percent_kitty = CInt(ComboBox38.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox147.Text

        If CheckBox4.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=2"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        ' PayLineBoxes(2) returns these nine controls in this same order, so LoadSettings refills
        ' exactly the boxes this block reads.
        objcommand.Parameters.Clear()


        'position 3
        If IsNumeric(ComboBox51.Text) = True Then
            temp_item1 = CInt(ComboBox51.Text)
        Else
            If ComboBox51.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox50.Text) = True Then
            temp_item2 = CInt(ComboBox50.Text)
        Else
            If ComboBox50.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox49.Text) = True Then
            temp_item3 = CInt(ComboBox49.Text)
        Else
            If ComboBox49.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox48.Text) = True Then
            temp_bet1 = CInt(ComboBox48.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox47.Text) = True Then
            temp_bet2 = CInt(ComboBox47.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox46.Text) = True Then
            temp_bet3 = CInt(ComboBox46.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox45.Text) = True Then
            temp_percent_kitty = CInt(ComboBox45.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox148.Text

        If CheckBox6.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=3"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 4
        If IsNumeric(ComboBox58.Text) = True Then
            temp_item1 = CInt(ComboBox58.Text)
        Else
            If ComboBox58.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox57.Text) = True Then
            temp_item2 = CInt(ComboBox57.Text)
        Else
            If ComboBox57.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox56.Text) = True Then
            temp_item3 = CInt(ComboBox56.Text)
        Else
            If ComboBox56.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox55.Text) = True Then
            temp_bet1 = CInt(ComboBox55.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox54.Text) = True Then
            temp_bet2 = CInt(ComboBox54.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox53.Text) = True Then
            temp_bet3 = CInt(ComboBox53.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox52.Text) = True Then
            temp_percent_kitty = CInt(ComboBox52.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox149.Text

        If CheckBox5.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=4"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 5
        If IsNumeric(ComboBox65.Text) = True Then
            temp_item1 = CInt(ComboBox65.Text)
        Else
            If ComboBox65.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox64.Text) = True Then
            temp_item2 = CInt(ComboBox64.Text)
        Else
            If ComboBox64.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox63.Text) = True Then
            temp_item3 = CInt(ComboBox63.Text)
        Else
            If ComboBox63.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox62.Text) = True Then
            temp_bet1 = CInt(ComboBox62.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox61.Text) = True Then
            temp_bet2 = CInt(ComboBox61.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox60.Text) = True Then
            temp_bet3 = CInt(ComboBox60.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox59.Text) = True Then
            temp_percent_kitty = CInt(ComboBox59.Text)
        Else
            temp_percent_kitty = 0
        End If

        ' Audio boxes and stop checkboxes run downward within each group of four positions:
        ' positions 5 to 8 use ComboBox153 to ComboBox150 and CheckBox10 to CheckBox7.
        temp_audio = ComboBox153.Text

        If CheckBox10.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=5"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 6
        If IsNumeric(ComboBox72.Text) = True Then
            temp_item1 = CInt(ComboBox72.Text)
        Else
            If ComboBox72.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox71.Text) = True Then
            temp_item2 = CInt(ComboBox71.Text)
        Else
            If ComboBox71.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox70.Text) = True Then
            temp_item3 = CInt(ComboBox70.Text)
        Else
            If ComboBox70.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox69.Text) = True Then
            temp_bet1 = CInt(ComboBox69.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox68.Text) = True Then
            temp_bet2 = CInt(ComboBox68.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox67.Text) = True Then
            temp_bet3 = CInt(ComboBox67.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox66.Text) = True Then
            temp_percent_kitty = CInt(ComboBox66.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox152.Text

        If CheckBox9.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=6"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 7
        If IsNumeric(ComboBox79.Text) = True Then
            temp_item1 = CInt(ComboBox79.Text)
        Else
            If ComboBox79.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox78.Text) = True Then
            temp_item2 = CInt(ComboBox78.Text)
        Else
            If ComboBox78.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox77.Text) = True Then
            temp_item3 = CInt(ComboBox77.Text)
        Else
            If ComboBox77.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox76.Text) = True Then
            temp_bet1 = CInt(ComboBox76.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox75.Text) = True Then
            temp_bet2 = CInt(ComboBox75.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox74.Text) = True Then
            temp_bet3 = CInt(ComboBox74.Text)
        Else
            temp_bet3 = 0
        End If

        If IsNumeric(ComboBox73.Text) = True Then
            temp_percent_kitty = CInt(ComboBox73.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox151.Text

        If CheckBox8.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=7"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 8
        If IsNumeric(ComboBox86.Text) = True Then
            temp_item1 = CInt(ComboBox86.Text)
        Else
            If ComboBox86.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox85.Text) = True Then
            temp_item2 = CInt(ComboBox85.Text)
        Else
            If ComboBox85.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox84.Text) = True Then
            temp_item3 = CInt(ComboBox84.Text)
        Else
            If ComboBox84.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox83.Text) = True Then
            temp_bet1 = CInt(ComboBox83.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox82.Text) = True Then
            temp_bet2 = CInt(ComboBox82.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox81.Text) = True Then
            temp_bet3 = CInt(ComboBox81.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox80.Text) = True Then
            temp_percent_kitty = CInt(ComboBox80.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox150.Text

        If CheckBox7.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=8"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 9
        If IsNumeric(ComboBox93.Text) = True Then
            temp_item1 = CInt(ComboBox93.Text)
        Else
            If ComboBox93.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox92.Text) = True Then
            temp_item2 = CInt(ComboBox92.Text)
        Else
            If ComboBox92.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox91.Text) = True Then
            temp_item3 = CInt(ComboBox91.Text)
        Else
            If ComboBox91.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox90.Text) = True Then
            temp_bet1 = CInt(ComboBox90.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox89.Text) = True Then
            temp_bet2 = CInt(ComboBox89.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox88.Text) = True Then
            temp_bet3 = CInt(ComboBox88.Text)
        Else
            temp_bet3 = 0
        End If

        If IsNumeric(ComboBox87.Text) = True Then
            temp_percent_kitty = CInt(ComboBox87.Text)
        Else
            temp_percent_kitty = 0
        End If

        ' For positions 9 to 12 the same downward run continues with ComboBox157 to ComboBox154
        ' for audio and CheckBox14 to CheckBox11 for stop play.
        temp_audio = ComboBox157.Text

        If CheckBox14.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=9"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 10
        If IsNumeric(ComboBox100.Text) = True Then
            temp_item1 = CInt(ComboBox100.Text)
        Else
            If ComboBox100.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox99.Text) = True Then
            temp_item2 = CInt(ComboBox99.Text)
        Else
            If ComboBox99.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox98.Text) = True Then
            temp_item3 = CInt(ComboBox98.Text)
        Else
            If ComboBox98.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox97.Text) = True Then
            temp_bet1 = CInt(ComboBox97.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox96.Text) = True Then
            temp_bet2 = CInt(ComboBox96.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox95.Text) = True Then
            temp_bet3 = CInt(ComboBox95.Text)
        Else
            temp_bet3 = 0
        End If

        ' A percentage of 0 adds nothing from the kitty. With a kitty of 500, 500*0\100 = 0, so
        ' the line pays only its bet column and TotalKitty is unchanged.
        If IsNumeric(ComboBox94.Text) = True Then
            temp_percent_kitty = CInt(ComboBox94.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox156.Text

        If CheckBox13.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=10"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 11
        If IsNumeric(ComboBox107.Text) = True Then
            temp_item1 = CInt(ComboBox107.Text)
        Else
            If ComboBox107.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox106.Text) = True Then
            temp_item2 = CInt(ComboBox106.Text)
        Else
            If ComboBox106.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox105.Text) = True Then
            temp_item3 = CInt(ComboBox105.Text)
        Else
            If ComboBox105.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox104.Text) = True Then
            temp_bet1 = CInt(ComboBox104.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox103.Text) = True Then
            temp_bet2 = CInt(ComboBox103.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox102.Text) = True Then
            temp_bet3 = CInt(ComboBox102.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox101.Text) = True Then
            temp_percent_kitty = CInt(ComboBox101.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox155.Text

        If CheckBox12.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=11"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()


        'position 12
        If IsNumeric(ComboBox114.Text) = True Then
            temp_item1 = CInt(ComboBox114.Text)
        Else
            If ComboBox114.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox113.Text) = True Then
            temp_item2 = CInt(ComboBox113.Text)
        Else
            If ComboBox113.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox112.Text) = True Then
            temp_item3 = CInt(ComboBox112.Text)
        Else
            If ComboBox112.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox111.Text) = True Then
            temp_bet1 = CInt(ComboBox111.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox110.Text) = True Then
            temp_bet2 = CInt(ComboBox110.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox109.Text) = True Then
            temp_bet3 = CInt(ComboBox109.Text)
        Else
            temp_bet3 = 0
        End If

        If IsNumeric(ComboBox108.Text) = True Then
            ' A percentage of 100 hands over the whole kitty. For example, 230*100\100 = 230 is
            ' added to the win and TotalKitty drops to 0.
            temp_percent_kitty = CInt(ComboBox108.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox154.Text

        If CheckBox11.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=12"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 13
        If IsNumeric(ComboBox121.Text) = True Then
            temp_item1 = CInt(ComboBox121.Text)
        Else
            If ComboBox121.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox120.Text) = True Then
            temp_item2 = CInt(ComboBox120.Text)
        Else
            If ComboBox120.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox119.Text) = True Then
            temp_item3 = CInt(ComboBox119.Text)
        Else
            If ComboBox119.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox118.Text) = True Then
            temp_bet1 = CInt(ComboBox118.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox117.Text) = True Then
            temp_bet2 = CInt(ComboBox117.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox116.Text) = True Then
            temp_bet3 = CInt(ComboBox116.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox115.Text) = True Then
            temp_percent_kitty = CInt(ComboBox115.Text)
        Else
            temp_percent_kitty = 0
        End If

        ' For positions 13 to 16 the audio boxes are ComboBox161 to ComboBox158 and the stop
        ' checkboxes CheckBox18 to CheckBox15, still running downward.
        temp_audio = ComboBox161.Text

        If CheckBox18.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=13"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 14
        If IsNumeric(ComboBox128.Text) = True Then
            temp_item1 = CInt(ComboBox128.Text)
        Else
            If ComboBox128.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox127.Text) = True Then
            temp_item2 = CInt(ComboBox127.Text)
        Else
            If ComboBox127.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox126.Text) = True Then
            temp_item3 = CInt(ComboBox126.Text)
        Else
            If ComboBox126.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox125.Text) = True Then
            temp_bet1 = CInt(ComboBox125.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox124.Text) = True Then
            temp_bet2 = CInt(ComboBox124.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox123.Text) = True Then
            temp_bet3 = CInt(ComboBox123.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox122.Text) = True Then
            temp_percent_kitty = CInt(ComboBox122.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox160.Text

        If CheckBox17.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=14"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 15
        If IsNumeric(ComboBox135.Text) = True Then
            temp_item1 = CInt(ComboBox135.Text)
        Else
            If ComboBox135.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox134.Text) = True Then
            temp_item2 = CInt(ComboBox134.Text)
        Else
            If ComboBox134.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox133.Text) = True Then
            temp_item3 = CInt(ComboBox133.Text)
        Else
            If ComboBox133.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox132.Text) = True Then
            temp_bet1 = CInt(ComboBox132.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox131.Text) = True Then
            temp_bet2 = CInt(ComboBox131.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox130.Text) = True Then
            temp_bet3 = CInt(ComboBox130.Text)
        Else
            temp_bet3 = 0
        End If


        If IsNumeric(ComboBox129.Text) = True Then
            temp_percent_kitty = CInt(ComboBox129.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox159.Text

        If CheckBox16.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=15"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        'position 16
        If IsNumeric(ComboBox143.Text) = True Then
            temp_item1 = CInt(ComboBox143.Text)
        Else
            If ComboBox143.Text = "any" Then
                temp_item1 = -1
            Else
                temp_item1 = 0
            End If
        End If

        If IsNumeric(ComboBox142.Text) = True Then
            temp_item2 = CInt(ComboBox142.Text)
        Else
            If ComboBox142.Text = "any" Then
                temp_item2 = -1
            Else
                temp_item2 = 0
            End If
        End If

        If IsNumeric(ComboBox141.Text) = True Then
            temp_item3 = CInt(ComboBox141.Text)
        Else
            If ComboBox141.Text = "any" Then
                temp_item3 = -1
            Else
                temp_item3 = 0
            End If
        End If

        If IsNumeric(ComboBox140.Text) = True Then
            temp_bet1 = CInt(ComboBox140.Text)
        Else
            temp_bet1 = 0
        End If

        If IsNumeric(ComboBox139.Text) = True Then
            temp_bet2 = CInt(ComboBox139.Text)
        Else
            temp_bet2 = 0
        End If


        If IsNumeric(ComboBox138.Text) = True Then
            temp_bet3 = CInt(ComboBox138.Text)
        Else
            temp_bet3 = 0
        End If

        If IsNumeric(ComboBox137.Text) = True Then
            temp_percent_kitty = CInt(ComboBox137.Text)
        Else
            temp_percent_kitty = 0
        End If

        temp_audio = ComboBox158.Text

        If CheckBox15.Checked = True Then
            temp_stop = True
        Else
            temp_stop = False
        End If

        ' Position 16 is the last row written. Its value boxes are ComboBox143 down to
        ' ComboBox137, because ComboBox136 holds the mode, and PayLineBoxes gives the same list
        ' for position 16.
        objcommand.CommandText = "UPDATE pay_chart SET item1=" & temp_item1 & ", item2=" & temp_item2 & ", item3=" & temp_item3 & ", bet1=" & temp_bet1 & ", bet2=" & temp_bet2 & ", bet3=" & temp_bet3 & ", percent_of_kitty=" & temp_percent_kitty & ", special_audio=?, stop_play=" & temp_stop & " WHERE position=16"
        objcommand.Parameters.AddWithValue("@special_audio", temp_audio)
        objcommand.ExecuteNonQuery()
        objcommand.Parameters.Clear()

        ' All database work ends here; the steps below only switch the screen back to play.
        Finally
            ' Close runs after success or failure alike. When a statement has thrown, the
            ' exception keeps propagating after this, so BuildReels, OpenComPort and the screen
            ' switch below do not run.
            objconnection.Close()
        End Try
        'the reels follow the saved counts
        BuildReels()
        'the hopper board on the saved com port
        OpenComPort()

        ' This point is reached only when every statement succeeded. After a failure the settings
        ' screen stays visible and LockFunctions keeps its previous value.
        TabControl1.Visible = False
        TabControl1.Enabled = False
        ' This reads SimulationMode as just set from the mode box above, so the play view follows
        ' the newly saved mode; the mode block must stay ahead of this point.
        If SimulationMode = True Then
            Panel7.Visible = True
        End If
        Panel5.Visible = False
        ' LockFunctions is cleared only after the last write has run and the settings screen is
        ' hidden.
        LockFunctions = False
        If SimulationMode = True Then
            ' Simulation shows SimulationCredits on Label7 and starts Timer4. Normal shows
            ' MyTotalCredits, which LoadSettings reduced by the pending Bet, and stops Timer4.
            Label7.Text = SimulationCredits
            Timer4.Enabled = True
        Else
            Label7.Text = MyTotalCredits
            Timer4.Enabled = False
        End If
        ' Lets the hidden tab control and the new label text repaint before the modal message box
        ' takes over.
        Application.DoEvents()

        ' Because any failed write raises before this point, the confirmation appears only after a
        ' full save, never after a partial one.
        MessageBox.Show("Your Settings Have Been Saved")
        Me.Focus()
    End Sub


#End Region 'clicks

    ''' <summary>
    ''' Reads the settings row with id=1 and the pay_chart rows from slots.mdb into the running globals
    ''' and into the boxes Button32 saves from, so that a save right after stores the same values.
    ''' </summary>
    Private Sub LoadSettings()
        'read program settings
        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        ' Same file and Jet provider as Button32, so the same 32-bit requirement applies. One
        ' connection carries both readers below and is closed at the end.
        objconnection.Open()
        Dim objcommand As New OleDbCommand("SELECT * FROM settings WHERE id=1", objconnection)
        Dim objreader As OleDbDataReader = objcommand.ExecuteReader()
        ' Read's result is not checked, so the settings row with id=1 must exist. Without it, Read
        ' returns False and the first field access below throws InvalidOperationException.
        objreader.Read()

        ' The loop variables build each column name. For example, reel 2 and item 7 read
        ' reel2_number_of_7 into counts(7), covering the same thirty columns Button32 writes.
        For reel As Integer = 1 To 3
            Dim counts() As ComboBox = ReelCountBoxes(reel)
            For item As Integer = 0 To 9
                ShowValue(counts(item), objreader("reel" & reel & "_number_of_" & item))
            Next
        Next

        'the stored credits hold a bet not yet spun, which stays on the bet
        MyTotalCredits = objreader("credits") - Bet
        ' SaveCredits writes Spins and TotalKitty back, and PayWinner lowers TotalKitty as wins
        ' draw on it, so these globals are the running copies of those columns.
        Spins = objreader("spins")
        TotalKitty = objreader("total_kitty")
        ' TextBox16 is the only place the hopper total lives in memory. ChangeHopper and
        ' ShowStatus both read it from this box.
        TextBox16.Text = objreader("total_hopper") & ""
        TextBox23.Text = objreader("threshold_low") & ""
        ' Val reads the box after it is filled, so an empty or non-numeric column gives 0 rather
        ' than an error. Button32, by contrast, keeps the earlier value when given bad text.
        threshold_low = Val(TextBox23.Text)
        TextBox24.Text = objreader("threshold_high") & ""
        threshold_high = Val(TextBox24.Text)
        TextBox17.Text = objreader("spin_factor") & ""
        SpinBy = Val(TextBox17.Text)

        ' Each checkbox is set from its Boolean column and then copied into its global, so both
        ' start equal, mirroring how Button32 sets each pair together on save.
        CheckBox2.Checked = objreader("event_logging")
        LogResults = CheckBox2.Checked
        CheckBox22.Checked = objreader("immediate_pay")
        ImmediatePay = CheckBox22.Checked
        CheckBox20.Checked = objreader("use_nag")
        Use_Nag = CheckBox20.Checked
        CheckBox23.Checked = objreader("enable_keyboard")
        KeyboardButtons = CheckBox23.Checked
        CheckBox24.Checked = objreader("enable_buttons")
        OnScreenButtons = CheckBox24.Checked
        CheckBox1.Checked = objreader("monitor_hopper")
        CheckHeartBeat = CheckBox1.Checked
        CheckBox21.Checked = objreader("use_com_port")
        ComPortEnabled = CheckBox21.Checked
        CheckBox19.Checked = objreader("com_log")
        ComLog = CheckBox19.Checked

        ' Appending "" makes the stored code a String for Select Case. 'S' and 'E' pick the two
        ' simulation labels, and any other code, including an empty one, picks Normal.
        Select Case objreader("mode") & ""
            Case "S"
                ShowValue(ComboBox136, "Simulation")
                Label29.Text = "Simulation"
            Case "E"
                ShowValue(ComboBox136, "Simulation Express")
                Label29.Text = "Simulation/Exp"
            Case Else
                ShowValue(ComboBox136, "Normal")
                Label29.Text = "Normal"
        End Select
        ' The flags are derived from the box text rather than the stored letter. "Normal" gives
        ' False/False, "Simulation" True/False and "Simulation Express" True/True, which are the
        ' same pairs Button32 assigns.
        SimulationMode = (ComboBox136.Text <> "Normal")
        SimulationExpressMode = (ComboBox136.Text = "Simulation Express")

        ' ShowValue adds the stored port name to ComboBox144 when the list lacks it, so a port
        ' missing from the list still shows and is saved back unchanged.
        WhichComPort = objreader("com_port") & ""
        ShowValue(ComboBox144, WhichComPort)
        ' Val turns an empty or non-numeric heartbeat_interval into 0 instead of throwing, and
        ' that 0 is then selected in ComboBox145.
        HeartBeatInterval = Val(objreader("heartbeat_interval") & "")
        ShowValue(ComboBox145, HeartBeatInterval)
        ' Each character setting is read into its global first and then shown in the box Button32
        ' saves from, so an unchanged save writes back the same text.
        Heartbeat_Char = objreader("heartbeat_char") & ""
        TextBox20.Text = Heartbeat_Char
        CoinAccepted_Char = objreader("coin_inserted_char") & ""
        TextBox21.Text = CoinAccepted_Char
        CoinEjected_Char = objreader("coin_ejected_char") & ""
        TextBox22.Text = CoinEjected_Char
        HopperError_Char = objreader("hopper_error_char") & ""
        TextBox1.Text = HopperError_Char

        Dim audioBoxes() As ComboBox = ItemAudioBoxes()
        For item As Integer = 1 To 9
            ' The array is zero-based while the columns count from 1. For example, item3_audio
            ' goes to audioBoxes(2), which is ComboBox165.
            ShowValue(audioBoxes(item - 1), objreader("item" & item & "_audio"))
        Next
        ' The globals are taken from the boxes after ShowValue has selected each value, so they
        ' hold exactly the text a later save would write.
        Item1Audio = ComboBox162.Text
        Item2Audio = ComboBox164.Text
        Item3Audio = ComboBox165.Text
        Item4Audio = ComboBox166.Text
        Item5Audio = ComboBox167.Text
        Item6Audio = ComboBox168.Text
        Item7Audio = ComboBox169.Text
        Item8Audio = ComboBox170.Text
        Item9Audio = ComboBox171.Text
        ' The first reader must be closed before the command runs again, because an OleDbCommand
        ' cannot execute while a reader it opened is still open.
        objreader.Close()

        'read pay chart
        objcommand.CommandText = "SELECT * FROM pay_chart WHERE position BETWEEN 1 AND 16"
        ' Rows arrive in no set order. That does not matter here, because each row fills only the
        ' boxes chosen by its own position.
        objreader = objcommand.ExecuteReader()
        While objreader.Read()
            ' PayLineBoxes returns nine controls in save order. Any position other than 1 to 15
            ' falls to position 16's boxes, and the query limits rows to 1 to 16.
            Dim boxes() As Control = PayLineBoxes(objreader("position"))
            For i As Integer = 0 To 2
                ' With i from 0 to 2, items go to boxes 0 to 2 through ItemText and bets to boxes
                ' 3 to 5. For example, i = 1 puts item2 in boxes(1) and bet2 in boxes(4).
                ShowValue(boxes(i), ItemText(objreader("item" & (i + 1))))
                ShowValue(boxes(i + 3), objreader("bet" & (i + 1)))
            Next
            ShowValue(boxes(6), objreader("percent_of_kitty"))
            ShowValue(boxes(7), objreader("special_audio"))
            ' Index 8 is a CheckBox in every list PayLineBoxes returns, so the cast holds for
            ' every row.
            CType(boxes(8), CheckBox).Checked = objreader("stop_play")
        End While
        objreader.Close()
        objconnection.Close()
    End Sub

    ''' <summary>
    ''' Checks the pay_chart lines in position order against the three items and pays the first that
    ''' matches: its bet1, bet2 or bet3 by the bet, plus its percent_of_kitty of the kitty. A line with
    ''' stop_play locks play and counts the win as jackpot credits instead. Returns what the line paid.
    ''' </summary>
    Private Function PayWinner(ByVal item1 As Integer, ByVal item2 As Integer, ByVal item3 As Integer) As Integer
        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        objconnection.Open()
        ' ORDER BY position makes the lowest-numbered matching line win. If position 2 needs 7,7,7
        ' and position 5 is any,any,7, three sevens pay position 2 only.
        Dim objcommand As New OleDbCommand("SELECT * FROM pay_chart WHERE position BETWEEN 1 AND 16 ORDER BY position", objconnection)
        Dim objreader As OleDbDataReader = objcommand.ExecuteReader()
        ' Positions run from 1 to 16, so position staying at 0 after the loop means no line
        ' matched.
        Dim position, paid As Integer
        Dim audio As String = ""
        Dim stopPlay As Boolean
        While objreader.Read()
            ' And evaluates all three ItemMatches calls. A line of 3,-1,3 matches reels 3,8,3 but
            ' not 3,8,4.
            If ItemMatches(objreader("item1"), item1) And ItemMatches(objreader("item2"), item2) And ItemMatches(objreader("item3"), item3) Then
                position = objreader("position")
                ' Bet names the column, so Bet 1, 2 or 3 reads bet1, bet2 or bet3 of the matched
                ' row.
                paid = objreader("bet" & Bet)
                'the win draws its share of the kitty
                Dim kittyPaid As Integer = TotalKitty * objreader("percent_of_kitty") \ 100
                ' TotalKitty drops here even in simulation. The only difference in simulation is
                ' that SaveCredits later stores nothing.
                TotalKitty -= kittyPaid
                paid += kittyPaid
                audio = objreader("special_audio") & ""
                stopPlay = objreader("stop_play")
                ' Exit While stops at the first match, and the remaining rows are left unread when
                ' the reader closes.
                Exit While
            End If
        End While
        objreader.Close()

        ' The parameters bind by the order of the ? marks, date first and position second.
        ' times_hit and last_date_hit change only for a real match outside simulation.
        If position > 0 And Not SimulationMode Then
            objcommand.CommandText = "UPDATE pay_chart SET times_hit=times_hit+1, last_date_hit=? WHERE position=?"
            objcommand.Parameters.AddWithValue("@last_date_hit", Now)
            objcommand.Parameters.AddWithValue("@position", position)
            objcommand.ExecuteNonQuery()
            objcommand.Parameters.Clear()
        End If
        ' This runs whether or not a line matched, so with logging on each call adds one kitty_log
        ' row, and ShowStatus draws one point per row.
        If LogResults And Not SimulationMode Then
            objcommand.CommandText = "INSERT INTO kitty_log (kitty_date, total_kitty) VALUES (?, ?)"
            objcommand.Parameters.AddWithValue("@kitty_date", Now)
            objcommand.Parameters.AddWithValue("@total_kitty", TotalKitty)
            objcommand.ExecuteNonQuery()
            objcommand.Parameters.Clear()
        End If
        objconnection.Close()

        ' A miss returns 0 only after the kitty_log row is written, and it shows nothing, plays
        ' nothing and changes no credits.
        If position = 0 Then Return 0
        Label9.Text = paid
        PlaySound(Bling, "audio\bling.wav")
        ' special_audio names a file under custom_audio_events. An empty name plays only the bling
        ' sound.
        If audio <> "" Then PlaySound(CustomAudioSelected, "custom_audio_events\" & audio)
        If LogResults And Not SimulationMode Then
            ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Pay Line " & position & " Won: " & paid)
        End If
        ' Stop play is checked before ImmediatePay, so a stop line is never paid out directly. In
        ' simulation both tests fail and the win goes to Credits.
        If stopPlay And Not SimulationMode Then
            'game play stays locked until Button36 on the PlayLock tab
            PlayLocked = True
            ' JackpotCredits adds up across stopped wins, and Label123 shows the running total.
            JackpotCredits += paid
            Label123.Text = JackpotCredits
            Button36.Enabled = True
            Label120.Visible = True
            Label120.BringToFront()
        ElseIf ImmediatePay And Not SimulationMode Then
            PayOut(paid)
        Else
            Credits += paid
        End If
        ' The return value includes the kitty share. For example, a bet2 of 40 plus a kitty share
        ' of 25 returns 65.
        Return paid
    End Function

    'a pay-line item matches a reel's item: -1 (any) matches every item
    Private Function ItemMatches(ByVal lineItem As Integer, ByVal item As Integer) As Boolean
        ' Or evaluates both sides. (-1, 4) and (4, 4) give True and (4, 5) gives False, and a
        ' stored 0 matches only a reel item 0.
        Return lineItem = -1 Or lineItem = item
    End Function

    ''' <summary>
    ''' Keeps the credits (with any bet not yet spun), the spins and the kitty in the settings row.
    ''' Simulation stores nothing.
    ''' </summary>
    Private Sub SaveCredits()
        ' In simulation mode nothing is stored, so credits, spins and the kitty in the database
        ' keep their last values from normal play.
        If SimulationMode Then Exit Sub
        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        objconnection.Open()
        Dim objcommand As New OleDbCommand("UPDATE settings SET credits=?, spins=?, total_kitty=? WHERE id=1", objconnection)
        ' Adding Bet back reverses the subtraction LoadSettings makes, so a bet placed but not yet
        ' spun is kept in the stored credits.
        objcommand.Parameters.AddWithValue("@credits", MyTotalCredits + Bet)
        objcommand.Parameters.AddWithValue("@spins", Spins)
        objcommand.Parameters.AddWithValue("@total_kitty", TotalKitty)
        objcommand.ExecuteNonQuery()
        objconnection.Close()
    End Sub

    ''' <summary>
    ''' Changes total_hopper (TextBox16 and the settings row) by the coins given. With logging on, a
    ''' fall below threshold_low or a rise above threshold_high is logged.
    ''' </summary>
    Private Sub ChangeHopper(ByVal coins As Integer)
        ' Val gives 0 for empty or non-numeric text, so a blank box starts the count from 0. A
        ' negative coins value lowers the total.
        Dim before As Integer = Val(TextBox16.Text)
        Dim after As Integer = before + coins
        TextBox16.Text = after
        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        objconnection.Open()
        Dim objcommand As New OleDbCommand("UPDATE settings SET total_hopper=? WHERE id=1", objconnection)
        objcommand.Parameters.AddWithValue("@total_hopper", after)
        objcommand.ExecuteNonQuery()
        objconnection.Close()
        ' Only a crossing is logged. With threshold_low 100, going from 102 to 97 logs once, and
        ' then going from 97 to 92 logs nothing because before is already under 100.
        If LogResults And before >= threshold_low And after < threshold_low Then
            ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Hopper Below Low Threshold: " & after)
        End If
        ' With threshold_high 500, going from 498 to 503 logs, but going from 503 to 510 does not,
        ' because before is already above 500.
        If LogResults And before <= threshold_high And after > threshold_high Then
            ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Hopper Above High Threshold: " & after)
        End If
    End Sub

    ''' <summary>
    ''' The System Status tab: play mode, logging, hopper, credits and kitty as stored, and the kitty's
    ''' history from kitty_log in Chart1.
    ''' </summary>
    Private Sub ShowStatus()
        Label71.Text = IIf(LogResults, "On", "Off")
        Label20.Text = IIf(CheckHeartBeat, "Monitoring On", "Monitoring Off")
        Label23.Text = TextBox16.Text
        ' MyTotalCredits excludes any pending Bet, as loaded, so this label can read lower than
        ' the stored credits column.
        Label24.Text = MyTotalCredits
        Label26.Text = TotalKitty

        Dim objconnection As New OleDbConnection("Provider=Microsoft.jet.oledb.4.0;data source=" & StartUpPath & "\slots.mdb")
        objconnection.Open()
        ' Ordering by kitty_date and then id keeps rows written at the same time in insertion
        ' order on the chart.
        Dim objcommand As New OleDbCommand("SELECT total_kitty FROM kitty_log ORDER BY kitty_date, id", objconnection)
        Dim objreader As OleDbDataReader = objcommand.ExecuteReader()
        Dim kitty As New List(Of Double)
        While objreader.Read()
            kitty.Add(objreader("total_kitty"))
        End While
        objreader.Close()
        objconnection.Close()
        ' Each call rereads the whole kitty_log and replaces the chart values, so the chart always
        ' shows the full history.
        Chart1.Values = kitty.ToArray()
    End Sub

    ''' <summary>
    ''' Selects the value in a drop-down list box, adding it to the list when the list lacks it.
    ''' </summary>
    Private Sub ShowValue(ByVal box As ComboBox, ByVal value As Object)
        Dim text As String = value & ""
        ' FindStringExact ignores case and returns -1 when the text is absent. For example, 7 not
        ' yet in the list is added as "7".
        If box.FindStringExact(text) < 0 Then box.Items.Add(text)
        ' The second search finds the item just added, or the existing one, so setting
        ' SelectedIndex also sets the box text that Button32 later reads.
        box.SelectedIndex = box.FindStringExact(text)
    End Sub

    'a stored pay-line item as the boxes show it: -1 any, 0 the blank
    Private Function ItemText(ByVal item As Integer) As String
        ' This reverses Button32's item encoding: -1 becomes "any", 0 becomes "-", and any other
        ' number becomes its digits. For example, 5 gives "5".
        Select Case item
            Case -1
                Return "any"
            Case 0
                Return "-"
            Case Else
                Return CStr(item)
        End Select
    End Function

    ''' <summary>
    ''' LoadSettings pairs index i with column item(i+1)_audio, so this order must match the order
    ''' in which Button32 assigns Item1Audio to Item9Audio.
    ''' </summary>
    Private Function ItemAudioBoxes() As ComboBox()
        Return New ComboBox() {ComboBox162, ComboBox164, ComboBox165, ComboBox166, ComboBox167, ComboBox168, ComboBox169, ComboBox170, ComboBox171}
    End Function

    ''' <summary>
    ''' The Pay-Line Setup boxes of a position, as Button32 saves them: items 1 to 3, bet1 to bet3,
    ''' the kitty %, the audio event and the stop-play check box.
    ''' </summary>
    Private Function PayLineBoxes(ByVal position As Integer) As Control()
        ' Each list has seven value boxes, then the audio box, then the stop checkbox, exactly as
        ' Button32 reads them. Case Else serves position 16 and any other number.
        Select Case position
            Case 1
                Return New Control() {ComboBox31, ComboBox32, ComboBox33, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox146, CheckBox3}
            Case 2
                Return New Control() {ComboBox44, ComboBox43, ComboBox42, ComboBox41, ComboBox40, ComboBox39, ComboBox38, ComboBox147, CheckBox4}
            Case 3
                Return New Control() {ComboBox51, ComboBox50, ComboBox49, ComboBox48, ComboBox47, ComboBox46, ComboBox45, ComboBox148, CheckBox6}
            Case 4
                Return New Control() {ComboBox58, ComboBox57, ComboBox56, ComboBox55, ComboBox54, ComboBox53, ComboBox52, ComboBox149, CheckBox5}
            Case 5
                Return New Control() {ComboBox65, ComboBox64, ComboBox63, ComboBox62, ComboBox61, ComboBox60, ComboBox59, ComboBox153, CheckBox10}
            Case 6
                Return New Control() {ComboBox72, ComboBox71, ComboBox70, ComboBox69, ComboBox68, ComboBox67, ComboBox66, ComboBox152, CheckBox9}
            Case 7
                Return New Control() {ComboBox79, ComboBox78, ComboBox77, ComboBox76, ComboBox75, ComboBox74, ComboBox73, ComboBox151, CheckBox8}
            Case 8
                Return New Control() {ComboBox86, ComboBox85, ComboBox84, ComboBox83, ComboBox82, ComboBox81, ComboBox80, ComboBox150, CheckBox7}
            Case 9
                Return New Control() {ComboBox93, ComboBox92, ComboBox91, ComboBox90, ComboBox89, ComboBox88, ComboBox87, ComboBox157, CheckBox14}
            Case 10
                Return New Control() {ComboBox100, ComboBox99, ComboBox98, ComboBox97, ComboBox96, ComboBox95, ComboBox94, ComboBox156, CheckBox13}
            Case 11
                Return New Control() {ComboBox107, ComboBox106, ComboBox105, ComboBox104, ComboBox103, ComboBox102, ComboBox101, ComboBox155, CheckBox12}
            Case 12
                Return New Control() {ComboBox114, ComboBox113, ComboBox112, ComboBox111, ComboBox110, ComboBox109, ComboBox108, ComboBox154, CheckBox11}
            Case 13
                Return New Control() {ComboBox121, ComboBox120, ComboBox119, ComboBox118, ComboBox117, ComboBox116, ComboBox115, ComboBox161, CheckBox18}
            Case 14
                Return New Control() {ComboBox128, ComboBox127, ComboBox126, ComboBox125, ComboBox124, ComboBox123, ComboBox122, ComboBox160, CheckBox17}
            Case 15
                Return New Control() {ComboBox135, ComboBox134, ComboBox133, ComboBox132, ComboBox131, ComboBox130, ComboBox129, ComboBox159, CheckBox16}
            Case Else
                Return New Control() {ComboBox143, ComboBox142, ComboBox141, ComboBox140, ComboBox139, ComboBox138, ComboBox137, ComboBox158, CheckBox15}
        End Select
    End Function

End Class
