Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as My.Application does and reaches its private fields and handlers.
''' </summary>
Public Module TestForm

    ''' <summary>
    ''' The folder of Form1's assembly, where slots.mdb and slots.sql are read from and written to.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(MyLucky7.Form1).Assembly.Location)

    ''' <summary>Makes a new database from slots.sql at path (the program's slots.mdb when none is given).</summary>
    Public Function FreshDatabase(Optional ByVal path As String = Nothing) As String
        If path Is Nothing Then path = IO.Path.Combine(Folder, "slots.mdb")
        ' File.Delete doesn't throw for a missing file; removing the file makes the script run on
        ' an empty database.
        IO.File.Delete(path)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            connection.Open()
            ' The whole slots.sql script goes in as one command text.
            Using command As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(Folder, "slots.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        Return path
    End Function

    ''' <summary>One value read back from the database at path.</summary>
    Public Function Query(ByVal path As String, ByVal sql As String) As Object
        ' A new connection is opened on each call, so it reads what the form has already written.
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                ' Returns the first column of the first row: SQLite integers come back as Long
                ' (hence 7L in the asserts), and NULL comes back as DBNull.Value.
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function Start(Optional ByVal fresh As Boolean = True) As MyLucky7.Form1
        If fresh Then FreshDatabase()
        Dim app As New MyLucky7.My.MyApplication()
        ' OnCreateMainForm and MainForm are non-public, so reflection builds Form1 as startup
        ' would, without running the application's message loop.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As MyLucky7.Form1 = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing)
        form.Show()
        ' Lets the messages queued by showing the form run before the caller looks at it.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Runs a handler of the form, closing the message box it shows.</summary>
    Public Sub RunClosingMessages(ByVal form As Object, ByVal name As String)
        ' A WinForms Timer ticks on this thread even while a modal message box runs its own loop,
        ' and each tick closes every open form except the one under test.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' A copy of OpenForms is used, since closing a form changes
                                    ' that collection.
                                    For Each other As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                        If other IsNot form Then other.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            Run(form, name, form, EventArgs.Empty)
        Finally
            closer.Dispose()
        End Try
    End Sub

    ''' <summary>Starts the program and agrees to the licence (Button33).</summary>
    Public Function StartAgreed() As MyLucky7.Form1
        Dim form = Start()
        form.Button33.PerformClick()
        Return form
    End Function

    ''' <summary>Lets the form's timers and events run for the time given, or until done says so.</summary>
    Public Sub Pump(ByVal milliseconds As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim limit = Now.AddMilliseconds(milliseconds)
        ' done is checked before each pass, but the loop can also end on the time limit, so
        ' callers check done again afterwards.
        Do While Now < limit AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Function GetField(ByVal form As Object, ByVal name As String) As Object
        Return FieldOf(form, name).GetValue(form)
    End Function

    Public Sub SetField(ByVal form As Object, ByVal name As String, ByVal value As Object)
        FieldOf(form, name).SetValue(form, value)
    End Sub

    Public Function Run(ByVal form As Object, ByVal name As String, ParamArray args() As Object) As Object
        ' Finds the method by name among public and non-public instance methods and invokes it
        ' with args.
        Return form.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, args)
    End Function

    Private Function FieldOf(ByVal form As Object, ByVal name As String) As FieldInfo
        ' IgnoreCase lets a field be named in any letter case.
        Return form.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
    End Function
End Module
