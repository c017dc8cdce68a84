''' <summary>
''' Checks the settings table adapters of two generated data sets against a fresh slots.mdb. Insert
''' and Update are called late-bound, with arguments that Values builds from each method's own
''' parameter list, so the tests never spell out the columns. Each write is read back with plain SQL
''' through Query, where SQLite integers arrive as Long.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub SettingsAdapterInsertsThenUpdatesARow()
        Dim path = TestForm.FreshDatabase()
        Dim adapter As New MyLucky7.slotsDataSetTableAdapters.settingsTableAdapter
        ' Strings become "54321" and numbers become 7, so admin_password and spin_speed both take
        ' these two values.
        Dim row = Values(GetType(MyLucky7.slotsDataSetTableAdapters.settingsTableAdapter).GetMethod("Insert"), "54321", 7)
        Assert.Equal(1, CallByName(adapter, "Insert", CallType.Method, row))
        ' The fresh database already holds row 1 (its password "12345" is checked below), so the
        ' inserted row has the highest id.
        Dim id = Query(path, "SELECT max(id) FROM settings")
        Assert.Equal("54321", Query(path, "SELECT admin_password FROM settings WHERE id=" & id))
        Assert.Equal(7L, Query(path, "SELECT spin_speed FROM settings WHERE id=" & id))

        ' the new values, the original id, then each column's is-null flag and original value
        Dim update = Values(GetType(MyLucky7.slotsDataSetTableAdapters.settingsTableAdapter).GetMethod("Update"), "99999", 8)
        ' Query returned a Long, so the id is converted first; it goes right after the new values,
        ' and the inserted values follow as the originals, replacing Values' filler in those
        ' slots.
        update(row.Length) = CInt(id)
        Array.Copy(row, 0, update, row.Length + 1, row.Length)
        Assert.Equal(1, CallByName(adapter, "Update", CallType.Method, update))
        Assert.Equal("99999", Query(path, "SELECT admin_password FROM settings WHERE id=" & id))
        ' A numeric column other than spin_speed also reads 8, so the update wrote the filler
        ' number into it.
        Assert.Equal(8L, Query(path, "SELECT reel3_number_of_9 FROM settings WHERE id=" & id))
        ' Row 1 keeps its password, so the update touched only the row with the given id.
        Assert.Equal("12345", Query(path, "SELECT admin_password FROM settings WHERE id=1"))
    End Sub

    <Fact>
    Public Sub SettingsAdapterWithoutSpinSpeedInserts()
        Dim path = TestForm.FreshDatabase()
        Dim adapter As New MyLucky7.slotsDataSet2TableAdapters.settingsTableAdapter
        Dim row = Values(GetType(MyLucky7.slotsDataSet2TableAdapters.settingsTableAdapter).GetMethod("Insert"), "24680", 3)
        Assert.Equal(1, CallByName(adapter, "Insert", CallType.Method, row))
        Assert.Equal(3L, Query(path, "SELECT heartbeat_interval FROM settings WHERE admin_password='24680'"))
        ' The adapter from slotsDataSet2 sets heartbeat_interval but leaves spin_speed empty, so
        ' that column reads back as DBNull.Value.
        Assert.Equal(DBNull.Value, Query(path, "SELECT spin_speed FROM settings WHERE admin_password='24680'"))
    End Sub

    ''' <summary>A value for each parameter of the method: text, number or True by its type.</summary>
    Private Shared Function Values(ByVal method As Reflection.MethodInfo, ByVal text As String, ByVal number As Integer) As Object()
        Dim parameters = method.GetParameters()
        Dim result(parameters.Length - 1) As Object
        For i = 0 To parameters.Length - 1
            If parameters(i).ParameterType Is GetType(String) Then
                ' A string parameter named mode gets "N" instead of the text.
                result(i) = If(parameters(i).Name = "mode", "N", text)
            ElseIf parameters(i).ParameterType Is GetType(Boolean) Then
                result(i) = True
            Else
                result(i) = number
            End If
        Next
        Return result
    End Function
End Class
