' Works out and shows each pay line's chance of appearing on one spin from the stop counts entered
' for three reels, and handles the evaluation time limit and several exit and unlock buttons.
' PayLine_Changed shows each reel's stop total and then calls recalc_lines, which passes each
' row's three item boxes to CalcProb. CalcProb multiplies one ReelChance per reel, and each
' ReelChance reads its reel's counts through ReelCountBoxes and ReelStopCount. Eval_Mode,
' Eval_Time and LockFunctions are form state shared with Timer7 and Button33.
Imports System.IO.Ports
Imports Microsoft.DirectX.AudioVideoPlayback
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start of the evaluation period that Timer7 measures from; a Date left at its default lies
    ''' far in the past, so the limit would already be exceeded.
    ''' </summary>
    Dim Eval_Time As Date

    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label


    Private Sub Timer7_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer7.Tick
        ' DateDiff with "s" counts whole seconds, so evaluation mode ends once more than 600
        ' seconds have passed since Eval_Time.
        If Eval_Mode = True And DateDiff("s", Eval_Time, Now) > 600 Then
            Label102.BringToFront()
            Me.Label102.Visible = True
            LockFunctions = True
            ' Lets Label102 paint before Sleep blocks the UI thread for ten seconds and the
            ' application exits.
            Application.DoEvents()
            Thread.Sleep(10000)
            Application.Exit()
            Exit Sub
        End If
    End Sub
    Private Sub Button33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button33.Click
        Panel8.Visible = False
        Application.DoEvents()
        ' Clears the lock that Timer7 sets once the evaluation time is up.
        LockFunctions = False

    End Sub

    Private Sub Button34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button34.Click
        Application.Exit()
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox33.Click
        'the latest User Guide, from the vendor's site
        Try
            ' An empty Catch ignores any failure to open the page.
            Process.Start("http://www.reelvendor.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button35_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button35.Click
        Application.Exit()
    End Sub

    Private Sub recalc_lines()

        ' Each result label gets the chance for its row's three item boxes, passed in reel 1, 2, 3
        ' order.
        Label48.Text = CalcProb(ComboBox31.Text, ComboBox32.Text, ComboBox33.Text)

        Label60.Text = CalcProb(ComboBox44.Text, ComboBox43.Text, ComboBox42.Text)
        Label63.Text = CalcProb(ComboBox51.Text, ComboBox50.Text, ComboBox49.Text)
        Label66.Text = CalcProb(ComboBox58.Text, ComboBox57.Text, ComboBox56.Text)
        Label69.Text = CalcProb(ComboBox65.Text, ComboBox64.Text, ComboBox63.Text)
        Label72.Text = CalcProb(ComboBox72.Text, ComboBox71.Text, ComboBox70.Text)
        Label75.Text = CalcProb(ComboBox79.Text, ComboBox78.Text, ComboBox77.Text)
        Label78.Text = CalcProb(ComboBox86.Text, ComboBox85.Text, ComboBox84.Text)
        Label81.Text = CalcProb(ComboBox93.Text, ComboBox92.Text, ComboBox91.Text)
        Label84.Text = CalcProb(ComboBox100.Text, ComboBox99.Text, ComboBox98.Text)
        Label87.Text = CalcProb(ComboBox107.Text, ComboBox106.Text, ComboBox105.Text)
        Label90.Text = CalcProb(ComboBox114.Text, ComboBox113.Text, ComboBox112.Text)
        Label93.Text = CalcProb(ComboBox121.Text, ComboBox120.Text, ComboBox119.Text)
        Label96.Text = CalcProb(ComboBox128.Text, ComboBox127.Text, ComboBox126.Text)
        Label99.Text = CalcProb(ComboBox135.Text, ComboBox134.Text, ComboBox133.Text)
        Label104.Text = CalcProb(ComboBox143.Text, ComboBox142.Text, ComboBox141.Text)


    End Sub
    Private Sub PayLine_Changed(ByVal sender As Object, ByVal e As EventArgs)
        'each reel's total of stops, then every line's probability
        Label33.Text = ReelStopCount(ReelCountBoxes(1))
        ' Each label shows the plain stop total of one reel, the same total ReelChance divides by.
        Label34.Text = ReelStopCount(ReelCountBoxes(2))
        Label35.Text = ReelStopCount(ReelCountBoxes(3))
        recalc_lines()
    End Sub

    ''' <summary>
    ''' The chance that one spin shows the pay line: each reel's share of stops that hold its item,
    ''' multiplied over the three reels, as the text the Probability labels show.
    ''' </summary>
    Private Function CalcProb(ByVal item1 As String, ByVal item2 As String, ByVal item3 As String) As String
        ' With 5 of 20 stops on reel 1, "any" on reel 2 and 2 of 10 stops on reel 3, this gives
        ' 0.25 × 1 × 0.2 = 0.05, shown as "5.000%".
        Dim chance As Double = ReelChance(ReelCountBoxes(1), item1) * ReelChance(ReelCountBoxes(2), item2) * ReelChance(ReelCountBoxes(3), item3)
        ' The "#" pattern drops a leading zero, so a chance of 0.0005 shows as ".050%" and zero
        ' shows as ".000%".
        Return Format(chance * 100, "#.000") & "%"
    End Function

    Private Function ReelChance(ByVal counts() As ComboBox, ByVal item As String) As Double
        Dim total As Integer = ReelStopCount(counts)
        'any matches every stop; "-" is the blank item 0
        If item = "any" Then Return 1
        ' Prevents division by zero when a reel has no stops entered.
        If total = 0 Then Return 0
        ' Val turns the item text into an index, so "3" reads the box for item 3, counts(3).
        Return Val(counts(CInt(Val(item))).Text) / total
    End Function

    Private Function ReelStopCount(ByVal counts() As ComboBox) As Integer
        For Each count As ComboBox In counts
            ' The function name works as the running total, starting at 0; Val returns 0 for an
            ' empty box and ignores text after the leading digits.
            ReelStopCount += Val(count.Text)
        Next
    End Function

    ''' <summary>
    ''' The Reel Setup boxes that hold how many stops of items 0 to 9 each reel has, as Button32 saves them.
    ''' </summary>
    Private Function ReelCountBoxes(ByVal reel As Integer) As ComboBox()
        ' Index i of the returned array is the box for item i, and any reel number other than 1 or
        ' 2 returns reel 3's boxes.
        Select Case reel
            Case 1
                Return New ComboBox() {ComboBox1, ComboBox6, ComboBox9, ComboBox12, ComboBox15, ComboBox18, ComboBox21, ComboBox24, ComboBox27, ComboBox30}
            Case 2
                Return New ComboBox() {ComboBox2, ComboBox5, ComboBox8, ComboBox11, ComboBox14, ComboBox17, ComboBox20, ComboBox23, ComboBox26, ComboBox29}
            Case Else
                Return New ComboBox() {ComboBox3, ComboBox4, ComboBox7, ComboBox10, ComboBox13, ComboBox16, ComboBox19, ComboBox22, ComboBox25, ComboBox28}
        End Select
    End Function
End Class
