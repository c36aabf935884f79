#Region " Imports Statements "

Imports System.ComponentModel

#End Region

Partial Public Class dsExtractData
    Inherits DataSet

#Region " Schema Partial "

    Partial Public Class tblShiftDataTable
        Inherits DataTable
        Implements IEnumerable

        '---------------
        '--- Private ---
        '---------------

        Private columnidxShift As DataColumn
        ''' <summary>
        ''' These fields are set only in InitVars. Until it runs they are Nothing, and so are the
        ''' *Column properties that return them.
        ''' </summary>
        Private columnptrCustomShift As DataColumn
        Private columnNameShift As DataColumn
        Private columnEnableLunches As DataColumn
        Private columnEnableAuto As DataColumn
        Private columnAutoShiftLen As DataColumn
        Private columnAutoTimeTilLunch As DataColumn
        Private columnAutoLunchLen As DataColumn
        Private columnEnableMon As DataColumn
        Private columnEnableTue As DataColumn
        Private columnEnableWed As DataColumn
        Private columnEnableThu As DataColumn
        Private columnEnableFri As DataColumn
        Private columnEnableSat As DataColumn
        Private columnEnableSun As DataColumn
        Private columnBeginMon As DataColumn
        Private columnBeginTue As DataColumn
        Private columnBeginWed As DataColumn
        Private columnBeginThu As DataColumn
        Private columnBeginFri As DataColumn
        Private columnBeginSat As DataColumn
        Private columnBeginSun As DataColumn
        Private columnEndMon As DataColumn
        Private columnEndTue As DataColumn
        Private columnEndWed As DataColumn
        Private columnEndThu As DataColumn
        Private columnEndFri As DataColumn
        Private columnEndSat As DataColumn
        Private columnEndSun As DataColumn
        Private columnLunchBeginMon As DataColumn
        Private columnLunchBeginTue As DataColumn
        Private columnLunchBeginWed As DataColumn
        Private columnLunchBeginThu As DataColumn
        Private columnLunchBeginFri As DataColumn
        Private columnLunchBeginSat As DataColumn
        Private columnLunchBeginSun As DataColumn
        Private columnLunchEndMon As DataColumn
        Private columnLunchEndTue As DataColumn
        Private columnLunchEndWed As DataColumn
        Private columnLunchEndThu As DataColumn
        Private columnLunchEndFri As DataColumn
        Private columnLunchEndSat As DataColumn
        Private columnLunchEndSun As DataColumn
        Private columnDayBoundary As DataColumn
        Private columnSnapInBeforeEnable As DataColumn
        Private columnSnapInBeforeTime As DataColumn
        Private columnSnapInAfterEnable As DataColumn
        Private columnSnapInAfterTime As DataColumn
        Private columnSnapOutBeforeEnable As DataColumn
        Private columnSnapOutBeforeTime As DataColumn
        Private columnSnapOutAfterEnable As DataColumn
        Private columnSnapOutAfterTime As DataColumn
        Private columnSnapLunchInBeforeEnable As DataColumn
        Private columnSnapLunchInBeforeTime As DataColumn
        Private columnSnapLunchInAfterEnable As DataColumn
        Private columnSnapLunchInAfterTime As DataColumn
        Private columnSnapLunchOutBeforeEnable As DataColumn
        Private columnSnapLunchOutBeforeTime As DataColumn
        Private columnSnapLunchOutAfterEnable As DataColumn
        Private columnSnapLunchOutAfterTime As DataColumn
        Private columnInEarlyEnable As DataColumn
        Private columnInEarlyTime As DataColumn
        Private columnInLateEnable As DataColumn
        Private columnInLateTime As DataColumn
        Private columnOutEarlyEnable As DataColumn
        Private columnOutEarlyTime As DataColumn
        Private columnOutLateEnable As DataColumn
        Private columnOutLateTime As DataColumn
        Private columnLunchInEarlyEnable As DataColumn
        Private columnLunchInEarlyTime As DataColumn
        Private columnLunchInLateEnable As DataColumn
        Private columnLunchInLateTime As DataColumn
        Private columnLunchOutEarlyEnable As DataColumn
        Private columnLunchOutEarlyTime As DataColumn
        Private columnLunchOutLateEnable As DataColumn
        Private columnLunchOutLateTime As DataColumn
        Private columnSortPriority As DataColumn
        Private columnDeleted As DataColumn
        Private columnBreakTime As DataColumn
        Private columnEnableIgnore As DataColumn
        Private columnExcessTime As DataColumn
        Private columnEnableExcess As DataColumn

        '---------------
        '--- Columns ---
        '---------------

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchInEarlyEnableColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                ' Returns the cached field rather than looking the column up by name, so the
                ' result is only as current as the last InitVars call.
                Return Me.columnLunchInEarlyEnable
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchInEarlyTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchInEarlyTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchInLateEnableColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchInLateEnable
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchInLateTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchInLateTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchOutEarlyEnableColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchOutEarlyEnable
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchOutEarlyTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchOutEarlyTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchOutLateEnableColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchOutLateEnable
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LunchOutLateTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnLunchOutLateTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SortPriorityColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnSortPriority
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DeletedColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnDeleted
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BreakTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnBreakTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EnableIgnoreColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnEnableIgnore
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ExcessTimeColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnExcessTime
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EnableExcessColumn() As DataColumn
            <DebuggerNonUserCode()> Get
                Return Me.columnEnableExcess
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            <DebuggerNonUserCode()> Get
                ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges removes
                ' them. The Deleted column is a separate Boolean field and has no effect on this
                ' count.
                Return Me.Rows.Count
            End Get
        End Property

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblShiftRow
            Get
                ' The index is zero-based into Rows. An index outside 0 to Count - 1 throws, and a
                ' row that is not a tblShiftRow would fail the cast.
                Return CType(Me.Rows(index), tblShiftRow)
            End Get
        End Property

        '============================================================

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblShiftRowChanging As tblShiftRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblShiftRowChanged As tblShiftRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblShiftRowDeleting As tblShiftRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblShiftRowDeleted As tblShiftRowChangeEventHandler

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddtblShiftRow(ByVal row As tblShiftRow)
            ' Adds an existing row built by this table. A row that already belongs to a table,
            ' this one or another, throws instead of being moved.
            Me.Rows.Add(row)
        End Sub

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddtblShiftRow( _
        ByVal idxShift As Double, _
        ByVal ptrCustomShift As Integer, _
        ByVal NameShift As String, _
        ByVal EnableLunches As Boolean, _
        ByVal EnableAuto As Boolean, _
        ByVal AutoShiftLen As Date, _
        ByVal AutoTimeTilLunch As Date, _
        ByVal AutoLunchLen As Date, _
        ByVal EnableMon As Boolean, _
        ByVal EnableTue As Boolean, _
        ByVal EnableWed As Boolean, _
        ByVal EnableThu As Boolean, _
        ByVal EnableFri As Boolean, _
        ByVal EnableSat As Boolean, _
        ByVal EnableSun As Boolean, _
        ByVal BeginMon As Date, _
        ByVal BeginTue As Date, _
        ByVal BeginWed As Date, _
        ByVal BeginThu As Date, _
        ByVal BeginFri As Date, _
        ByVal BeginSat As Date, _
        ByVal BeginSun As Date, _
        ByVal EndMon As Date, _
        ByVal EndTue As Date, _
        ByVal EndWed As Date, _
        ByVal EndThu As Date, _
        ByVal EndFri As Date, _
        ByVal EndSat As Date, _
        ByVal EndSun As Date, _
        ByVal LunchBeginMon As Date, _
        ByVal LunchBeginTue As Date, _
        ByVal LunchBeginWed As Date, _
        ByVal LunchBeginThu As Date, _
        ByVal LunchBeginFri As Date, _
        ByVal LunchBeginSat As Date, _
        ByVal LunchBeginSun As Date, _
        ByVal LunchEndMon As Date, _
        ByVal LunchEndTue As Date, _
        ByVal LunchEndWed As Date, _
        ByVal LunchEndThu As Date, _
        ByVal LunchEndFri As Date, _
        ByVal LunchEndSat As Date, _
        ByVal LunchEndSun As Date, _
        ByVal DayBoundary As Date, _
        ByVal SnapInBeforeEnable As Boolean, _
        ByVal SnapInBeforeTime As Integer, _
        ByVal SnapInAfterEnable As Boolean, _
        ByVal SnapInAfterTime As Integer, _
        ByVal SnapOutBeforeEnable As Boolean, _
        ByVal SnapOutBeforeTime As Integer, _
        ByVal SnapOutAfterEnable As Boolean, _
        ByVal SnapOutAfterTime As Integer, _
        ByVal SnapLunchInBeforeEnable As Boolean, _
        ByVal SnapLunchInBeforeTime As Integer, _
        ByVal SnapLunchInAfterEnable As Boolean, _
        ByVal SnapLunchInAfterTime As Integer, _
        ByVal SnapLunchOutBeforeEnable As Boolean, _
        ByVal SnapLunchOutBeforeTime As Integer, _
        ByVal SnapLunchOutAfterEnable As Boolean, _
        ByVal SnapLunchOutAfterTime As Integer, _
        ByVal InEarlyEnable As Boolean, _
        ByVal InEarlyTime As Integer, _
        ByVal InLateEnable As Boolean, _
        ByVal InLateTime As Integer, _
        ByVal OutEarlyEnable As Boolean, _
        ByVal OutEarlyTime As Integer, _
        ByVal OutLateEnable As Boolean, _
        ByVal OutLateTime As Integer, _
        ByVal LunchInEarlyEnable As Boolean, _
        ByVal LunchInEarlyTime As Integer, _
        ByVal LunchInLateEnable As Boolean, _
        ByVal LunchInLateTime As Integer, _
        ByVal LunchOutEarlyEnable As Boolean, _
        ByVal LunchOutEarlyTime As Integer, _
        ByVal LunchOutLateEnable As Boolean, _
        ByVal LunchOutLateTime As Integer, _
        ByVal SortPriority As Integer, _
        ByVal Deleted As Boolean, _
        ByVal BreakTime As Short, _
        ByVal EnableIgnore As Boolean, _
        ByVal ExcessTime As Short, _
        ByVal EnableExcess As Boolean) _
        As tblShiftRow
            ' NewRow creates a detached row with this table's schema. The cast relies on this
            ' table producing tblShiftRow rows, and nothing is stored until Rows.Add.
            Dim rowtblShiftRow As tblShiftRow = CType(Me.NewRow, tblShiftRow)
            ' The array is positional: each value lands in the column at the same index, so this
            ' order must match the table's column order exactly. There are 82 values. For example,
            ' DayBoundary is at index 43 and EnableExcess at index 81. If one value is inserted or
            ' moved, every later value shifts into the wrong column, or fails the column's type
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPriority, Deleted, BreakTime, EnableIgnore, ExcessTime, EnableExcess}
            ' Assigning ItemArray converts and checks each value against its column. A value that
            ' cannot be stored in its column's type throws here, before the row is added, so the
            ' table is unchanged.
            rowtblShiftRow.ItemArray = columnValuesArray
            ' The row joins the table only here. A duplicate idxShift breaks the primary key and
            ' throws, leaving the row detached and the table unchanged.
            Me.Rows.Add(rowtblShiftRow)
            Return rowtblShiftRow
        End Function

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByidxShift(ByVal idxShift As Double) As tblShiftRow
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
            ' without one. It returns Nothing when no row matches, so callers must test the
            ' result. The key is a Double compared by exact equality: a key computed as 0.1 + 0.2
            ' (0.30000000000000004) will not find a row stored as 0.3.
            Return CType(Me.Rows.Find(New Object() {idxShift}), tblShiftRow)
        End Function

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields the rows as untyped Object, so callers must cast each item to tblShiftRow.
            ' Adding or removing rows during the loop invalidates the enumerator and throws on the
            ' next step.
            Return Me.Rows.GetEnumerator
        End Function

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema,
            ' but no rows. The typed column fields on the new instance are still Nothing at this
            ' point.
            Dim cln As tblShiftDataTable = CType(MyBase.Clone, tblShiftDataTable)
            ' Rebinds the cached column fields to the clone's own columns. Without this, every
            ' *Column property on the clone returns Nothing. They must not point at this table's
            ' columns, which belong to another table.
            cln.InitVars()
            Return cln
        End Function

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Must return this exact type, or the CType in Clone fails with an
            ' InvalidCastException.
            Return New tblShiftDataTable
        End Function

        <DebuggerNonUserCode(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Each lookup is by column name, and a name that is not in Columns yields Nothing, not
            ' an error. A renamed column therefore surfaces later, as a null column where it is
            ' used. Run this again whenever the Columns collection is rebuilt, or the fields keep
            ' pointing at stale columns.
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

#End Region

End Class
