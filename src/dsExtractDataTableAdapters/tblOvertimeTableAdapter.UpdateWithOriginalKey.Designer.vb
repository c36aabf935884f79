Option Strict Off
Option Explicit On

Namespace dsExtractDataTableAdapters
    
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal NameOvertime As String,  _
                    ByVal IncludeVacation As Boolean,  _
                    ByVal IncludeSick As Boolean,  _
                    ByVal IncludeHoliday As Boolean,  _
                    ByVal IncludePTO As Boolean,  _
                    ByVal IncludeJury As Boolean,  _
                    ByVal IncludeBereavement As Boolean,  _
                    ByVal Rate1Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayDate1 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate1 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours1 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment1 As String,  _
                    ByVal OtherDayDate2 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate2 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours2 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment2 As String,  _
                    ByVal OtherDayDate3 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate3 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours3 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment3 As String,  _
                    ByVal OtherDayDate4 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate4 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours4 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment4 As String,  _
                    ByVal OtherDayDate5 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate5 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours5 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment5 As String,  _
                    ByVal OtherDayDate6 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate6 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours6 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment6 As String,  _
                    ByVal OtherDayDate7 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate7 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours7 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment7 As String,  _
                    ByVal OtherDayDate8 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate8 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours8 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment8 As String,  _
                    ByVal OtherDayDate9 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate9 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours9 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment9 As String,  _
                    ByVal OtherDayDate10 As Global.System.Nullable(Of Date),  _
                    ByVal OtherDayRate10 As Global.System.Nullable(Of Double),  _
                    ByVal OtherDayHours10 As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDayComment10 As String,  _
                    ByVal SortPriority As Integer,  _
                    ByVal Original_idxOvertime As Double,  _
                    ByVal Original_NameOvertime As String,  _
                    ByVal Original_IncludeVacation As Boolean,  _
                    ByVal Original_IncludeSick As Boolean,  _
                    ByVal Original_IncludeHoliday As Boolean,  _
                    ByVal Original_IncludePTO As Boolean,  _
                    ByVal Original_IncludeJury As Boolean,  _
                    ByVal Original_IncludeBereavement As Boolean,  _
                    ByVal Original_Rate1Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate1DayEnable As Boolean,  _
                    ByVal Original_Rate1DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1WeekEnable As Boolean,  _
                    ByVal Original_Rate1WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1HolidayEnable As Boolean,  _
                    ByVal Original_Rate1HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate17thDayEnable As Boolean,  _
                    ByVal Original_Rate17thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate16thDayEnable As Boolean,  _
                    ByVal Original_Rate16thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1SatEnable As Boolean,  _
                    ByVal Original_Rate1SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1SunEnable As Boolean,  _
                    ByVal Original_Rate1SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate2DayEnable As Boolean,  _
                    ByVal Original_Rate2DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2WeekEnable As Boolean,  _
                    ByVal Original_Rate2WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2HolidayEnable As Boolean,  _
                    ByVal Original_Rate2HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate27thDayEnable As Boolean,  _
                    ByVal Original_Rate27thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate26thDayEnable As Boolean,  _
                    ByVal Original_Rate26thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2SatEnable As Boolean,  _
                    ByVal Original_Rate2SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2SunEnable As Boolean,  _
                    ByVal Original_Rate2SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate3DayEnable As Boolean,  _
                    ByVal Original_Rate3DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3WeekEnable As Boolean,  _
                    ByVal Original_Rate3WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3HolidayEnable As Boolean,  _
                    ByVal Original_Rate3HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate37thDayEnable As Boolean,  _
                    ByVal Original_Rate37thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate36thDayEnable As Boolean,  _
                    ByVal Original_Rate36thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3SatEnable As Boolean,  _
                    ByVal Original_Rate3SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3SunEnable As Boolean,  _
                    ByVal Original_Rate3SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayDate1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment1 As String,  _
                    ByVal Original_OtherDayDate2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment2 As String,  _
                    ByVal Original_OtherDayDate3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment3 As String,  _
                    ByVal Original_OtherDayDate4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment4 As String,  _
                    ByVal Original_OtherDayDate5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment5 As String,  _
                    ByVal Original_OtherDayDate6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment6 As String,  _
                    ByVal Original_OtherDayDate7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment7 As String,  _
                    ByVal Original_OtherDayDate8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment8 As String,  _
                    ByVal Original_OtherDayDate9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment9 As String,  _
                    ByVal Original_OtherDayDate10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherDayRate10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_OtherDayHours10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherDayComment10 As String,  _
                    ByVal Original_SortPriority As Integer) As Integer
            Return Me.Update(Original_idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, OtherDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, OtherDayDate3, OtherDayRate3, OtherDayHours3, OtherDayComment3, OtherDayDate4, OtherDayRate4, OtherDayHours4, OtherDayComment4, OtherDayDate5, OtherDayRate5, OtherDayHours5, OtherDayComment5, OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, OtherDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, OtherDayDate8, OtherDayRate8, OtherDayHours8, OtherDayComment8, OtherDayDate9, OtherDayRate9, OtherDayHours9, OtherDayComment9, OtherDayDate10, OtherDayRate10, OtherDayHours10, OtherDayComment10, SortPriority, Original_idxOvertime, Original_NameOvertime, Original_IncludeVacation, Original_IncludeSick, Original_IncludeHoliday, Original_IncludePTO, Original_IncludeJury, Original_IncludeBereavement, Original_Rate1Multiplier, Original_Rate1DayEnable, Original_Rate1DayHours, Original_Rate1WeekEnable, Original_Rate1WeekHours, Original_Rate1HolidayEnable, Original_Rate1HolidayHours, Original_Rate17thDayEnable, Original_Rate17thDayHours, Original_Rate16thDayEnable, Original_Rate16thDayHours, Original_Rate1SatEnable, Original_Rate1SatHours, Original_Rate1SunEnable, Original_Rate1SunHours, Original_Rate2Multiplier, Original_Rate2DayEnable, Original_Rate2DayHours, Original_Rate2WeekEnable, Original_Rate2WeekHours, Original_Rate2HolidayEnable, Original_Rate2HolidayHours, Original_Rate27thDayEnable, Original_Rate27thDayHours, Original_Rate26thDayEnable, Original_Rate26thDayHours, Original_Rate2SatEnable, Original_Rate2SatHours, Original_Rate2SunEnable, Original_Rate2SunHours, Original_Rate3Multiplier, Original_Rate3DayEnable, Original_Rate3DayHours, Original_Rate3WeekEnable, Original_Rate3WeekHours, Original_Rate3HolidayEnable, Original_Rate3HolidayHours, Original_Rate37thDayEnable, Original_Rate37thDayHours, Original_Rate36thDayEnable, Original_Rate36thDayHours, Original_Rate3SatEnable, Original_Rate3SatHours, Original_Rate3SunEnable, Original_Rate3SunHours, Original_OtherDayDate1, Original_OtherDayRate1, Original_OtherDayHours1, Original_OtherDayComment1, Original_OtherDayDate2, Original_OtherDayRate2, Original_OtherDayHours2, Original_OtherDayComment2, Original_OtherDayDate3, Original_OtherDayRate3, Original_OtherDayHours3, Original_OtherDayComment3, Original_OtherDayDate4, Original_OtherDayRate4, Original_OtherDayHours4, Original_OtherDayComment4, Original_OtherDayDate5, Original_OtherDayRate5, Original_OtherDayHours5, Original_OtherDayComment5, Original_OtherDayDate6, Original_OtherDayRate6, Original_OtherDayHours6, Original_OtherDayComment6, Original_OtherDayDate7, Original_OtherDayRate7, Original_OtherDayHours7, Original_OtherDayComment7, Original_OtherDayDate8, Original_OtherDayRate8, Original_OtherDayHours8, Original_OtherDayComment8, Original_OtherDayDate9, Original_OtherDayRate9, Original_OtherDayHours9, Original_OtherDayComment9, Original_OtherDayDate10, Original_OtherDayRate10, Original_OtherDayHours10, Original_OtherDayComment10, Original_SortPriority)
        End Function
    End Class
End Namespace
