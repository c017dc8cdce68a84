''' <summary>
''' Runs the express simulation (mode 'E') and checks that it plays only on its own credits. The
''' stored credits and spins and MyTotalCredits stay at their starting values while SimulationSpins
''' climbs, and the reel picture doesn't move. The pause button holds and resumes the count, the
''' configuration icon ends the run, and the summary labels must agree with the Paid/Bet figures.
''' </summary>
Public Class SimulationTests

    Private Shared Function SpinsRun(ByVal form As MyLucky7.Form1) As Integer
        Return GetField(form, "SimulationSpins")
    End Function

    <Fact>
    Public Sub ExpressRunPlaysOnSimulationCreditsOnlyAndReportsPayOut()
        Dim path = TestForm.FreshDatabase()
        Query(path, "UPDATE settings SET mode='E', credits=5 WHERE id=1")
        Dim form = TestForm.Start(fresh:=False)
        Try
            form.Button33.PerformClick()
            Dim reelTop = form.PictureBox2.Top
            ' leaving the admin screens starts the run
            Run(form, "Button62_Click", form, EventArgs.Empty)
            Assert.True(form.Panel7.Visible)
            Pump(1500)
            Assert.True(SpinsRun(form) > 5)
            ' The reel keeps the same top as before, so the run doesn't move the reels.
            Assert.Equal(reelTop, form.PictureBox2.Top)
            Assert.Equal(5, GetField(form, "MyTotalCredits"))
            Assert.Equal(5L, Query(path, "SELECT credits FROM settings WHERE id=1"))
            Assert.Equal(0L, Query(path, "SELECT spins FROM settings WHERE id=1"))
            ' While the run goes on, Label7 shows the simulation credits, not the real 5.
            Assert.Equal(CStr(GetField(form, "SimulationCredits")), form.Label7.Text)

            ' pause holds the run, a second click goes on
            form.Button38.PerformClick()
            Pump(200)
            Dim paused = SpinsRun(form)
            Pump(500)
            Assert.Equal(paused, SpinsRun(form))
            form.Button38.PerformClick()
            Pump(500)
            Assert.True(SpinsRun(form) > paused)

            ' the configuration icon between spins ends it
            form.Button6.PerformClick()
            Pump(300)
            Dim ended = SpinsRun(form)
            Pump(500)
            Assert.Equal(ended, SpinsRun(form))

            Dim paidBet = form.Label116.Text.Replace("Paid/Bet: ", "").Split("/"c)
            ' For "Paid/Bet: 90/100", 90 / 100 * 100 gives "90.0%".
            Dim payOut = Format(CInt(paidBet(0)) / CInt(paidBet(1)) * 100, "0.0") & "%"
            Assert.Equal("Pay-Out: " & payOut, form.Label113.Text)
            Assert.Equal(payOut, form.Label125.Text)
            Assert.Equal("Spins: " & ended & " / *", form.Label1.Text)
            Assert.Contains("Simulated " & ended & " Spins", form.Label124.Text)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
