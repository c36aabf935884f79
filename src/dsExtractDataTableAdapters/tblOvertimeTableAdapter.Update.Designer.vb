Option Strict Off
Option Explicit On

Namespace dsExtractDataTableAdapters
    
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal idxOvertime As Double, ByVal NameOvertime As String, ByVal IncludeVacation As Boolean, ByVal IncludeSick As Boolean, ByVal IncludeHoliday As Boolean, ByVal IncludePTO As Boolean, ByVal IncludeJury As Boolean, ByVal IncludeBereavement As Boolean, ByVal Rate1Multiplier As Global.System.Nullable(Of Double), ByVal Rate1DayEnable As Boolean, ByVal Rate1DayHours As Global.System.Nullable(Of Integer), ByVal Rate1WeekEnable As Boolean, ByVal Rate1WeekHours As Global.System.Nullable(Of Integer), ByVal Rate1HolidayEnable As Boolean, ByVal Rate1HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate17thDayEnable As Boolean, ByVal Rate17thDayHours As Global.System.Nullable(Of Integer), ByVal Rate16thDayEnable As Boolean, ByVal Rate16thDayHours As Global.System.Nullable(Of Integer), ByVal Rate1SatEnable As Boolean, ByVal Rate1SatHours As Global.System.Nullable(Of Integer), ByVal Rate1SunEnable As Boolean, ByVal Rate1SunHours As Global.System.Nullable(Of Integer), ByVal Rate2Multiplier As Global.System.Nullable(Of Double), ByVal Rate2DayEnable As Boolean, ByVal Rate2DayHours As Global.System.Nullable(Of Integer), ByVal Rate2WeekEnable As Boolean, ByVal Rate2WeekHours As Global.System.Nullable(Of Integer), ByVal Rate2HolidayEnable As Boolean, ByVal Rate2HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate27thDayEnable As Boolean, ByVal Rate27thDayHours As Global.System.Nullable(Of Integer), ByVal Rate26thDayEnable As Boolean, ByVal Rate26thDayHours As Global.System.Nullable(Of Integer), ByVal Rate2SatEnable As Boolean, ByVal Rate2SatHours As Global.System.Nullable(Of Integer), ByVal Rate2SunEnable As Boolean, ByVal Rate2SunHours As Global.System.Nullable(Of Integer), ByVal Rate3Multiplier As Global.System.Nullable(Of Double), ByVal Rate3DayEnable As Boolean, ByVal Rate3DayHours As Global.System.Nullable(Of Integer), ByVal Rate3WeekEnable As Boolean, ByVal Rate3WeekHours As Global.System.Nullable(Of Integer), ByVal Rate3HolidayEnable As Boolean, ByVal Rate3HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate37thDayEnable As Boolean, ByVal Rate37thDayHours As Global.System.Nullable(Of Integer), ByVal Rate36thDayEnable As Boolean, ByVal Rate36thDayHours As Global.System.Nullable(Of Integer), ByVal Rate3SatEnable As Boolean, ByVal Rate3SatHours As Global.System.Nullable(Of Integer), ByVal Rate3SunEnable As Boolean, ByVal Rate3SunHours As Global.System.Nullable(Of Integer), ByVal OtherDayDate1 As Global.System.Nullable(Of Date), ByVal OtherDayRate1 As Global.System.Nullable(Of Double), ByVal OtherDayHours1 As Global.System.Nullable(Of Integer), ByVal OtherDayComment1 As String, ByVal OtherDayDate2 As Global.System.Nullable(Of Date), ByVal OtherDayRate2 As Global.System.Nullable(Of Double), ByVal OtherDayHours2 As Global.System.Nullable(Of Integer), ByVal OtherDayComment2 As String, ByVal OtherDayDate3 As Global.System.Nullable(Of Date), ByVal OtherDayRate3 As Global.System.Nullable(Of Double), ByVal OtherDayHours3 As Global.System.Nullable(Of Integer), ByVal OtherDayComment3 As String, ByVal OtherDayDate4 As Global.System.Nullable(Of Date), ByVal OtherDayRate4 As Global.System.Nullable(Of Double), ByVal OtherDayHours4 As Global.System.Nullable(Of Integer), ByVal OtherDayComment4 As String, ByVal OtherDayDate5 As Global.System.Nullable(Of Date), ByVal OtherDayRate5 As Global.System.Nullable(Of Double), ByVal OtherDayHours5 As Global.System.Nullable(Of Integer), ByVal OtherDayComment5 As String, ByVal OtherDayDate6 As Global.System.Nullable(Of Date), ByVal OtherDayRate6 As Global.System.Nullable(Of Double), ByVal OtherDayHours6 As Global.System.Nullable(Of Integer), ByVal OtherDayComment6 As String, ByVal OtherDayDate7 As Global.System.Nullable(Of Date), ByVal OtherDayRate7 As Global.System.Nullable(Of Double), ByVal OtherDayHours7 As Global.System.Nullable(Of Integer), ByVal OtherDayComment7 As String, ByVal OtherDayDate8 As Global.System.Nullable(Of Date), ByVal OtherDayRate8 As Global.System.Nullable(Of Double), ByVal OtherDayHours8 As Global.System.Nullable(Of Integer), ByVal OtherDayComment8 As String, ByVal OtherDayDate9 As Global.System.Nullable(Of Date), ByVal OtherDayRate9 As Global.System.Nullable(Of Double), ByVal OtherDayHours9 As Global.System.Nullable(Of Integer), ByVal OtherDayComment9 As String, ByVal OtherDayDate10 As Global.System.Nullable(Of Date), ByVal OtherDayRate10 As Global.System.Nullable(Of Double), ByVal OtherDayHours10 As Global.System.Nullable(Of Integer), ByVal OtherDayComment10 As String, ByVal SortPriority As Integer, ByVal Original_idxOvertime As Double, ByVal Original_NameOvertime As String, ByVal Original_IncludeVacation As Boolean, ByVal Original_IncludeSick As Boolean, ByVal Original_IncludeHoliday As Boolean, ByVal Original_IncludePTO As Boolean, ByVal Original_IncludeJury As Boolean, ByVal Original_IncludeBereavement As Boolean, ByVal Original_Rate1Multiplier As Global.System.Nullable(Of Double), ByVal Original_Rate1DayEnable As Boolean, ByVal Original_Rate1DayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate1WeekEnable As Boolean, ByVal Original_Rate1WeekHours As Global.System.Nullable(Of Integer), ByVal Original_Rate1HolidayEnable As Boolean, ByVal Original_Rate1HolidayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate17thDayEnable As Boolean, ByVal Original_Rate17thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate16thDayEnable As Boolean, ByVal Original_Rate16thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate1SatEnable As Boolean, ByVal Original_Rate1SatHours As Global.System.Nullable(Of Integer), ByVal Original_Rate1SunEnable As Boolean, ByVal Original_Rate1SunHours As Global.System.Nullable(Of Integer), ByVal Original_Rate2Multiplier As Global.System.Nullable(Of Double), ByVal Original_Rate2DayEnable As Boolean, ByVal Original_Rate2DayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate2WeekEnable As Boolean, ByVal Original_Rate2WeekHours As Global.System.Nullable(Of Integer), ByVal Original_Rate2HolidayEnable As Boolean, ByVal Original_Rate2HolidayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate27thDayEnable As Boolean, ByVal Original_Rate27thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate26thDayEnable As Boolean, ByVal Original_Rate26thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate2SatEnable As Boolean, ByVal Original_Rate2SatHours As Global.System.Nullable(Of Integer), ByVal Original_Rate2SunEnable As Boolean, ByVal Original_Rate2SunHours As Global.System.Nullable(Of Integer), ByVal Original_Rate3Multiplier As Global.System.Nullable(Of Double), ByVal Original_Rate3DayEnable As Boolean, ByVal Original_Rate3DayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate3WeekEnable As Boolean, ByVal Original_Rate3WeekHours As Global.System.Nullable(Of Integer), ByVal Original_Rate3HolidayEnable As Boolean, ByVal Original_Rate3HolidayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate37thDayEnable As Boolean, ByVal Original_Rate37thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate36thDayEnable As Boolean, ByVal Original_Rate36thDayHours As Global.System.Nullable(Of Integer), ByVal Original_Rate3SatEnable As Boolean, ByVal Original_Rate3SatHours As Global.System.Nullable(Of Integer), ByVal Original_Rate3SunEnable As Boolean, ByVal Original_Rate3SunHours As Global.System.Nullable(Of Integer), ByVal Original_OtherDayDate1 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate1 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours1 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment1 As String, ByVal Original_OtherDayDate2 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate2 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours2 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment2 As String, ByVal Original_OtherDayDate3 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate3 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours3 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment3 As String, ByVal Original_OtherDayDate4 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate4 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours4 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment4 As String, ByVal Original_OtherDayDate5 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate5 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours5 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment5 As String, ByVal Original_OtherDayDate6 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate6 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours6 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment6 As String, ByVal Original_OtherDayDate7 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate7 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours7 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment7 As String, ByVal Original_OtherDayDate8 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate8 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours8 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment8 As String, ByVal Original_OtherDayDate9 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate9 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours9 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment9 As String, ByVal Original_OtherDayDate10 As Global.System.Nullable(Of Date), ByVal Original_OtherDayRate10 As Global.System.Nullable(Of Double), ByVal Original_OtherDayHours10 As Global.System.Nullable(Of Integer), ByVal Original_OtherDayComment10 As String, ByVal Original_SortPriority As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idxOvertime,Double)
            If (NameOvertime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NameOvertime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IncludeVacation,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IncludeSick,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IncludeHoliday,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IncludePTO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IncludeJury,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IncludeBereavement,Boolean)
            If (Rate1Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Rate1DayEnable,Boolean)
            If (Rate1DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Rate1WeekEnable,Boolean)
            If (Rate1WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Rate1HolidayEnable,Boolean)
            If (Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Rate17thDayEnable,Boolean)
            If (Rate17thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Rate16thDayEnable,Boolean)
            If (Rate16thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Rate1SatEnable,Boolean)
            If (Rate1SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Rate1SunEnable,Boolean)
            If (Rate1SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rate2Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Rate2DayEnable,Boolean)
            If (Rate2DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Rate2WeekEnable,Boolean)
            If (Rate2WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Rate2HolidayEnable,Boolean)
            If (Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Rate27thDayEnable,Boolean)
            If (Rate27thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Rate26thDayEnable,Boolean)
            If (Rate26thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Rate2SatEnable,Boolean)
            If (Rate2SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Rate2SunEnable,Boolean)
            If (Rate2SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Rate3Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Rate3DayEnable,Boolean)
            If (Rate3DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Rate3WeekEnable,Boolean)
            If (Rate3WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Rate3HolidayEnable,Boolean)
            If (Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Rate37thDayEnable,Boolean)
            If (Rate37thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Rate36thDayEnable,Boolean)
            If (Rate36thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Rate3SatEnable,Boolean)
            If (Rate3SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Rate3SunEnable,Boolean)
            If (Rate3SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (OtherDayDate1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(OtherDayDate1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(OtherDayRate1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(OtherDayHours1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(OtherDayComment1,String)
            End If
            If (OtherDayDate2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(OtherDayDate2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(OtherDayRate2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(OtherDayHours2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(OtherDayComment2,String)
            End If
            If (OtherDayDate3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(OtherDayDate3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(OtherDayRate3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(OtherDayHours3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(OtherDayComment3,String)
            End If
            If (OtherDayDate4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(OtherDayDate4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(OtherDayRate4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(OtherDayHours4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(OtherDayComment4,String)
            End If
            If (OtherDayDate5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(OtherDayDate5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(OtherDayRate5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(OtherDayHours5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(OtherDayComment5,String)
            End If
            If (OtherDayDate6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(OtherDayDate6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(OtherDayRate6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(OtherDayHours6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(OtherDayComment6,String)
            End If
            If (OtherDayDate7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(OtherDayDate7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(OtherDayRate7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(OtherDayHours7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(OtherDayComment7,String)
            End If
            If (OtherDayDate8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(OtherDayDate8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(OtherDayRate8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(OtherDayHours8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(OtherDayComment8,String)
            End If
            If (OtherDayDate9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(OtherDayDate9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(OtherDayRate9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(OtherDayHours9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(OtherDayComment9,String)
            End If
            If (OtherDayDate10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(OtherDayDate10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(OtherDayRate10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(OtherDayHours10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(OtherDayComment10,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(SortPriority,Integer)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_idxOvertime,Double)
            If (Original_NameOvertime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_NameOvertime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_IncludeVacation,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_IncludeSick,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_IncludeHoliday,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_IncludePTO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_IncludeJury,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_IncludeBereavement,Boolean)
            If (Original_Rate1Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Rate1DayEnable,Boolean)
            If (Original_Rate1DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Rate1WeekEnable,Boolean)
            If (Original_Rate1WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Rate1HolidayEnable,Boolean)
            If (Original_Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Rate17thDayEnable,Boolean)
            If (Original_Rate17thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Rate16thDayEnable,Boolean)
            If (Original_Rate16thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Rate1SatEnable,Boolean)
            If (Original_Rate1SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Rate1SunEnable,Boolean)
            If (Original_Rate1SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_Rate2Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Rate2DayEnable,Boolean)
            If (Original_Rate2DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Rate2WeekEnable,Boolean)
            If (Original_Rate2WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Rate2HolidayEnable,Boolean)
            If (Original_Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Rate27thDayEnable,Boolean)
            If (Original_Rate27thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Rate26thDayEnable,Boolean)
            If (Original_Rate26thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Rate2SatEnable,Boolean)
            If (Original_Rate2SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Rate2SunEnable,Boolean)
            If (Original_Rate2SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_Rate3Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Rate3DayEnable,Boolean)
            If (Original_Rate3DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Rate3WeekEnable,Boolean)
            If (Original_Rate3WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Rate3HolidayEnable,Boolean)
            If (Original_Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Rate37thDayEnable,Boolean)
            If (Original_Rate37thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Rate36thDayEnable,Boolean)
            If (Original_Rate36thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Rate3SatEnable,Boolean)
            If (Original_Rate3SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Rate3SunEnable,Boolean)
            If (Original_Rate3SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayDate1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_OtherDayDate1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_OtherDayRate1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_OtherDayHours1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_OtherDayComment1,String)
            End If
            If (Original_OtherDayDate2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_OtherDayDate2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_OtherDayRate2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_OtherDayHours2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_OtherDayComment2,String)
            End If
            If (Original_OtherDayDate3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_OtherDayDate3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_OtherDayRate3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_OtherDayHours3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_OtherDayComment3,String)
            End If
            If (Original_OtherDayDate4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_OtherDayDate4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_OtherDayRate4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_OtherDayHours4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_OtherDayComment4,String)
            End If
            If (Original_OtherDayDate5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_OtherDayDate5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_OtherDayRate5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_OtherDayHours5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_OtherDayComment5,String)
            End If
            If (Original_OtherDayDate6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_OtherDayDate6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_OtherDayRate6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_OtherDayHours6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_OtherDayComment6,String)
            End If
            If (Original_OtherDayDate7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_OtherDayDate7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_OtherDayRate7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_OtherDayHours7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_OtherDayComment7,String)
            End If
            If (Original_OtherDayDate8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_OtherDayDate8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_OtherDayRate8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_OtherDayHours8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_OtherDayComment8,String)
            End If
            If (Original_OtherDayDate9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_OtherDayDate9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_OtherDayRate9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_OtherDayHours9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_OtherDayComment9,String)
            End If
            If (Original_OtherDayDate10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_OtherDayDate10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayRate10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_OtherDayRate10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayHours10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_OtherDayHours10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDayComment10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_OtherDayComment10,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_SortPriority,Integer)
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
