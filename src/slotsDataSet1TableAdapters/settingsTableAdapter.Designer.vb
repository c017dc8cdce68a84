Namespace slotsDataSet1TableAdapters
    
    Partial Public Class settingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
                    ByVal admin_password As String,  _
                    ByVal reel1_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal reel1_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal reel2_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal reel3_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal spins As Global.System.Nullable(Of Integer),  _
                    ByVal total_kitty As Global.System.Nullable(Of Integer),  _
                    ByVal credits As Global.System.Nullable(Of Integer),  _
                    ByVal event_logging As Boolean,  _
                    ByVal threshold_low As Global.System.Nullable(Of Integer),  _
                    ByVal threshold_high As Global.System.Nullable(Of Integer),  _
                    ByVal spin_factor As Global.System.Nullable(Of Integer),  _
                    ByVal spin_speed As Global.System.Nullable(Of Integer),  _
                    ByVal immediate_pay As Boolean,  _
                    ByVal use_nag As Boolean,  _
                    ByVal mode As String,  _
                    ByVal enable_keyboard As Boolean,  _
                    ByVal enable_buttons As Boolean,  _
                    ByVal monitor_hopper As Boolean,  _
                    ByVal use_com_port As Boolean,  _
                    ByVal com_port As String,  _
                    ByVal heartbeat_char As String,  _
                    ByVal heartbeat_interval As Global.System.Nullable(Of Integer),  _
                    ByVal coin_inserted_char As String,  _
                    ByVal coin_ejected_char As String,  _
                    ByVal hopper_error_char As String) As Integer
            If (admin_password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(admin_password, String)
            End If
            If (reel1_number_of_0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(reel1_number_of_0.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(reel1_number_of_1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(reel1_number_of_2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(reel1_number_of_3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(reel1_number_of_4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(reel1_number_of_5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(reel1_number_of_6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(reel1_number_of_7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(reel1_number_of_8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(reel1_number_of_9.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(reel2_number_of_0.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(reel2_number_of_1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(reel2_number_of_2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(reel2_number_of_3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(reel2_number_of_4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(reel2_number_of_5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(reel2_number_of_6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(reel2_number_of_7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(reel2_number_of_8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(reel2_number_of_9.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(reel3_number_of_0.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(reel3_number_of_1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(reel3_number_of_2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(reel3_number_of_3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(reel3_number_of_4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(reel3_number_of_5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(reel3_number_of_6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(reel3_number_of_7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(reel3_number_of_8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(reel3_number_of_9.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (spins.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(spins.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (total_kitty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(total_kitty.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (credits.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(credits.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(event_logging, Boolean)
            If (threshold_low.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(threshold_low.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (threshold_high.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(threshold_high.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (spin_factor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(spin_factor.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (spin_speed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(spin_speed.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(immediate_pay, Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(use_nag, Boolean)
            If (mode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(mode, String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(enable_keyboard, Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(enable_buttons, Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(monitor_hopper, Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(use_com_port, Boolean)
            If (com_port Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(com_port, String)
            End If
            If (heartbeat_char Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(heartbeat_char, String)
            End If
            If (heartbeat_interval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(heartbeat_interval.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (coin_inserted_char Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(coin_inserted_char, String)
            End If
            If (coin_ejected_char Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(coin_ejected_char, String)
            End If
            If (hopper_error_char Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(hopper_error_char, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim connection As New Global.System.Data.OleDb.OleDbConnection(Global.MyLucky7.My.MySettings.Default.slotsConnectionString1)
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Me._adapter.InsertCommand = Global.MyLucky7.slotsDataSetTableAdapters.settingsCommands.InsertCommand(connection, Global.MyLucky7.slotsDataSetTableAdapters.settingsCommands.Columns)
            Me._adapter.UpdateCommand = Global.MyLucky7.slotsDataSetTableAdapters.settingsCommands.UpdateCommand(connection, Global.MyLucky7.slotsDataSetTableAdapters.settingsCommands.Columns)
        End Sub
    End Class
    
End Namespace
