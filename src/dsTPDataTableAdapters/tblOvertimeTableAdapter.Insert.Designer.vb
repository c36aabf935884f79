Option Strict Off
Option Explicit On

Namespace dsTPDataTableAdapters
    
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idxOvertime As Double, ByVal NameOvertime As String, ByVal IncludeVacation As Boolean, ByVal IncludeSick As Boolean, ByVal IncludeHoliday As Boolean, ByVal IncludePTO As Boolean, ByVal IncludeJury As Boolean, ByVal IncludeBereavement As Boolean, ByVal Rate1Multiplier As Global.System.Nullable(Of Double), ByVal Rate1DayEnable As Boolean, ByVal Rate1DayHours As Global.System.Nullable(Of Integer), ByVal Rate1WeekEnable As Boolean, ByVal Rate1WeekHours As Global.System.Nullable(Of Integer), ByVal Rate1HolidayEnable As Boolean, ByVal Rate1HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate17thDayEnable As Boolean, ByVal Rate17thDayHours As Global.System.Nullable(Of Integer), ByVal Rate16thDayEnable As Boolean, ByVal Rate16thDayHours As Global.System.Nullable(Of Integer), ByVal Rate1SatEnable As Boolean, ByVal Rate1SatHours As Global.System.Nullable(Of Integer), ByVal Rate1SunEnable As Boolean, ByVal Rate1SunHours As Global.System.Nullable(Of Integer), ByVal Rate2Multiplier As Global.System.Nullable(Of Double), ByVal Rate2DayEnable As Boolean, ByVal Rate2DayHours As Global.System.Nullable(Of Integer), ByVal Rate2WeekEnable As Boolean, ByVal Rate2WeekHours As Global.System.Nullable(Of Integer), ByVal Rate2HolidayEnable As Boolean, ByVal Rate2HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate27thDayEnable As Boolean, ByVal Rate27thDayHours As Global.System.Nullable(Of Integer), ByVal Rate26thDayEnable As Boolean, ByVal Rate26thDayHours As Global.System.Nullable(Of Integer), ByVal Rate2SatEnable As Boolean, ByVal Rate2SatHours As Global.System.Nullable(Of Integer), ByVal Rate2SunEnable As Boolean, ByVal Rate2SunHours As Global.System.Nullable(Of Integer), ByVal Rate3Multiplier As Global.System.Nullable(Of Double), ByVal Rate3DayEnable As Boolean, ByVal Rate3DayHours As Global.System.Nullable(Of Integer), ByVal Rate3WeekEnable As Boolean, ByVal Rate3WeekHours As Global.System.Nullable(Of Integer), ByVal Rate3HolidayEnable As Boolean, ByVal Rate3HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate37thDayEnable As Boolean, ByVal Rate37thDayHours As Global.System.Nullable(Of Integer), ByVal Rate36thDayEnable As Boolean, ByVal Rate36thDayHours As Global.System.Nullable(Of Integer), ByVal Rate3SatEnable As Boolean, ByVal Rate3SatHours As Global.System.Nullable(Of Integer), ByVal Rate3SunEnable As Boolean, ByVal Rate3SunHours As Global.System.Nullable(Of Integer), ByVal OtherDayDate1 As Global.System.Nullable(Of Date), ByVal OtherDayRate1 As Global.System.Nullable(Of Double), ByVal OtherDayHours1 As Global.System.Nullable(Of Integer), ByVal OtherDayComment1 As String, ByVal OtherDayDate2 As Global.System.Nullable(Of Date), ByVal OtherDayRate2 As Global.System.Nullable(Of Double), ByVal OtherDayHours2 As Global.System.Nullable(Of Integer), ByVal OtherDayComment2 As String, ByVal OtherDayDate3 As Global.System.Nullable(Of Date), ByVal OtherDayRate3 As Global.System.Nullable(Of Double), ByVal OtherDayHours3 As Global.System.Nullable(Of Integer), ByVal OtherDayComment3 As String, ByVal OtherDayDate4 As Global.System.Nullable(Of Date), ByVal OtherDayRate4 As Global.System.Nullable(Of Double), ByVal OtherDayHours4 As Global.System.Nullable(Of Integer), ByVal OtherDayComment4 As String, ByVal OtherDayDate5 As Global.System.Nullable(Of Date), ByVal OtherDayRate5 As Global.System.Nullable(Of Double), ByVal OtherDayHours5 As Global.System.Nullable(Of Integer), ByVal OtherDayComment5 As String, ByVal OtherDayDate6 As Global.System.Nullable(Of Date), ByVal OtherDayRate6 As Global.System.Nullable(Of Double), ByVal OtherDayHours6 As Global.System.Nullable(Of Integer), ByVal OtherDayComment6 As String, ByVal OtherDayDate7 As Global.System.Nullable(Of Date), ByVal OtherDayRate7 As Global.System.Nullable(Of Double), ByVal OtherDayHours7 As Global.System.Nullable(Of Integer), ByVal OtherDayComment7 As String, ByVal OtherDayDate8 As Global.System.Nullable(Of Date), ByVal OtherDayRate8 As Global.System.Nullable(Of Double), ByVal OtherDayHours8 As Global.System.Nullable(Of Integer), ByVal OtherDayComment8 As String, ByVal OtherDayDate9 As Global.System.Nullable(Of Date), ByVal OtherDayRate9 As Global.System.Nullable(Of Double), ByVal OtherDayHours9 As Global.System.Nullable(Of Integer), ByVal OtherDayComment9 As String, ByVal OtherDayDate10 As Global.System.Nullable(Of Date), ByVal OtherDayRate10 As Global.System.Nullable(Of Double), ByVal OtherDayHours10 As Global.System.Nullable(Of Integer), ByVal OtherDayComment10 As String, ByVal SortPriority As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxOvertime,Double)
            If (NameOvertime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NameOvertime,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IncludeVacation,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(IncludeSick,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(IncludeHoliday,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(IncludePTO,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IncludeJury,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(IncludeBereavement,Boolean)
            If (Rate1Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Rate1DayEnable,Boolean)
            If (Rate1DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Rate1WeekEnable,Boolean)
            If (Rate1WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Rate1HolidayEnable,Boolean)
            If (Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Rate17thDayEnable,Boolean)
            If (Rate17thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Rate16thDayEnable,Boolean)
            If (Rate16thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Rate1SatEnable,Boolean)
            If (Rate1SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Rate1SunEnable,Boolean)
            If (Rate1SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rate2Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Rate2DayEnable,Boolean)
            If (Rate2DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Rate2WeekEnable,Boolean)
            If (Rate2WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Rate2HolidayEnable,Boolean)
            If (Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Rate27thDayEnable,Boolean)
            If (Rate27thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Rate26thDayEnable,Boolean)
            If (Rate26thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Rate2SatEnable,Boolean)
            If (Rate2SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Rate2SunEnable,Boolean)
            If (Rate2SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Rate3Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Rate3DayEnable,Boolean)
            If (Rate3DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Rate3WeekEnable,Boolean)
            If (Rate3WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Rate3HolidayEnable,Boolean)
            If (Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Rate37thDayEnable,Boolean)
            If (Rate37thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Rate36thDayEnable,Boolean)
            If (Rate36thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Rate3SatEnable,Boolean)
            If (Rate3SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Rate3SunEnable,Boolean)
            If (Rate3SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (OtherDayDate1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(OtherDayDate1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(OtherDayRate1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(OtherDayHours1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(OtherDayComment1,String)
            End If
            If (OtherDayDate2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(OtherDayDate2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(OtherDayRate2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(OtherDayHours2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(OtherDayComment2,String)
            End If
            If (OtherDayDate3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(OtherDayDate3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(OtherDayRate3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(OtherDayHours3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(OtherDayComment3,String)
            End If
            If (OtherDayDate4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(OtherDayDate4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(OtherDayRate4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OtherDayHours4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(OtherDayComment4,String)
            End If
            If (OtherDayDate5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(OtherDayDate5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(OtherDayRate5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(OtherDayHours5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(OtherDayComment5,String)
            End If
            If (OtherDayDate6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(OtherDayDate6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(OtherDayRate6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(OtherDayHours6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(OtherDayComment6,String)
            End If
            If (OtherDayDate7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(OtherDayDate7.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(OtherDayRate7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(OtherDayHours7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(OtherDayComment7,String)
            End If
            If (OtherDayDate8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(OtherDayDate8.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(OtherDayRate8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(OtherDayHours8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(OtherDayComment8,String)
            End If
            If (OtherDayDate9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(OtherDayDate9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(OtherDayRate9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(OtherDayHours9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(OtherDayComment9,String)
            End If
            If (OtherDayDate10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(OtherDayDate10.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (OtherDayRate10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(OtherDayRate10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (OtherDayHours10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(OtherDayHours10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (OtherDayComment10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(OtherDayComment10,String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(SortPriority,Integer)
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
        
    End Class
    
End Namespace
