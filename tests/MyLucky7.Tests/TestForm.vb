Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as My.Application does and reaches its private fields and handlers.
''' </summary>
Public Module TestForm

    Public Function Start() As MyLucky7.Form1
        Dim app As New MyLucky7.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As MyLucky7.Form1 = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function GetField(ByVal form As Object, ByVal name As String) As Object
        Return FieldOf(form, name).GetValue(form)
    End Function

    Public Sub SetField(ByVal form As Object, ByVal name As String, ByVal value As Object)
        FieldOf(form, name).SetValue(form, value)
    End Sub

    Public Function Run(ByVal form As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return form.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, args)
    End Function

    Private Function FieldOf(ByVal form As Object, ByVal name As String) As FieldInfo
        Return form.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
    End Function
End Module
