Imports System.Data.OleDb

Namespace slotsDataSetTableAdapters

    ''' <summary>
    ''' The Insert and Update commands of the settingsTableAdapter classes. Their parameters line up
    ''' with the indexes Insert and Update set: one a column, in the order of Columns; for Update,
    ''' then the original id and, for each column, an is-null flag and the original value.
    ''' </summary>
    Friend Module settingsCommands

        ''' <summary>
        ''' The order of these 52 names is the parameter order of both commands when they are built
        ''' from this list. So Insert's index 0 takes admin_password and index 51 takes
        ''' hopper_error_char.
        ''' </summary>
        Friend ReadOnly Columns() As String = {"admin_password", _
            "reel1_number_of_0", "reel1_number_of_1", "reel1_number_of_2", "reel1_number_of_3", "reel1_number_of_4", "reel1_number_of_5", "reel1_number_of_6", "reel1_number_of_7", "reel1_number_of_8", "reel1_number_of_9", _
            "reel2_number_of_0", "reel2_number_of_1", "reel2_number_of_2", "reel2_number_of_3", "reel2_number_of_4", "reel2_number_of_5", "reel2_number_of_6", "reel2_number_of_7", "reel2_number_of_8", "reel2_number_of_9", _
            "reel3_number_of_0", "reel3_number_of_1", "reel3_number_of_2", "reel3_number_of_3", "reel3_number_of_4", "reel3_number_of_5", "reel3_number_of_6", "reel3_number_of_7", "reel3_number_of_8", "reel3_number_of_9", _
            "spins", "total_kitty", "credits", "event_logging", "threshold_low", "threshold_high", "spin_factor", "spin_speed", "immediate_pay", "use_nag", "mode", _
            "enable_keyboard", "enable_buttons", "monitor_hopper", "use_com_port", "com_port", "heartbeat_char", "heartbeat_interval", "coin_inserted_char", "coin_ejected_char", "hopper_error_char"}

        ''' <summary>
        ''' Emits one ? per given column, so the VALUES list always matches the column list. For
        ''' {"spins", "credits"} the text is INSERT INTO settings (spins, credits) VALUES (?, ?),
        ''' with two parameters for the caller to fill by index.
        ''' </summary>
        Friend Function InsertCommand(ByVal connection As OleDbConnection, ByVal columns() As String) As OleDbCommand
            Dim marks(columns.Length - 1) As String
            For i As Integer = 0 To columns.Length - 1
                marks(i) = "?"
            Next
            Return WithParameters(New OleDbCommand("INSERT INTO settings (" & Join(columns, ", ") & ") VALUES (" & Join(marks, ", ") & ")", connection), columns.Length)
        End Function

        Friend Function UpdateCommand(ByVal connection As OleDbConnection, ByVal columns() As String) As OleDbCommand
            Dim sets(columns.Length - 1), checks(columns.Length - 1) As String
            For i As Integer = 0 To columns.Length - 1
                sets(i) = columns(i) & " = ?"
                ' A plain column = ? is never true when both sides are NULL. So the first ? takes
                ' a flag that is 1 when the original value was null, and the row then matches
                ' through IS NULL instead.
                checks(i) = "((? = 1 AND " & columns(i) & " IS NULL) OR (" & columns(i) & " = ?))"
            Next
            ' Parameters are counted by place: n in SET, one for id, then two per column in the
            ' checks. The full Columns list of 52 gives 52 × 3 + 1 = 157.
            Return WithParameters(New OleDbCommand("UPDATE settings SET " & Join(sets, ", ") & " WHERE ((id = ?) AND " & Join(checks, " AND ") & ")", connection), columns.Length * 3 + 1)
        End Function

        ''' <summary>
        ''' Adds the parameters with no value set, so the callers can assign each one by its index.
        ''' </summary>
        Private Function WithParameters(ByVal command As OleDbCommand, ByVal count As Integer) As OleDbCommand
            For i As Integer = 1 To count
                command.Parameters.Add(New OleDbParameter)
            Next
            Return command
        End Function
    End Module
End Namespace
