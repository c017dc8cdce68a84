''' <summary>
''' Checks the admin status tab and the idle nag. The status values come from slots.mdb rows set
''' before start, and the kitty chart follows kitty_log by date. The nag is driven by calling
''' Timer6_Tick with LastPlay moved back, and its sound is caught on standard output.
''' </summary>
Public Class StatusTests

    <Fact>
    Public Sub TheStatusTabShowsWhatSlotsMdbHoldsAndTheKittyHistory()
        Dim path = TestForm.FreshDatabase()
        Query(path, "UPDATE settings SET event_logging=FALSE, monitor_hopper=TRUE, total_hopper=123, credits=45, total_kitty=67 WHERE id=1")
        ' The rows are inserted out of date order; sorted by date the totals run 10, 30, 20, which
        ' is the order the chart must show.
        Query(path, "INSERT INTO kitty_log (kitty_date, total_kitty) VALUES ('2026-01-02 10:00:00', 30), ('2026-01-01 10:00:00', 10), ('2026-01-03 10:00:00', 20)")
        Dim form = TestForm.Start(fresh:=False)
        Try
            form.Button33.PerformClick()
            form.Button6.PerformClick()
            Run(form, "Button8_Click", form, EventArgs.Empty)
            ' event_logging=FALSE shows as "Off".
            Assert.Equal("Off", form.Label71.Text)
            Assert.Equal("Monitoring On", form.Label20.Text)
            Assert.Equal("123", form.Label23.Text)
            Assert.Equal("45", form.Label24.Text)
            Assert.Equal("67", form.Label26.Text)
            Assert.Equal({10.0, 30.0, 20.0}, form.Chart1.Values)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheIdleNagComesAfterIdleTimeOnlyWhenSwitchedOn()
        Dim form = TestForm.Start()
        Dim output = Console.Out
        Try
            form.Button33.PerformClick()
            Dim played As New IO.StringWriter
            ' The sound played is written to standard output, so it is captured here.
            Console.SetOut(played)
            ' switched off (as stored): nothing
            SetField(form, "LastPlay", Now.AddSeconds(-30))
            Run(form, "Timer6_Tick", form, EventArgs.Empty)
            Assert.False(form.Label112.Visible)
            ' on, but play just went on: nothing yet
            SetField(form, "Use_Nag", True)
            SetField(form, "LastPlay", Now)
            Run(form, "Timer6_Tick", form, EventArgs.Empty)
            Assert.False(form.Label112.Visible)
            Assert.Equal("", played.ToString())
            ' on and idle: the message and its sound; a coin ends it
            SetField(form, "LastPlay", Now.AddSeconds(-30))
            Run(form, "Timer6_Tick", form, EventArgs.Empty)
            ' Output is restored before the asserts; Finally restores it again if anything throws.
            Console.SetOut(output)
            Assert.True(form.Label112.Visible)
            Assert.EndsWith("ahooga.wav", played.ToString().Trim())
            ' A coin entered through the key handler ends the nag.
            Run(form, "Form1_KeyDown", form, New KeyEventArgs(Keys.C))
            Assert.False(form.Label112.Visible)
        Finally
            Console.SetOut(output)
            form.Dispose()
        End Try
    End Sub
End Class
