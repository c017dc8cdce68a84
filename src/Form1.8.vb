Imports Microsoft.DirectX.AudioVideoPlayback
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub UpdateLabelCallback(ByVal LabelText As String)
    ''' <summary>
    ''' Prefix of every preview path. It must not end in a backslash, because the handlers add one
    ''' before "resources". If it is Nothing, the &amp; operator treats it as an empty string.
    ''' </summary>
    Dim StartUpPath As String

    Friend WithEvents ComboBox165 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox164 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox162 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox171 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox170 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox169 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Pays coins out of the hopper.
    ''' </summary>
    Private Sub PayOut(ByVal coins As Integer)
        If LogResults Then ListBox1.Items.Add("(" & FormatDateTime(Now, DateFormat.LongTime) & ") Paid Out: " & coins)
    End Sub

    ''' <summary>
    ''' Previews ComboBox151. Every preview handler follows the same two steps, and only the combo
    ''' differs. Button65 pairs with 151, Button66 with 150, and so on, so check the pairing when
    ''' adding or moving a row.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ' This must come before the new sample is created. Otherwise the old one keeps playing and
        ' is never disposed. On the first click, or after a failed load, TestAudio is Nothing and
        ' Stop throws. The empty Catch absorbs that, which is why this step sits in its own Try.
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            ' Clearing the field means a failed load below leaves Nothing here rather than a
            ' disposed object.
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        ' This is a separate Try, so a failure to stop the old sample never blocks the new
        ' preview. An empty combo, a missing file or an unsupported format throws here and is
        ' ignored. The click then gives silence, and TestAudio stays as the cleanup above left it.
        Try
            ' The True argument starts playback at once, so no Play call follows. As an example,
            ' StartUpPath "C:\Game" with Text "win.wav" gives
            ' "C:\Game\resources\custom_audio_events\win.wav".
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox151.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox150.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox157.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox156.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox155.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox154.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox161.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox160.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox159.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox158.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Button82 previews ComboBox162. Buttons 75 to 81 and 84 map to combos 171 down to 164 in
    ''' reverse order, so the pairing cannot be worked out from the numbers.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox162.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox164.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox165.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox166.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox167.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox168.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox169.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox170.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox171.Text, True)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox146.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox147.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox148.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox149.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox153.Text, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Try
            TestAudio.[Stop]()
            TestAudio.Dispose()
            TestAudio = Nothing
        Catch ex As Exception

        End Try
        Try
            TestAudio = New Audio(Me.StartUpPath & "\resources\custom_audio_events\" & Me.ComboBox152.Text, True)
        Catch ex As Exception

        End Try
    End Sub
End Class
