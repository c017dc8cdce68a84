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
