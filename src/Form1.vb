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
