Option Strict Off
Option Explicit On

Namespace dsExtractDataTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal idxShift As Double,  _
                    ByVal ptrCustomShift As Global.System.Nullable(Of Integer),  _
                    ByVal NameShift As String,  _
                    ByVal EnableLunches As Boolean,  _
                    ByVal EnableAuto As Boolean,  _
                    ByVal AutoShiftLen As Global.System.Nullable(Of Date),  _
                    ByVal AutoTimeTilLunch As Global.System.Nullable(Of Date),  _
                    ByVal AutoLunchLen As Global.System.Nullable(Of Date),  _
                    ByVal EnableMon As Boolean,  _
                    ByVal EnableTue As Boolean,  _
                    ByVal EnableWed As Boolean,  _
                    ByVal EnableThu As Boolean,  _
                    ByVal EnableFri As Boolean,  _
                    ByVal EnableSat As Boolean,  _
                    ByVal EnableSun As Boolean,  _
                    ByVal BeginMon As Global.System.Nullable(Of Date),  _
                    ByVal BeginTue As Global.System.Nullable(Of Date),  _
                    ByVal BeginWed As Global.System.Nullable(Of Date),  _
                    ByVal BeginThu As Global.System.Nullable(Of Date),  _
                    ByVal BeginFri As Global.System.Nullable(Of Date),  _
                    ByVal BeginSat As Global.System.Nullable(Of Date),  _
                    ByVal BeginSun As Global.System.Nullable(Of Date),  _
                    ByVal EndMon As Global.System.Nullable(Of Date),  _
                    ByVal EndTue As Global.System.Nullable(Of Date),  _
                    ByVal EndWed As Global.System.Nullable(Of Date),  _
                    ByVal EndThu As Global.System.Nullable(Of Date),  _
                    ByVal EndFri As Global.System.Nullable(Of Date),  _
                    ByVal EndSat As Global.System.Nullable(Of Date),  _
                    ByVal EndSun As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginMon As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginTue As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginWed As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginThu As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginFri As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginSat As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginSun As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndMon As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndTue As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndWed As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndThu As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndFri As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndSat As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndSun As Global.System.Nullable(Of Date),  _
                    ByVal DayBoundary As Global.System.Nullable(Of Date),  _
                    ByVal SnapInBeforeEnable As Boolean,  _
                    ByVal SnapInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapInAfterEnable As Boolean,  _
                    ByVal SnapInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapOutBeforeEnable As Boolean,  _
                    ByVal SnapOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapOutAfterEnable As Boolean,  _
                    ByVal SnapOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchInBeforeEnable As Boolean,  _
                    ByVal SnapLunchInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchInAfterEnable As Boolean,  _
                    ByVal SnapLunchInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal SnapLunchOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchOutAfterEnable As Boolean,  _
                    ByVal SnapLunchOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal InEarlyEnable As Boolean,  _
                    ByVal InEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal InLateEnable As Boolean,  _
                    ByVal InLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal OutEarlyEnable As Boolean,  _
                    ByVal OutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal OutLateEnable As Boolean,  _
                    ByVal OutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchInEarlyEnable As Boolean,  _
                    ByVal LunchInEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchInLateEnable As Boolean,  _
                    ByVal LunchInLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchOutEarlyEnable As Boolean,  _
                    ByVal LunchOutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchOutLateEnable As Boolean,  _
                    ByVal LunchOutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal SortPriority As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal BreakTime As Global.System.Nullable(Of Short),  _
                    ByVal EnableIgnore As Boolean,  _
                    ByVal ExcessTime As Global.System.Nullable(Of Short),  _
                    ByVal EnableExcess As Boolean,  _
                    ByVal Original_idxShift As Double,  _
                    ByVal Original_ptrCustomShift As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NameShift As String,  _
                    ByVal Original_EnableLunches As Boolean,  _
                    ByVal Original_EnableAuto As Boolean,  _
                    ByVal Original_AutoShiftLen As Global.System.Nullable(Of Date),  _
                    ByVal Original_AutoTimeTilLunch As Global.System.Nullable(Of Date),  _
                    ByVal Original_AutoLunchLen As Global.System.Nullable(Of Date),  _
                    ByVal Original_EnableMon As Boolean,  _
                    ByVal Original_EnableTue As Boolean,  _
                    ByVal Original_EnableWed As Boolean,  _
                    ByVal Original_EnableThu As Boolean,  _
                    ByVal Original_EnableFri As Boolean,  _
                    ByVal Original_EnableSat As Boolean,  _
                    ByVal Original_EnableSun As Boolean,  _
                    ByVal Original_BeginMon As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginTue As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginWed As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginThu As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginFri As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginSat As Global.System.Nullable(Of Date),  _
                    ByVal Original_BeginSun As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndMon As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndTue As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndWed As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndThu As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndFri As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndSat As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndSun As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginMon As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginTue As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginWed As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginThu As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginFri As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginSat As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchBeginSun As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndMon As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndTue As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndWed As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndThu As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndFri As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndSat As Global.System.Nullable(Of Date),  _
                    ByVal Original_LunchEndSun As Global.System.Nullable(Of Date),  _
                    ByVal Original_DayBoundary As Global.System.Nullable(Of Date),  _
                    ByVal Original_SnapInBeforeEnable As Boolean,  _
                    ByVal Original_SnapInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapInAfterEnable As Boolean,  _
                    ByVal Original_SnapInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapOutBeforeEnable As Boolean,  _
                    ByVal Original_SnapOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapOutAfterEnable As Boolean,  _
                    ByVal Original_SnapOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapLunchInBeforeEnable As Boolean,  _
                    ByVal Original_SnapLunchInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapLunchInAfterEnable As Boolean,  _
                    ByVal Original_SnapLunchInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal Original_SnapLunchOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SnapLunchOutAfterEnable As Boolean,  _
                    ByVal Original_SnapLunchOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InEarlyEnable As Boolean,  _
                    ByVal Original_InEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InLateEnable As Boolean,  _
                    ByVal Original_InLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OutEarlyEnable As Boolean,  _
                    ByVal Original_OutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OutLateEnable As Boolean,  _
                    ByVal Original_OutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LunchInEarlyEnable As Boolean,  _
                    ByVal Original_LunchInEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LunchInLateEnable As Boolean,  _
                    ByVal Original_LunchInLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LunchOutEarlyEnable As Boolean,  _
                    ByVal Original_LunchOutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LunchOutLateEnable As Boolean,  _
                    ByVal Original_LunchOutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SortPriority As Integer,  _
                    ByVal Original_Deleted As Boolean,  _
                    ByVal Original_BreakTime As Global.System.Nullable(Of Short),  _
                    ByVal Original_EnableIgnore As Boolean,  _
                    ByVal Original_ExcessTime As Global.System.Nullable(Of Short),  _
                    ByVal Original_EnableExcess As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idxShift,Double)
            If (ptrCustomShift.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ptrCustomShift.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NameShift Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NameShift,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EnableLunches,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EnableAuto,Boolean)
            If (AutoShiftLen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AutoShiftLen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AutoTimeTilLunch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AutoTimeTilLunch.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AutoLunchLen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AutoLunchLen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EnableMon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EnableTue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EnableWed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EnableThu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EnableFri,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EnableSat,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(EnableSun,Boolean)
            If (BeginMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BeginMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (BeginTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BeginTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BeginWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BeginWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (BeginThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BeginThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BeginFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(BeginFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (BeginSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(BeginSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (BeginSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(BeginSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EndMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EndMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EndTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(EndTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EndWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(EndWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EndThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(EndThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (EndFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(EndFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (EndSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(EndSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (EndSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(EndSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(LunchBeginMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LunchBeginTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(LunchBeginWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(LunchBeginThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(LunchBeginFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(LunchBeginSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(LunchBeginSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (LunchEndMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(LunchEndMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (LunchEndTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(LunchEndTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LunchEndWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(LunchEndWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LunchEndThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(LunchEndThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LunchEndFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(LunchEndFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(LunchEndSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(LunchEndSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DayBoundary.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DayBoundary.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SnapInBeforeEnable,Boolean)
            If (SnapInBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SnapInBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SnapInAfterEnable,Boolean)
            If (SnapInAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SnapInAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SnapOutBeforeEnable,Boolean)
            If (SnapOutBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SnapOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(SnapOutAfterEnable,Boolean)
            If (SnapOutAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(SnapOutAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SnapLunchInBeforeEnable,Boolean)
            If (SnapLunchInBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(SnapLunchInBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(SnapLunchInAfterEnable,Boolean)
            If (SnapLunchInAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(SnapLunchInAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(SnapLunchOutBeforeEnable,Boolean)
            If (SnapLunchOutBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(SnapLunchOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(SnapLunchOutAfterEnable,Boolean)
            If (SnapLunchOutAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SnapLunchOutAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(InEarlyEnable,Boolean)
            If (InEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(InEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(InLateEnable,Boolean)
            If (InLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(InLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(OutEarlyEnable,Boolean)
            If (OutEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(OutEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(OutLateEnable,Boolean)
            If (OutLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(OutLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(LunchInEarlyEnable,Boolean)
            If (LunchInEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(LunchInEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(LunchInLateEnable,Boolean)
            If (LunchInLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(LunchInLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(LunchOutEarlyEnable,Boolean)
            If (LunchOutEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(LunchOutEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(LunchOutLateEnable,Boolean)
            If (LunchOutLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(LunchOutLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(SortPriority,Integer)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Deleted,Boolean)
            If (BreakTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(BreakTime.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(EnableIgnore,Boolean)
            If (ExcessTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ExcessTime.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(EnableExcess,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_idxShift,Double)
            If (Original_ptrCustomShift.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ptrCustomShift.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_NameShift Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_NameShift,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_EnableLunches,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_EnableAuto,Boolean)
            If (Original_AutoShiftLen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_AutoShiftLen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_AutoTimeTilLunch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_AutoTimeTilLunch.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_AutoLunchLen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_AutoLunchLen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_EnableMon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_EnableTue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_EnableWed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_EnableThu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_EnableFri,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_EnableSat,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_EnableSun,Boolean)
            If (Original_BeginMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_BeginMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_BeginTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_BeginWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_BeginThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_BeginFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BeginSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_BeginSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_BeginSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_EndMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_EndMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_EndTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_EndTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_EndWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_EndWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_EndThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_EndThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_EndFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_EndFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_EndSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_EndSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_EndSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_EndSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_LunchBeginMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_LunchBeginTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_LunchBeginWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_LunchBeginThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_LunchBeginFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_LunchBeginSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchBeginSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_LunchBeginSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndMon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_LunchEndMon.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndTue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_LunchEndTue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndWed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_LunchEndWed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndThu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_LunchEndThu.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndFri.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_LunchEndFri.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_LunchEndSat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_LunchEndSun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_LunchEndSun.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_DayBoundary.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_DayBoundary.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_SnapInBeforeEnable,Boolean)
            If (Original_SnapInBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_SnapInBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_SnapInAfterEnable,Boolean)
            If (Original_SnapInAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_SnapInAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_SnapOutBeforeEnable,Boolean)
            If (Original_SnapOutBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_SnapOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_SnapOutAfterEnable,Boolean)
            If (Original_SnapOutAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_SnapOutAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_SnapLunchInBeforeEnable,Boolean)
            If (Original_SnapLunchInBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_SnapLunchInBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_SnapLunchInAfterEnable,Boolean)
            If (Original_SnapLunchInAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_SnapLunchInAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_SnapLunchOutBeforeEnable,Boolean)
            If (Original_SnapLunchOutBeforeTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_SnapLunchOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_SnapLunchOutAfterEnable,Boolean)
            If (Original_SnapLunchOutAfterTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_SnapLunchOutAfterTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_InEarlyEnable,Boolean)
            If (Original_InEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_InEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_InLateEnable,Boolean)
            If (Original_InLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_InLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_OutEarlyEnable,Boolean)
            If (Original_OutEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_OutEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_OutLateEnable,Boolean)
            If (Original_OutLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_OutLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_LunchInEarlyEnable,Boolean)
            If (Original_LunchInEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_LunchInEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_LunchInLateEnable,Boolean)
            If (Original_LunchInLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_LunchInLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_LunchOutEarlyEnable,Boolean)
            If (Original_LunchOutEarlyTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_LunchOutEarlyTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_LunchOutLateEnable,Boolean)
            If (Original_LunchOutLateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_LunchOutLateTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_SortPriority,Integer)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Deleted,Boolean)
            If (Original_BreakTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_BreakTime.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_EnableIgnore,Boolean)
            If (Original_ExcessTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_ExcessTime.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_EnableExcess,Boolean)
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
