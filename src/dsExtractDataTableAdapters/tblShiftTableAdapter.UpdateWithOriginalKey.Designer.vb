Namespace dsExtractDataTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPriority, Deleted, BreakTime, EnableIgnore, ExcessTime, EnableExcess, Original_idxShift, Original_ptrCustomShift, Original_NameShift, Original_EnableLunches, Original_EnableAuto, Original_AutoShiftLen, Original_AutoTimeTilLunch, Original_AutoLunchLen, Original_EnableMon, Original_EnableTue, Original_EnableWed, Original_EnableThu, Original_EnableFri, Original_EnableSat, Original_EnableSun, Original_BeginMon, Original_BeginTue, Original_BeginWed, Original_BeginThu, Original_BeginFri, Original_BeginSat, Original_BeginSun, Original_EndMon, Original_EndTue, Original_EndWed, Original_EndThu, Original_EndFri, Original_EndSat, Original_EndSun, Original_LunchBeginMon, Original_LunchBeginTue, Original_LunchBeginWed, Original_LunchBeginThu, Original_LunchBeginFri, Original_LunchBeginSat, Original_LunchBeginSun, Original_LunchEndMon, Original_LunchEndTue, Original_LunchEndWed, Original_LunchEndThu, Original_LunchEndFri, Original_LunchEndSat, Original_LunchEndSun, Original_DayBoundary, Original_SnapInBeforeEnable, Original_SnapInBeforeTime, Original_SnapInAfterEnable, Original_SnapInAfterTime, Original_SnapOutBeforeEnable, Original_SnapOutBeforeTime, Original_SnapOutAfterEnable, Original_SnapOutAfterTime, Original_SnapLunchInBeforeEnable, Original_SnapLunchInBeforeTime, Original_SnapLunchInAfterEnable, Original_SnapLunchInAfterTime, Original_SnapLunchOutBeforeEnable, Original_SnapLunchOutBeforeTime, Original_SnapLunchOutAfterEnable, Original_SnapLunchOutAfterTime, Original_InEarlyEnable, Original_InEarlyTime, Original_InLateEnable, Original_InLateTime, Original_OutEarlyEnable, Original_OutEarlyTime, Original_OutLateEnable, Original_OutLateTime, Original_LunchInEarlyEnable, Original_LunchInEarlyTime, Original_LunchInLateEnable, Original_LunchInLateTime, Original_LunchOutEarlyEnable, Original_LunchOutEarlyTime, Original_LunchOutLateEnable, Original_LunchOutLateTime, Original_SortPriority, Original_Deleted, Original_BreakTime, Original_EnableIgnore, Original_ExcessTime, Original_EnableExcess)
        End Function
    End Class
End Namespace
