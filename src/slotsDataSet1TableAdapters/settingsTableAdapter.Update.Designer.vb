Option Strict Off
Option Explicit On

Namespace slotsDataSet1TableAdapters
    
    Partial Public Class settingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal hopper_error_char As String,  _
                    ByVal Original_id As Integer,  _
                    ByVal Original_admin_password As String,  _
                    ByVal Original_reel1_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel1_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel2_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_0 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_reel3_number_of_9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_spins As Global.System.Nullable(Of Integer),  _
                    ByVal Original_total_kitty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_credits As Global.System.Nullable(Of Integer),  _
                    ByVal Original_event_logging As Boolean,  _
                    ByVal Original_threshold_low As Global.System.Nullable(Of Integer),  _
                    ByVal Original_threshold_high As Global.System.Nullable(Of Integer),  _
                    ByVal Original_spin_factor As Global.System.Nullable(Of Integer),  _
                    ByVal Original_spin_speed As Global.System.Nullable(Of Integer),  _
                    ByVal Original_immediate_pay As Boolean,  _
                    ByVal Original_use_nag As Boolean,  _
                    ByVal Original_mode As String,  _
                    ByVal Original_enable_keyboard As Boolean,  _
                    ByVal Original_enable_buttons As Boolean,  _
                    ByVal Original_monitor_hopper As Boolean,  _
                    ByVal Original_use_com_port As Boolean,  _
                    ByVal Original_com_port As String,  _
                    ByVal Original_heartbeat_char As String,  _
                    ByVal Original_heartbeat_interval As Global.System.Nullable(Of Integer),  _
                    ByVal Original_coin_inserted_char As String,  _
                    ByVal Original_coin_ejected_char As String,  _
                    ByVal Original_hopper_error_char As String) As Integer
            If (admin_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(admin_password,String)
            End If
            If (reel1_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(reel1_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(reel1_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(reel1_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(reel1_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(reel1_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(reel1_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(reel1_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(reel1_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(reel1_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (reel1_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(reel1_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(reel2_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(reel2_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(reel2_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(reel2_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(reel2_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(reel2_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(reel2_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(reel2_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(reel2_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (reel2_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(reel2_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(reel3_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(reel3_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(reel3_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(reel3_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(reel3_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(reel3_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(reel3_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(reel3_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(reel3_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (reel3_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(reel3_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (spins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(spins.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (total_kitty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(total_kitty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (credits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(credits.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(event_logging,Boolean)
            If (threshold_low.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(threshold_low.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (threshold_high.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(threshold_high.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (spin_factor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(spin_factor.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (spin_speed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(spin_speed.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(immediate_pay,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(use_nag,Boolean)
            If (mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(mode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(enable_keyboard,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(enable_buttons,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(monitor_hopper,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(use_com_port,Boolean)
            If (com_port Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(com_port,String)
            End If
            If (heartbeat_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(heartbeat_char,String)
            End If
            If (heartbeat_interval.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(heartbeat_interval.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (coin_inserted_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(coin_inserted_char,String)
            End If
            If (coin_ejected_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(coin_ejected_char,String)
            End If
            If (hopper_error_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(hopper_error_char,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_id,Integer)
            If (Original_admin_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_admin_password,String)
            End If
            If (Original_reel1_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_reel1_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_reel1_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_reel1_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_reel1_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_reel1_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_reel1_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_reel1_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_reel1_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_reel1_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_reel1_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_reel1_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_reel2_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_reel2_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_reel2_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_reel2_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_reel2_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_reel2_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_reel2_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_reel2_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_reel2_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_reel2_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_reel2_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_reel3_number_of_0.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_reel3_number_of_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_reel3_number_of_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_reel3_number_of_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_reel3_number_of_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_reel3_number_of_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_reel3_number_of_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_reel3_number_of_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_reel3_number_of_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_reel3_number_of_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_reel3_number_of_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_spins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_spins.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_total_kitty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_total_kitty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_credits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_credits.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_event_logging,Boolean)
            If (Original_threshold_low.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_threshold_low.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_threshold_high.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_threshold_high.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_spin_factor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_spin_factor.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_spin_speed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_spin_speed.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_immediate_pay,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_use_nag,Boolean)
            If (Original_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_mode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_enable_keyboard,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_enable_buttons,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_monitor_hopper,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_use_com_port,Boolean)
            If (Original_com_port Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_com_port,String)
            End If
            If (Original_heartbeat_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_heartbeat_char,String)
            End If
            If (Original_heartbeat_interval.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_heartbeat_interval.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_coin_inserted_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_coin_inserted_char,String)
            End If
            If (Original_coin_ejected_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_coin_ejected_char,String)
            End If
            If (Original_hopper_error_char Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_hopper_error_char,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
