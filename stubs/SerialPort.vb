'Stand-in for System.IO.Ports.SerialPort, the hopper board's serial port. Mono's own class cannot
'open a pseudo-terminal (it always sets the DTR line, and the ioctl is refused) and never raises
'DataReceived. This one opens the port name as a file for reading and writing, reads it on a
'background thread and raises DataReceived for what arrives. The line settings are kept only: a
'pseudo-terminal has no speed or framing to set.
Namespace Global.System.IO.Ports

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Inherits ComponentModel.Component

        Public PortName As String = "COM1"
        Public BaudRate As Integer = 9600
        Public DataBits As Integer = 8
        Public Parity As Parity = Parity.None
        Public StopBits As StopBits = StopBits.One
        Public Event DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

        Private reader, writer As FileStream
        Private ReadOnly received As New Text.StringBuilder

        Public Sub New(ByVal container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        'the serial devices under /dev, as Mono's own class lists them
        Public Shared Function GetPortNames() As String()
            Return GetType(Uri).Assembly.GetType("System.IO.Ports.SerialPort").GetMethod("GetPortNames").Invoke(Nothing, Nothing)
        End Function

        Public ReadOnly Property IsOpen() As Boolean
            Get
                Return writer IsNot Nothing
            End Get
        End Property

        'a port that is not there, or cannot be opened, throws as the real class does
        Public Sub Open()
            reader = New FileStream(PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            writer = New FileStream(PortName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim thread As New Threading.Thread(AddressOf Receive)
            thread.IsBackground = True
            thread.Start(reader)
        End Sub

        Public Sub Close()
            If Not IsOpen Then Exit Sub
            reader.Dispose()
            reader = Nothing
            Try
                writer.Dispose()
            Catch ex As IOException
                'a port whose other end has gone closes all the same; what it could not send is lost
            End Try
            writer = Nothing
        End Sub

        Public Sub Write(ByVal data As String)
            Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(data)
            writer.Write(bytes, 0, bytes.Length)
            writer.Flush()
        End Sub

        'what has arrived since the last call
        Public Function ReadExisting() As String
            SyncLock received
                ReadExisting = received.ToString()
                received.Length = 0
            End SyncLock
        End Function

        Private Sub Receive(ByVal stream As Object)
            Dim buffer(255) As Byte
            Do
                Dim count As Integer
                Try
                    count = CType(stream, FileStream).Read(buffer, 0, buffer.Length)
                Catch ex As Exception
                    'the other end went away, or the port was closed
                    Exit Do
                End Try
                If count = 0 Or Not IsOpen Then Exit Do
                SyncLock received
                    received.Append(Text.Encoding.ASCII.GetString(buffer, 0, count))
                End SyncLock
                RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs)
                'a port opened again has a new reader: this thread, blocked in Read until now, stops
                If stream IsNot reader Then Exit Do
            Loop
        End Sub

        'the form's components dispose of the port: it closes
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
