''' <summary>
''' Drives the admin screens of a started Form1, both through its buttons and by invoking its
''' handlers by name with Run. It checks the outcome on the form's controls, on the settings row of
''' slots.mdb read back with Query, and on console output. Each test starts its own form through
''' TestForm and disposes of it in Finally, so a failing assertion leaves no form open. The tests
''' rely on stored data: an admin password of 12345, a ComboBox1 value of 5, and reels of 20 stops.
''' </summary>
Public Class AdminTests

    ''' <summary>
    ''' Being logged in needs the admin tab control to be both visible and enabled; either one alone
    ''' counts as logged out.
    ''' </summary>
    Private Shared Function LoggedIn(ByVal form As MyLucky7.Form1) As Boolean
        Return form.TabControl1.Visible And form.TabControl1.Enabled
    End Function

    ''' <summary>
    ''' Enters text on the on-screen keypad. Button22 is clicked first, then, for each character,
    ''' every Button in Panel6 whose caption equals that character. A character with no such button
    ''' is skipped without failing the test.
    ''' </summary>
    Private Shared Sub Type(ByVal form As MyLucky7.Form1, ByVal text As String)
        form.Button22.PerformClick()
        For Each key As Char In text
            For Each button As Control In form.Panel6.Controls
                If TypeOf button Is Button AndAlso button.Text = key Then CType(button, Button).PerformClick()
            Next
        Next
    End Sub

    <Fact>
    Public Sub TheIconAndF2OpenTheKeypadAndOnlyTheStoredPasswordLogsIn()
        Dim form = TestForm.StartAgreed()
        Try
            form.Button6.PerformClick()
            Assert.True(form.Panel6.Visible)
            ' A wrong password must clear the field and must not log in.
            Type(form, "54321")
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Assert.Equal("", form.PasswordField.Text)
            Assert.False(LoggedIn(form))

            ' Button7 hides the keypad, and F2 sent through the form's KeyDown handler shows it
            ' again, giving a second way in.
            form.Button7.PerformClick()
            Assert.False(form.Panel6.Visible)
            Run(form, "Form1_KeyDown", form, New KeyEventArgs(Keys.F2))
            Assert.True(form.Panel6.Visible)
            Type(form, "12345")
            Run(form, "Button8_Click", form, EventArgs.Empty)
            ' The stored password logs in, and the keypad closes behind it.
            Assert.True(LoggedIn(form))
            Assert.False(form.Panel6.Visible)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AChangedPasswordIsTheOneThatWorksNext()
        Dim form = TestForm.StartAgreed()
        Try
            form.Button6.PerformClick()
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Run(form, "Button4_Click", form, EventArgs.Empty)
            Type(form, "QW12")
            Run(form, "Button8_Click", form, EventArgs.Empty)
            ' After Button4_Click, the keypad entry QW12 confirmed with Button8 must land in
            ' admin_password of row 1, read straight from the database file.
            Assert.Equal("QW12", Query(IO.Path.Combine(TestForm.Folder, "slots.mdb"), "SELECT admin_password FROM settings WHERE id=1"))
            Run(form, "Button62_Click", form, EventArgs.Empty)

            ' After Button62_Click, the old password 12345 no longer logs in and only the new one
            ' does.
            form.Button6.PerformClick()
            Type(form, "12345")
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Assert.False(LoggedIn(form))
            Type(form, "QW12")
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Assert.True(LoggedIn(form))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ReopeningTheAdminScreensShowsTheSavedValuesNotTheUnsavedOnes()
        Dim form = TestForm.StartAgreed()
        Try
            form.Button6.PerformClick()
            Run(form, "Button8_Click", form, EventArgs.Empty)
            ' ComboBox1 is changed, but Button62 leaves without saving, so reopening must reload
            ' the stored 5 rather than keep the 9.
            form.ComboBox1.Text = "9"
            Run(form, "Button62_Click", form, EventArgs.Empty)
            form.Button6.PerformClick()
            Run(form, "Button8_Click", form, EventArgs.Empty)
            Assert.Equal("5", form.ComboBox1.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ProbabilityMultipliesEachReelsShareAndFollowsTheCounts()
        Dim form = TestForm.Start()
        Try
            ' stored: each reel 20 stops, item 9 once, item 1 three times, blank five times
            Assert.Equal(".013%", Run(form, "CalcProb", "9", "9", "9"))
            Assert.Equal("15.000%", Run(form, "CalcProb", "1", "any", "any"))
            Assert.Equal("100.000%", Run(form, "CalcProb", "any", "any", "any"))
            Assert.Equal("1.563%", Run(form, "CalcProb", "-", "-", "-"))
            ' reel 2 loses its 9s: lines that need a 9 there can no longer show
            form.ComboBox29.Text = "0"
            ' With reel 2 at 19 stops and no 9, the line gives 1/20 × 0/19 = 0. Label84 and the
            ' reel 2 total in Label34 must follow the change with no further click.
            Assert.Equal(".000%", Run(form, "CalcProb", "9", "9", "any"))
            Assert.Equal(".000%", form.Label84.Text)
            Assert.Equal("19", form.Label34.Text)
            ' reel 1 all blanks: "-" always shows there, and no other item
            For Each box As ComboBox In Run(form, "ReelCountBoxes", 1)
                box.Text = "0"
            Next
            ' Every count box of reel 1 is zeroed, then ComboBox1 is set to 4, so reel 1 has four
            ' blank stops. That gives 4/4 for "-" and 0/4 for item 1.
            form.ComboBox1.Text = "4"
            Assert.Equal("100.000%", Run(form, "CalcProb", "-", "any", "any"))
            Assert.Equal(".000%", Run(form, "CalcProb", "1", "any", "any"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SaveStoresTheHopperComPortOfComboBox144()
        Dim form = TestForm.StartAgreed()
        Try
            ' COM9 is added as an item first, so setting Text selects it even if the box accepts
            ' only listed items.
            form.ComboBox144.Items.Add("COM9")
            form.ComboBox144.Text = "COM9"
            ' Button32 saves, and the port must reach both the com_port column and the form's
            ' WhichComPort field.
            RunClosingMessages(form, "Button32_Click")
            Assert.Equal("COM9", Query(IO.Path.Combine(TestForm.Folder, "slots.mdb"), "SELECT com_port FROM settings WHERE id=1"))
            Assert.Equal("COM9", GetField(form, "WhichComPort"))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EachPreviewPlaysTheFileOfItsOwnBox()
        Dim form = TestForm.Start()
        Dim output = Console.Out
        Try
            ' Buttons and boxes alternate in this list. Button52 pairs with ComboBox153 and
            ' Button53 with ComboBox152, so the pairs do not follow the numbering.
            Dim pairs = {form.Button48, form.ComboBox146, form.Button49, form.ComboBox147, form.Button50, form.ComboBox148,
                         form.Button51, form.ComboBox149, form.Button52, form.ComboBox153, form.Button53, form.ComboBox152}
            For i = 0 To pairs.Length - 1 Step 2
                ' All six boxes get bigwin.wav and only the button's own box gets coin.wav. A
                ' preview that read any other box would therefore print the wrong name.
                For Each box As ComboBox In {form.ComboBox146, form.ComboBox147, form.ComboBox148, form.ComboBox149, form.ComboBox153, form.ComboBox152}
                    box.Text = "bigwin.wav"
                Next
                CType(pairs(i + 1), ComboBox).Text = "coin.wav"
                Dim played As New IO.StringWriter
                Console.SetOut(played)
                Run(form, pairs(i).Name & "_Click", form, EventArgs.Empty)
                Console.SetOut(output)
                Assert.EndsWith("coin.wav", played.ToString().Trim())
            Next
        Finally
            Console.SetOut(output)
            form.Dispose()
        End Try
    End Sub
End Class
