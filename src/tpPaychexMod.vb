''' <summary>
''' Holds module-wide OleDb connection, dataset, adapter and SQL text, and defines a preview record
''' made only of string fields.
''' </summary>
Module tpPaychexMod
    Private tpConnection As New OleDb.OleDbConnection
	Private tpDataSet As New DataSet
	Private tpDataAdaptor As New OleDb.OleDbDataAdapter
	Private tpSql As String

	Structure tpPaychexPreviewRec
		Dim Emp As String
		Dim Name As String
		Dim OverrideDept As String
		Dim Job As String
		Dim Shift As String
		Dim D_E As String
		Dim EarningsCode As String
		''' <summary>
		''' Rate and hours are declared as text, not numbers.
		''' </summary>
		Dim OverrideRate As String
		Dim Hours As String
		Dim Filler1 As String
	End Structure

End Module
