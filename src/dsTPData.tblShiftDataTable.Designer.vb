Option Strict Off
Option Explicit On

Partial Public Class dsTPData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidxShift As Global.System.Data.DataColumn
        
        Private columnptrCustomShift As Global.System.Data.DataColumn
        
        Private columnNameShift As Global.System.Data.DataColumn
        
        Private columnEnableLunches As Global.System.Data.DataColumn
        
        Private columnEnableAuto As Global.System.Data.DataColumn
        
        Private columnAutoShiftLen As Global.System.Data.DataColumn
        
        Private columnAutoTimeTilLunch As Global.System.Data.DataColumn
        
        Private columnAutoLunchLen As Global.System.Data.DataColumn
        
        Private columnEnableMon As Global.System.Data.DataColumn
        
        Private columnEnableTue As Global.System.Data.DataColumn
        
        Private columnEnableWed As Global.System.Data.DataColumn
        
        Private columnEnableThu As Global.System.Data.DataColumn
        
        Private columnEnableFri As Global.System.Data.DataColumn
        
        Private columnEnableSat As Global.System.Data.DataColumn
        
        Private columnEnableSun As Global.System.Data.DataColumn
        
        Private columnBeginMon As Global.System.Data.DataColumn
        
        Private columnBeginTue As Global.System.Data.DataColumn
        
        Private columnBeginWed As Global.System.Data.DataColumn
        
        Private columnBeginThu As Global.System.Data.DataColumn
        
        Private columnBeginFri As Global.System.Data.DataColumn
        
        Private columnBeginSat As Global.System.Data.DataColumn
        
        Private columnBeginSun As Global.System.Data.DataColumn
        
        Private columnEndMon As Global.System.Data.DataColumn
        
        Private columnEndTue As Global.System.Data.DataColumn
        
        Private columnEndWed As Global.System.Data.DataColumn
        
        Private columnEndThu As Global.System.Data.DataColumn
        
        Private columnEndFri As Global.System.Data.DataColumn
        
        Private columnEndSat As Global.System.Data.DataColumn
        
        Private columnEndSun As Global.System.Data.DataColumn
        
        Private columnLunchBeginMon As Global.System.Data.DataColumn
        
        Private columnLunchBeginTue As Global.System.Data.DataColumn
        
        Private columnLunchBeginWed As Global.System.Data.DataColumn
        
        Private columnLunchBeginThu As Global.System.Data.DataColumn
        
        Private columnLunchBeginFri As Global.System.Data.DataColumn
        
        Private columnLunchBeginSat As Global.System.Data.DataColumn
        
        Private columnLunchBeginSun As Global.System.Data.DataColumn
        
        Private columnLunchEndMon As Global.System.Data.DataColumn
        
        Private columnLunchEndTue As Global.System.Data.DataColumn
        
        Private columnLunchEndWed As Global.System.Data.DataColumn
        
        Private columnLunchEndThu As Global.System.Data.DataColumn
        
        Private columnLunchEndFri As Global.System.Data.DataColumn
        
        Private columnLunchEndSat As Global.System.Data.DataColumn
        
        Private columnLunchEndSun As Global.System.Data.DataColumn
        
        Private columnDayBoundary As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterTime As Global.System.Data.DataColumn
        
        Private columnInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnInEarlyTime As Global.System.Data.DataColumn
        
        Private columnInLateEnable As Global.System.Data.DataColumn
        
        Private columnInLateTime As Global.System.Data.DataColumn
        
        Private columnOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnOutLateEnable As Global.System.Data.DataColumn
        
        Private columnOutLateTime As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchInLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchInLateTime As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchOutLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutLateTime As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnBreakTime As Global.System.Data.DataColumn
        
        Private columnEnableIgnore As Global.System.Data.DataColumn
        
        Private columnExcessTime As Global.System.Data.DataColumn
        
        Private columnEnableExcess As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExcessTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcessTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableExcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableExcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblShiftRow
            Get
                Return CType(Me.Rows(index),tblShiftRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowChanging As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowChanged As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowDeleting As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowDeleted As tblShiftRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblShiftRow(ByVal row As tblShiftRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblShiftRow( _
                    ByVal idxShift As Double,  _
                    ByVal ptrCustomShift As Integer,  _
                    ByVal NameShift As String,  _
                    ByVal EnableLunches As Boolean,  _
                    ByVal EnableAuto As Boolean,  _
                    ByVal AutoShiftLen As Date,  _
                    ByVal AutoTimeTilLunch As Date,  _
                    ByVal AutoLunchLen As Date,  _
                    ByVal EnableMon As Boolean,  _
                    ByVal EnableTue As Boolean,  _
                    ByVal EnableWed As Boolean,  _
                    ByVal EnableThu As Boolean,  _
                    ByVal EnableFri As Boolean,  _
                    ByVal EnableSat As Boolean,  _
                    ByVal EnableSun As Boolean,  _
                    ByVal BeginMon As Date,  _
                    ByVal BeginTue As Date,  _
                    ByVal BeginWed As Date,  _
                    ByVal BeginThu As Date,  _
                    ByVal BeginFri As Date,  _
                    ByVal BeginSat As Date,  _
                    ByVal BeginSun As Date,  _
                    ByVal EndMon As Date,  _
                    ByVal EndTue As Date,  _
                    ByVal EndWed As Date,  _
                    ByVal EndThu As Date,  _
                    ByVal EndFri As Date,  _
                    ByVal EndSat As Date,  _
                    ByVal EndSun As Date,  _
                    ByVal LunchBeginMon As Date,  _
                    ByVal LunchBeginTue As Date,  _
                    ByVal LunchBeginWed As Date,  _
                    ByVal LunchBeginThu As Date,  _
                    ByVal LunchBeginFri As Date,  _
                    ByVal LunchBeginSat As Date,  _
                    ByVal LunchBeginSun As Date,  _
                    ByVal LunchEndMon As Date,  _
                    ByVal LunchEndTue As Date,  _
                    ByVal LunchEndWed As Date,  _
                    ByVal LunchEndThu As Date,  _
                    ByVal LunchEndFri As Date,  _
                    ByVal LunchEndSat As Date,  _
                    ByVal LunchEndSun As Date,  _
                    ByVal DayBoundary As Date,  _
                    ByVal SnapInBeforeEnable As Boolean,  _
                    ByVal SnapInBeforeTime As Integer,  _
                    ByVal SnapInAfterEnable As Boolean,  _
                    ByVal SnapInAfterTime As Integer,  _
                    ByVal SnapOutBeforeEnable As Boolean,  _
                    ByVal SnapOutBeforeTime As Integer,  _
                    ByVal SnapOutAfterEnable As Boolean,  _
                    ByVal SnapOutAfterTime As Integer,  _
                    ByVal SnapLunchInBeforeEnable As Boolean,  _
                    ByVal SnapLunchInBeforeTime As Integer,  _
                    ByVal SnapLunchInAfterEnable As Boolean,  _
                    ByVal SnapLunchInAfterTime As Integer,  _
                    ByVal SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal SnapLunchOutBeforeTime As Integer,  _
                    ByVal SnapLunchOutAfterEnable As Boolean,  _
                    ByVal SnapLunchOutAfterTime As Integer,  _
                    ByVal InEarlyEnable As Boolean,  _
                    ByVal InEarlyTime As Integer,  _
                    ByVal InLateEnable As Boolean,  _
                    ByVal InLateTime As Integer,  _
                    ByVal OutEarlyEnable As Boolean,  _
                    ByVal OutEarlyTime As Integer,  _
                    ByVal OutLateEnable As Boolean,  _
                    ByVal OutLateTime As Integer,  _
                    ByVal LunchInEarlyEnable As Boolean,  _
                    ByVal LunchInEarlyTime As Integer,  _
                    ByVal LunchInLateEnable As Boolean,  _
                    ByVal LunchInLateTime As Integer,  _
                    ByVal LunchOutEarlyEnable As Boolean,  _
                    ByVal LunchOutEarlyTime As Integer,  _
                    ByVal LunchOutLateEnable As Boolean,  _
                    ByVal LunchOutLateTime As Integer,  _
                    ByVal SortPriority As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal BreakTime As Short,  _
                    ByVal EnableIgnore As Boolean,  _
                    ByVal ExcessTime As Short,  _
                    ByVal EnableExcess As Boolean) As tblShiftRow
            Dim rowtblShiftRow As tblShiftRow = CType(Me.NewRow,tblShiftRow)
            Dim columnValuesArray() As Object = New Object() {idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPriority, Deleted, BreakTime, EnableIgnore, ExcessTime, EnableExcess}
            rowtblShiftRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblShiftRow)
            Return rowtblShiftRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxShift(ByVal idxShift As Double) As tblShiftRow
            Return CType(Me.Rows.Find(New Object() {idxShift}),tblShiftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblShiftDataTable = CType(MyBase.Clone,tblShiftDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblShiftDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxShift = MyBase.Columns("idxShift")
            Me.columnptrCustomShift = MyBase.Columns("ptrCustomShift")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnEnableLunches = MyBase.Columns("EnableLunches")
            Me.columnEnableAuto = MyBase.Columns("EnableAuto")
            Me.columnAutoShiftLen = MyBase.Columns("AutoShiftLen")
            Me.columnAutoTimeTilLunch = MyBase.Columns("AutoTimeTilLunch")
            Me.columnAutoLunchLen = MyBase.Columns("AutoLunchLen")
            Me.columnEnableMon = MyBase.Columns("EnableMon")
            Me.columnEnableTue = MyBase.Columns("EnableTue")
            Me.columnEnableWed = MyBase.Columns("EnableWed")
            Me.columnEnableThu = MyBase.Columns("EnableThu")
            Me.columnEnableFri = MyBase.Columns("EnableFri")
            Me.columnEnableSat = MyBase.Columns("EnableSat")
            Me.columnEnableSun = MyBase.Columns("EnableSun")
            Me.columnBeginMon = MyBase.Columns("BeginMon")
            Me.columnBeginTue = MyBase.Columns("BeginTue")
            Me.columnBeginWed = MyBase.Columns("BeginWed")
            Me.columnBeginThu = MyBase.Columns("BeginThu")
            Me.columnBeginFri = MyBase.Columns("BeginFri")
            Me.columnBeginSat = MyBase.Columns("BeginSat")
            Me.columnBeginSun = MyBase.Columns("BeginSun")
            Me.columnEndMon = MyBase.Columns("EndMon")
            Me.columnEndTue = MyBase.Columns("EndTue")
            Me.columnEndWed = MyBase.Columns("EndWed")
            Me.columnEndThu = MyBase.Columns("EndThu")
            Me.columnEndFri = MyBase.Columns("EndFri")
            Me.columnEndSat = MyBase.Columns("EndSat")
            Me.columnEndSun = MyBase.Columns("EndSun")
            Me.columnLunchBeginMon = MyBase.Columns("LunchBeginMon")
            Me.columnLunchBeginTue = MyBase.Columns("LunchBeginTue")
            Me.columnLunchBeginWed = MyBase.Columns("LunchBeginWed")
            Me.columnLunchBeginThu = MyBase.Columns("LunchBeginThu")
            Me.columnLunchBeginFri = MyBase.Columns("LunchBeginFri")
            Me.columnLunchBeginSat = MyBase.Columns("LunchBeginSat")
            Me.columnLunchBeginSun = MyBase.Columns("LunchBeginSun")
            Me.columnLunchEndMon = MyBase.Columns("LunchEndMon")
            Me.columnLunchEndTue = MyBase.Columns("LunchEndTue")
            Me.columnLunchEndWed = MyBase.Columns("LunchEndWed")
            Me.columnLunchEndThu = MyBase.Columns("LunchEndThu")
            Me.columnLunchEndFri = MyBase.Columns("LunchEndFri")
            Me.columnLunchEndSat = MyBase.Columns("LunchEndSat")
            Me.columnLunchEndSun = MyBase.Columns("LunchEndSun")
            Me.columnDayBoundary = MyBase.Columns("DayBoundary")
            Me.columnSnapInBeforeEnable = MyBase.Columns("SnapInBeforeEnable")
            Me.columnSnapInBeforeTime = MyBase.Columns("SnapInBeforeTime")
            Me.columnSnapInAfterEnable = MyBase.Columns("SnapInAfterEnable")
            Me.columnSnapInAfterTime = MyBase.Columns("SnapInAfterTime")
            Me.columnSnapOutBeforeEnable = MyBase.Columns("SnapOutBeforeEnable")
            Me.columnSnapOutBeforeTime = MyBase.Columns("SnapOutBeforeTime")
            Me.columnSnapOutAfterEnable = MyBase.Columns("SnapOutAfterEnable")
            Me.columnSnapOutAfterTime = MyBase.Columns("SnapOutAfterTime")
            Me.columnSnapLunchInBeforeEnable = MyBase.Columns("SnapLunchInBeforeEnable")
            Me.columnSnapLunchInBeforeTime = MyBase.Columns("SnapLunchInBeforeTime")
            Me.columnSnapLunchInAfterEnable = MyBase.Columns("SnapLunchInAfterEnable")
            Me.columnSnapLunchInAfterTime = MyBase.Columns("SnapLunchInAfterTime")
            Me.columnSnapLunchOutBeforeEnable = MyBase.Columns("SnapLunchOutBeforeEnable")
            Me.columnSnapLunchOutBeforeTime = MyBase.Columns("SnapLunchOutBeforeTime")
            Me.columnSnapLunchOutAfterEnable = MyBase.Columns("SnapLunchOutAfterEnable")
            Me.columnSnapLunchOutAfterTime = MyBase.Columns("SnapLunchOutAfterTime")
            Me.columnInEarlyEnable = MyBase.Columns("InEarlyEnable")
            Me.columnInEarlyTime = MyBase.Columns("InEarlyTime")
            Me.columnInLateEnable = MyBase.Columns("InLateEnable")
            Me.columnInLateTime = MyBase.Columns("InLateTime")
            Me.columnOutEarlyEnable = MyBase.Columns("OutEarlyEnable")
            Me.columnOutEarlyTime = MyBase.Columns("OutEarlyTime")
            Me.columnOutLateEnable = MyBase.Columns("OutLateEnable")
            Me.columnOutLateTime = MyBase.Columns("OutLateTime")
            Me.columnLunchInEarlyEnable = MyBase.Columns("LunchInEarlyEnable")
            Me.columnLunchInEarlyTime = MyBase.Columns("LunchInEarlyTime")
            Me.columnLunchInLateEnable = MyBase.Columns("LunchInLateEnable")
            Me.columnLunchInLateTime = MyBase.Columns("LunchInLateTime")
            Me.columnLunchOutEarlyEnable = MyBase.Columns("LunchOutEarlyEnable")
            Me.columnLunchOutEarlyTime = MyBase.Columns("LunchOutEarlyTime")
            Me.columnLunchOutLateEnable = MyBase.Columns("LunchOutLateEnable")
            Me.columnLunchOutLateTime = MyBase.Columns("LunchOutLateTime")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnBreakTime = MyBase.Columns("BreakTime")
            Me.columnEnableIgnore = MyBase.Columns("EnableIgnore")
            Me.columnExcessTime = MyBase.Columns("ExcessTime")
            Me.columnEnableExcess = MyBase.Columns("EnableExcess")
        End Sub
        
    End Class
    
End Class
