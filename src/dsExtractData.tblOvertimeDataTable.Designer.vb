Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblOvertimeRow(ByVal row As tblOvertimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblOvertimeRow( _
                    ByVal idxOvertime As Double,  _
                    ByVal NameOvertime As String,  _
                    ByVal IncludeVacation As Boolean,  _
                    ByVal IncludeSick As Boolean,  _
                    ByVal IncludeHoliday As Boolean,  _
                    ByVal IncludePTO As Boolean,  _
                    ByVal IncludeJury As Boolean,  _
                    ByVal IncludeBereavement As Boolean,  _
                    ByVal Rate1Multiplier As Double,  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Integer,  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Integer,  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Integer,  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Integer,  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Integer,  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Integer,  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Integer,  _
                    ByVal Rate2Multiplier As Double,  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Integer,  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Integer,  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Integer,  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Integer,  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Integer,  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Integer,  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Integer,  _
                    ByVal Rate3Multiplier As Double,  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Integer,  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Integer,  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Integer,  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Integer,  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Integer,  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Integer,  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Integer,  _
                    ByVal OtherDayDate1 As Date,  _
                    ByVal OtherDayRate1 As Double,  _
                    ByVal OtherDayHours1 As Integer,  _
                    ByVal OtherDayComment1 As String,  _
                    ByVal OtherDayDate2 As Date,  _
                    ByVal OtherDayRate2 As Double,  _
                    ByVal OtherDayHours2 As Integer,  _
                    ByVal OtherDayComment2 As String,  _
                    ByVal OtherDayDate3 As Date,  _
                    ByVal OtherDayRate3 As Double,  _
                    ByVal OtherDayHours3 As Integer,  _
                    ByVal OtherDayComment3 As String,  _
                    ByVal OtherDayDate4 As Date,  _
                    ByVal OtherDayRate4 As Double,  _
                    ByVal OtherDayHours4 As Integer,  _
                    ByVal OtherDayComment4 As String,  _
                    ByVal OtherDayDate5 As Date,  _
                    ByVal OtherDayRate5 As Double,  _
                    ByVal OtherDayHours5 As Integer,  _
                    ByVal OtherDayComment5 As String,  _
                    ByVal OtherDayDate6 As Date,  _
                    ByVal OtherDayRate6 As Double,  _
                    ByVal OtherDayHours6 As Integer,  _
                    ByVal OtherDayComment6 As String,  _
                    ByVal OtherDayDate7 As Date,  _
                    ByVal OtherDayRate7 As Double,  _
                    ByVal OtherDayHours7 As Integer,  _
                    ByVal OtherDayComment7 As String,  _
                    ByVal OtherDayDate8 As Date,  _
                    ByVal OtherDayRate8 As Double,  _
                    ByVal OtherDayHours8 As Integer,  _
                    ByVal OtherDayComment8 As String,  _
                    ByVal OtherDayDate9 As Date,  _
                    ByVal OtherDayRate9 As Double,  _
                    ByVal OtherDayHours9 As Integer,  _
                    ByVal OtherDayComment9 As String,  _
                    ByVal OtherDayDate10 As Date,  _
                    ByVal OtherDayRate10 As Double,  _
                    ByVal OtherDayHours10 As Integer,  _
                    ByVal OtherDayComment10 As String,  _
                    ByVal SortPriority As Integer) As tblOvertimeRow
            Dim rowtblOvertimeRow As tblOvertimeRow = CType(Me.NewRow,tblOvertimeRow)
            Dim columnValuesArray() As Object = New Object() {idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, OtherDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, OtherDayDate3, OtherDayRate3, OtherDayHours3, OtherDayComment3, OtherDayDate4, OtherDayRate4, OtherDayHours4, OtherDayComment4, OtherDayDate5, OtherDayRate5, OtherDayHours5, OtherDayComment5, OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, OtherDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, OtherDayDate8, OtherDayRate8, OtherDayHours8, OtherDayComment8, OtherDayDate9, OtherDayRate9, OtherDayHours9, OtherDayComment9, OtherDayDate10, OtherDayRate10, OtherDayHours10, OtherDayComment10, SortPriority}
            rowtblOvertimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOvertimeRow)
            Return rowtblOvertimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxOvertime(ByVal idxOvertime As Double) As tblOvertimeRow
            Return CType(Me.Rows.Find(New Object() {idxOvertime}),tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOvertimeDataTable = CType(MyBase.Clone,tblOvertimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOvertimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxOvertime = MyBase.Columns("idxOvertime")
            Me.columnNameOvertime = MyBase.Columns("NameOvertime")
            Me.columnIncludeVacation = MyBase.Columns("IncludeVacation")
            Me.columnIncludeSick = MyBase.Columns("IncludeSick")
            Me.columnIncludeHoliday = MyBase.Columns("IncludeHoliday")
            Me.columnIncludePTO = MyBase.Columns("IncludePTO")
            Me.columnIncludeJury = MyBase.Columns("IncludeJury")
            Me.columnIncludeBereavement = MyBase.Columns("IncludeBereavement")
            Me.columnRate1Multiplier = MyBase.Columns("Rate1Multiplier")
            Me.columnRate1DayEnable = MyBase.Columns("Rate1DayEnable")
            Me.columnRate1DayHours = MyBase.Columns("Rate1DayHours")
            Me.columnRate1WeekEnable = MyBase.Columns("Rate1WeekEnable")
            Me.columnRate1WeekHours = MyBase.Columns("Rate1WeekHours")
            Me.columnRate1HolidayEnable = MyBase.Columns("Rate1HolidayEnable")
            Me.columnRate1HolidayHours = MyBase.Columns("Rate1HolidayHours")
            Me.columnRate17thDayEnable = MyBase.Columns("Rate17thDayEnable")
            Me.columnRate17thDayHours = MyBase.Columns("Rate17thDayHours")
            Me.columnRate16thDayEnable = MyBase.Columns("Rate16thDayEnable")
            Me.columnRate16thDayHours = MyBase.Columns("Rate16thDayHours")
            Me.columnRate1SatEnable = MyBase.Columns("Rate1SatEnable")
            Me.columnRate1SatHours = MyBase.Columns("Rate1SatHours")
            Me.columnRate1SunEnable = MyBase.Columns("Rate1SunEnable")
            Me.columnRate1SunHours = MyBase.Columns("Rate1SunHours")
            Me.columnRate2Multiplier = MyBase.Columns("Rate2Multiplier")
            Me.columnRate2DayEnable = MyBase.Columns("Rate2DayEnable")
            Me.columnRate2DayHours = MyBase.Columns("Rate2DayHours")
            Me.columnRate2WeekEnable = MyBase.Columns("Rate2WeekEnable")
            Me.columnRate2WeekHours = MyBase.Columns("Rate2WeekHours")
            Me.columnRate2HolidayEnable = MyBase.Columns("Rate2HolidayEnable")
            Me.columnRate2HolidayHours = MyBase.Columns("Rate2HolidayHours")
            Me.columnRate27thDayEnable = MyBase.Columns("Rate27thDayEnable")
            Me.columnRate27thDayHours = MyBase.Columns("Rate27thDayHours")
            Me.columnRate26thDayEnable = MyBase.Columns("Rate26thDayEnable")
            Me.columnRate26thDayHours = MyBase.Columns("Rate26thDayHours")
            Me.columnRate2SatEnable = MyBase.Columns("Rate2SatEnable")
            Me.columnRate2SatHours = MyBase.Columns("Rate2SatHours")
            Me.columnRate2SunEnable = MyBase.Columns("Rate2SunEnable")
            Me.columnRate2SunHours = MyBase.Columns("Rate2SunHours")
            Me.columnRate3Multiplier = MyBase.Columns("Rate3Multiplier")
            Me.columnRate3DayEnable = MyBase.Columns("Rate3DayEnable")
            Me.columnRate3DayHours = MyBase.Columns("Rate3DayHours")
            Me.columnRate3WeekEnable = MyBase.Columns("Rate3WeekEnable")
            Me.columnRate3WeekHours = MyBase.Columns("Rate3WeekHours")
            Me.columnRate3HolidayEnable = MyBase.Columns("Rate3HolidayEnable")
            Me.columnRate3HolidayHours = MyBase.Columns("Rate3HolidayHours")
            Me.columnRate37thDayEnable = MyBase.Columns("Rate37thDayEnable")
            Me.columnRate37thDayHours = MyBase.Columns("Rate37thDayHours")
            Me.columnRate36thDayEnable = MyBase.Columns("Rate36thDayEnable")
            Me.columnRate36thDayHours = MyBase.Columns("Rate36thDayHours")
            Me.columnRate3SatEnable = MyBase.Columns("Rate3SatEnable")
            Me.columnRate3SatHours = MyBase.Columns("Rate3SatHours")
            Me.columnRate3SunEnable = MyBase.Columns("Rate3SunEnable")
            Me.columnRate3SunHours = MyBase.Columns("Rate3SunHours")
            Me.columnOtherDayDate1 = MyBase.Columns("OtherDayDate1")
            Me.columnOtherDayRate1 = MyBase.Columns("OtherDayRate1")
            Me.columnOtherDayHours1 = MyBase.Columns("OtherDayHours1")
            Me.columnOtherDayComment1 = MyBase.Columns("OtherDayComment1")
            Me.columnOtherDayDate2 = MyBase.Columns("OtherDayDate2")
            Me.columnOtherDayRate2 = MyBase.Columns("OtherDayRate2")
            Me.columnOtherDayHours2 = MyBase.Columns("OtherDayHours2")
            Me.columnOtherDayComment2 = MyBase.Columns("OtherDayComment2")
            Me.columnOtherDayDate3 = MyBase.Columns("OtherDayDate3")
            Me.columnOtherDayRate3 = MyBase.Columns("OtherDayRate3")
            Me.columnOtherDayHours3 = MyBase.Columns("OtherDayHours3")
            Me.columnOtherDayComment3 = MyBase.Columns("OtherDayComment3")
            Me.columnOtherDayDate4 = MyBase.Columns("OtherDayDate4")
            Me.columnOtherDayRate4 = MyBase.Columns("OtherDayRate4")
            Me.columnOtherDayHours4 = MyBase.Columns("OtherDayHours4")
            Me.columnOtherDayComment4 = MyBase.Columns("OtherDayComment4")
            Me.columnOtherDayDate5 = MyBase.Columns("OtherDayDate5")
            Me.columnOtherDayRate5 = MyBase.Columns("OtherDayRate5")
            Me.columnOtherDayHours5 = MyBase.Columns("OtherDayHours5")
            Me.columnOtherDayComment5 = MyBase.Columns("OtherDayComment5")
            Me.columnOtherDayDate6 = MyBase.Columns("OtherDayDate6")
            Me.columnOtherDayRate6 = MyBase.Columns("OtherDayRate6")
            Me.columnOtherDayHours6 = MyBase.Columns("OtherDayHours6")
            Me.columnOtherDayComment6 = MyBase.Columns("OtherDayComment6")
            Me.columnOtherDayDate7 = MyBase.Columns("OtherDayDate7")
            Me.columnOtherDayRate7 = MyBase.Columns("OtherDayRate7")
            Me.columnOtherDayHours7 = MyBase.Columns("OtherDayHours7")
            Me.columnOtherDayComment7 = MyBase.Columns("OtherDayComment7")
            Me.columnOtherDayDate8 = MyBase.Columns("OtherDayDate8")
            Me.columnOtherDayRate8 = MyBase.Columns("OtherDayRate8")
            Me.columnOtherDayHours8 = MyBase.Columns("OtherDayHours8")
            Me.columnOtherDayComment8 = MyBase.Columns("OtherDayComment8")
            Me.columnOtherDayDate9 = MyBase.Columns("OtherDayDate9")
            Me.columnOtherDayRate9 = MyBase.Columns("OtherDayRate9")
            Me.columnOtherDayHours9 = MyBase.Columns("OtherDayHours9")
            Me.columnOtherDayComment9 = MyBase.Columns("OtherDayComment9")
            Me.columnOtherDayDate10 = MyBase.Columns("OtherDayDate10")
            Me.columnOtherDayRate10 = MyBase.Columns("OtherDayRate10")
            Me.columnOtherDayHours10 = MyBase.Columns("OtherDayHours10")
            Me.columnOtherDayComment10 = MyBase.Columns("OtherDayComment10")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
        End Sub
        
    End Class
    
End Class
