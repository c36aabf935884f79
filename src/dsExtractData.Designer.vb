'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsExtractData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Private tabletblCompany As tblCompanyDataTable
    
    Private tabletblDepartment As tblDepartmentDataTable
    
    Private tabletblHolidays As tblHolidaysDataTable
    
    Private tabletblLocation As tblLocationDataTable
    
    Private tabletblOvertime As tblOvertimeDataTable
    
    Private tabletblPayType As tblPayTypeDataTable
    
    Private tabletblProfile As tblProfileDataTable
    
    Private tabletblShift As tblShiftDataTable
    
    Private tabletblSystem As tblSystemDataTable
    
    Private tabletblTotals As tblTotalsDataTable
    
    Private tabletblTransactions As tblTransactionsDataTable
    
    Private relationtblOvertimetblPayType As Global.System.Data.DataRelation
    
    Private relationtblCompanytblProfile As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblProfile As Global.System.Data.DataRelation
    
    Private relationtblHolidaystblProfile As Global.System.Data.DataRelation
    
    Private relationtblLocationtblProfile As Global.System.Data.DataRelation
    
    Private relationtblPayTypetblProfile As Global.System.Data.DataRelation
    
    Private relationtblShifttblProfile As Global.System.Data.DataRelation
    
    Private relationtblCompanytblTransactions As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblTransactions As Global.System.Data.DataRelation
    
    Private relationtblLocationtblTransactions As Global.System.Data.DataRelation
    
    Private relationtblProfiletblTransactions As Global.System.Data.DataRelation
    
    Private relationtblShifttblTransactions As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompany() As tblCompanyDataTable
        Get
            Return Me.tabletblCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDepartment() As tblDepartmentDataTable
        Get
            Return Me.tabletblDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHolidays() As tblHolidaysDataTable
        Get
            Return Me.tabletblHolidays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOvertime() As tblOvertimeDataTable
        Get
            Return Me.tabletblOvertime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayType() As tblPayTypeDataTable
        Get
            Return Me.tabletblPayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProfile() As tblProfileDataTable
        Get
            Return Me.tabletblProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblShift() As tblShiftDataTable
        Get
            Return Me.tabletblShift
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSystem() As tblSystemDataTable
        Get
            Return Me.tabletblSystem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTotals() As tblTotalsDataTable
        Get
            Return Me.tabletblTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransactions() As tblTransactionsDataTable
        Get
            Return Me.tabletblTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsExtractData = CType(MyBase.Clone,dsExtractData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblCompany = CType(MyBase.Tables("tblCompany"),tblCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompany) Is Nothing) Then
                Me.tabletblCompany.InitVars
            End If
        End If
        Me.tabletblDepartment = CType(MyBase.Tables("tblDepartment"),tblDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepartment) Is Nothing) Then
                Me.tabletblDepartment.InitVars
            End If
        End If
        Me.tabletblHolidays = CType(MyBase.Tables("tblHolidays"),tblHolidaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHolidays) Is Nothing) Then
                Me.tabletblHolidays.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblOvertime = CType(MyBase.Tables("tblOvertime"),tblOvertimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOvertime) Is Nothing) Then
                Me.tabletblOvertime.InitVars
            End If
        End If
        Me.tabletblPayType = CType(MyBase.Tables("tblPayType"),tblPayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayType) Is Nothing) Then
                Me.tabletblPayType.InitVars
            End If
        End If
        Me.tabletblProfile = CType(MyBase.Tables("tblProfile"),tblProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProfile) Is Nothing) Then
                Me.tabletblProfile.InitVars
            End If
        End If
        Me.tabletblShift = CType(MyBase.Tables("tblShift"),tblShiftDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblShift) Is Nothing) Then
                Me.tabletblShift.InitVars
            End If
        End If
        Me.tabletblSystem = CType(MyBase.Tables("tblSystem"),tblSystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSystem) Is Nothing) Then
                Me.tabletblSystem.InitVars
            End If
        End If
        Me.tabletblTotals = CType(MyBase.Tables("tblTotals"),tblTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotals) Is Nothing) Then
                Me.tabletblTotals.InitVars
            End If
        End If
        Me.tabletblTransactions = CType(MyBase.Tables("tblTransactions"),tblTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransactions) Is Nothing) Then
                Me.tabletblTransactions.InitVars
            End If
        End If
        Me.relationtblOvertimetblPayType = Me.Relations("tblOvertimetblPayType")
        Me.relationtblCompanytblProfile = Me.Relations("tblCompanytblProfile")
        Me.relationtblDepartmenttblProfile = Me.Relations("tblDepartmenttblProfile")
        Me.relationtblHolidaystblProfile = Me.Relations("tblHolidaystblProfile")
        Me.relationtblLocationtblProfile = Me.Relations("tblLocationtblProfile")
        Me.relationtblPayTypetblProfile = Me.Relations("tblPayTypetblProfile")
        Me.relationtblShifttblProfile = Me.Relations("tblShifttblProfile")
        Me.relationtblCompanytblTransactions = Me.Relations("tblCompanytblTransactions")
        Me.relationtblDepartmenttblTransactions = Me.Relations("tblDepartmenttblTransactions")
        Me.relationtblLocationtblTransactions = Me.Relations("tblLocationtblTransactions")
        Me.relationtblProfiletblTransactions = Me.Relations("tblProfiletblTransactions")
        Me.relationtblShifttblTransactions = Me.Relations("tblShifttblTransactions")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsExtractData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsExtractData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCompany = New tblCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblCompany)
        Me.tabletblDepartment = New tblDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblDepartment)
        Me.tabletblHolidays = New tblHolidaysDataTable()
        MyBase.Tables.Add(Me.tabletblHolidays)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblOvertime = New tblOvertimeDataTable()
        MyBase.Tables.Add(Me.tabletblOvertime)
        Me.tabletblPayType = New tblPayTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPayType)
        Me.tabletblProfile = New tblProfileDataTable()
        MyBase.Tables.Add(Me.tabletblProfile)
        Me.tabletblShift = New tblShiftDataTable()
        MyBase.Tables.Add(Me.tabletblShift)
        Me.tabletblSystem = New tblSystemDataTable()
        MyBase.Tables.Add(Me.tabletblSystem)
        Me.tabletblTotals = New tblTotalsDataTable()
        MyBase.Tables.Add(Me.tabletblTotals)
        Me.tabletblTransactions = New tblTransactionsDataTable()
        MyBase.Tables.Add(Me.tabletblTransactions)
        Me.relationtblOvertimetblPayType = New Global.System.Data.DataRelation("tblOvertimetblPayType", New Global.System.Data.DataColumn() {Me.tabletblOvertime.idxOvertimeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPayType.ptrOvertimeColumn}, false)
        Me.Relations.Add(Me.relationtblOvertimetblPayType)
        Me.relationtblCompanytblProfile = New Global.System.Data.DataRelation("tblCompanytblProfile", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrCompanyColumn}, false)
        Me.Relations.Add(Me.relationtblCompanytblProfile)
        Me.relationtblDepartmenttblProfile = New Global.System.Data.DataRelation("tblDepartmenttblProfile", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrDepartmentColumn}, false)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile)
        Me.relationtblHolidaystblProfile = New Global.System.Data.DataRelation("tblHolidaystblProfile", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrHolidayColumn}, false)
        Me.Relations.Add(Me.relationtblHolidaystblProfile)
        Me.relationtblLocationtblProfile = New Global.System.Data.DataRelation("tblLocationtblProfile", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrLocationColumn}, false)
        Me.Relations.Add(Me.relationtblLocationtblProfile)
        Me.relationtblPayTypetblProfile = New Global.System.Data.DataRelation("tblPayTypetblProfile", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPayTypeColumn}, false)
        Me.Relations.Add(Me.relationtblPayTypetblProfile)
        Me.relationtblShifttblProfile = New Global.System.Data.DataRelation("tblShifttblProfile", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrShiftColumn}, false)
        Me.Relations.Add(Me.relationtblShifttblProfile)
        Me.relationtblCompanytblTransactions = New Global.System.Data.DataRelation("tblCompanytblTransactions", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrCompanyColumn}, false)
        Me.Relations.Add(Me.relationtblCompanytblTransactions)
        Me.relationtblDepartmenttblTransactions = New Global.System.Data.DataRelation("tblDepartmenttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrDepartmentColumn}, false)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions)
        Me.relationtblLocationtblTransactions = New Global.System.Data.DataRelation("tblLocationtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrLocationColumn}, false)
        Me.Relations.Add(Me.relationtblLocationtblTransactions)
        Me.relationtblProfiletblTransactions = New Global.System.Data.DataRelation("tblProfiletblTransactions", New Global.System.Data.DataColumn() {Me.tabletblProfile.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrProfileColumn}, false)
        Me.Relations.Add(Me.relationtblProfiletblTransactions)
        Me.relationtblShifttblTransactions = New Global.System.Data.DataRelation("tblShifttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrShiftColumn}, false)
        Me.Relations.Add(Me.relationtblShifttblTransactions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHolidays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblOvertime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPayType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblShift() As Boolean
        Return false
    End Function
    
End Class
