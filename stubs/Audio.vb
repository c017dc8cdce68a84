'Stand-in for Microsoft.DirectX.AudioVideoPlayback.Audio (a sound device, which cannot be had here).
'It plays nothing: it checks that the file can be read, as the callers expect of a real load,
'and writes one line to standard output, the file's path, for each sound it is asked to play.
Namespace Global.Microsoft.DirectX.AudioVideoPlayback

    Public Class Audio
        Implements System.IDisposable

        Private ReadOnly fileName As String

        Public Sub New(ByVal fileName As String, ByVal autoRun As Boolean)
            'a missing or unreadable file throws here, as a real load does
            System.IO.File.OpenRead(fileName).Dispose()
            Me.fileName = fileName
            If autoRun Then Play()
        End Sub

        Public Sub Play()
            System.Console.WriteLine(fileName)
        End Sub

        Public Sub [Stop]()
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
        End Sub
    End Class
End Namespace
