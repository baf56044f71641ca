'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ir56bDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ir56bDS
    Inherits Global.System.Data.DataSet
    
    Private tableEmployee As EmployeeDataTable
    
    Private tableEmployer As EmployerDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Employee")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Employee")))
            End If
            If (Not (ds.Tables("Employer")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerDataTable(ds.Tables("Employer")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employee() As EmployeeDataTable
        Get
            Return Me.tableEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employer() As EmployerDataTable
        Get
            Return Me.tableEmployer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ir56bDS = CType(MyBase.Clone,ir56bDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Employee")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Employee")))
            End If
            If (Not (ds.Tables("Employer")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerDataTable(ds.Tables("Employer")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEmployee = CType(MyBase.Tables("Employee"),EmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployee) Is Nothing) Then
                Me.tableEmployee.InitVars
            End If
        End If
        Me.tableEmployer = CType(MyBase.Tables("Employer"),EmployerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployer) Is Nothing) Then
                Me.tableEmployer.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ir56bDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ir56bDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEmployee = New EmployeeDataTable()
        MyBase.Tables.Add(Me.tableEmployee)
        Me.tableEmployer = New EmployerDataTable()
        MyBase.Tables.Add(Me.tableEmployer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ir56bDS = New ir56bDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub EmployeeRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeeRowChangeEvent)
    
    Public Delegate Sub EmployerRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployerRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EmployeeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEMID As Global.System.Data.DataColumn
        
        Private columnEStatus As Global.System.Data.DataColumn
        
        Private columnSheetNo As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnChineseName As Global.System.Data.DataColumn
        
        Private columnHKID As Global.System.Data.DataColumn
        
        Private columnChkDigit As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnMStatus As Global.System.Data.DataColumn
        
        Private columnPassport As Global.System.Data.DataColumn
        
        Private columnSpouseName As Global.System.Data.DataColumn
        
        Private columnSpouseHKID As Global.System.Data.DataColumn
        
        Private columnSpouseChkDigit As Global.System.Data.DataColumn
        
        Private columnSpousePassport As Global.System.Data.DataColumn
        
        Private columnRAreaCode As Global.System.Data.DataColumn
        
        Private columnRAddress1 As Global.System.Data.DataColumn
        
        Private columnRAddress2 As Global.System.Data.DataColumn
        
        Private columnCAddress As Global.System.Data.DataColumn
        
        Private columnCapacity As Global.System.Data.DataColumn
        
        Private columnPEmployer As Global.System.Data.DataColumn
        
        Private columnEDay1 As Global.System.Data.DataColumn
        
        Private columnEMonth1 As Global.System.Data.DataColumn
        
        Private columnEYear1 As Global.System.Data.DataColumn
        
        Private columnEDay2 As Global.System.Data.DataColumn
        
        Private columnEMonth2 As Global.System.Data.DataColumn
        
        Private columnEYear2 As Global.System.Data.DataColumn
        
        Private columnkNature1 As Global.System.Data.DataColumn
        
        Private columnkNature2 As Global.System.Data.DataColumn
        
        Private columnkNature3 As Global.System.Data.DataColumn
        
        Private columnaPeriod As Global.System.Data.DataColumn
        
        Private columnbPeriod As Global.System.Data.DataColumn
        
        Private columncPeriod As Global.System.Data.DataColumn
        
        Private columndPeriod As Global.System.Data.DataColumn
        
        Private columnePeriod As Global.System.Data.DataColumn
        
        Private columnfPeriod As Global.System.Data.DataColumn
        
        Private columngPeriod As Global.System.Data.DataColumn
        
        Private columnhPeriod As Global.System.Data.DataColumn
        
        Private columniPeriod As Global.System.Data.DataColumn
        
        Private columnjPeriod As Global.System.Data.DataColumn
        
        Private columnkPeriod1 As Global.System.Data.DataColumn
        
        Private columnkPeriod2 As Global.System.Data.DataColumn
        
        Private columnkPeriod3 As Global.System.Data.DataColumn
        
        Private columnlPeriod As Global.System.Data.DataColumn
        
        Private columnaIncome As Global.System.Data.DataColumn
        
        Private columnbIncome As Global.System.Data.DataColumn
        
        Private columncIncome As Global.System.Data.DataColumn
        
        Private columndIncome As Global.System.Data.DataColumn
        
        Private columneIncome As Global.System.Data.DataColumn
        
        Private columnfIncome As Global.System.Data.DataColumn
        
        Private columngIncome As Global.System.Data.DataColumn
        
        Private columnhIncome As Global.System.Data.DataColumn
        
        Private columniIncome As Global.System.Data.DataColumn
        
        Private columnjIncome As Global.System.Data.DataColumn
        
        Private columnkIncome1 As Global.System.Data.DataColumn
        
        Private columnkIncome2 As Global.System.Data.DataColumn
        
        Private columnkIncome3 As Global.System.Data.DataColumn
        
        Private columnlIncome As Global.System.Data.DataColumn
        
        Private columnQFlag As Global.System.Data.DataColumn
        
        Private columnQ1Address1 As Global.System.Data.DataColumn
        
        Private columnQ1Address2 As Global.System.Data.DataColumn
        
        Private columnQ1Nature As Global.System.Data.DataColumn
        
        Private columnQ1Period As Global.System.Data.DataColumn
        
        Private columnQ1Rent1 As Global.System.Data.DataColumn
        
        Private columnQ1Rent2 As Global.System.Data.DataColumn
        
        Private columnQ1Rent3 As Global.System.Data.DataColumn
        
        Private columnQ1Rent4 As Global.System.Data.DataColumn
        
        Private columnQ2Address1 As Global.System.Data.DataColumn
        
        Private columnQ2Address2 As Global.System.Data.DataColumn
        
        Private columnQ2Nature As Global.System.Data.DataColumn
        
        Private columnQ2Period As Global.System.Data.DataColumn
        
        Private columnQ2Rent1 As Global.System.Data.DataColumn
        
        Private columnQ2Rent2 As Global.System.Data.DataColumn
        
        Private columnQ2Rent3 As Global.System.Data.DataColumn
        
        Private columnQ2Rent4 As Global.System.Data.DataColumn
        
        Private columnOSeaFlag As Global.System.Data.DataColumn
        
        Private columnOSeaAmount As Global.System.Data.DataColumn
        
        Private columnOSeaName As Global.System.Data.DataColumn
        
        Private columnOSeaAddress As Global.System.Data.DataColumn
        
        Private columnFileNo As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SheetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChineseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChineseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HKIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChkDigitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChkDigit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseHKIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseHKID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseChkDigitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseChkDigit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpousePassportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpousePassport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAreaCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAreaCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEmployer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDay1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDay1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMonth1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMonth1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EYear1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEYear1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDay2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMonth2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMonth2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EYear2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEYear2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kNature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkNature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kNature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkNature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kNature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkNature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kPeriod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkPeriod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kPeriod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkPeriod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kPeriod3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkPeriod3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kIncome1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkIncome1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kIncome2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkIncome2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kIncome3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkIncome3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Address2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1NatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Nature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Rent1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Rent1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Rent2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Rent2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Rent3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Rent3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q1Rent4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ1Rent4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Address2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2NatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Nature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Rent1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Rent1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Rent2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Rent2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Rent3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Rent3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Rent4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2Rent4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSeaFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSeaFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSeaAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSeaAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSeaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSeaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSeaAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSeaAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeeRow
            Get
                Return CType(Me.Rows(index),EmployeeRow)
            End Get
        End Property
        
        Public Event EmployeeRowChanging As EmployeeRowChangeEventHandler
        
        Public Event EmployeeRowChanged As EmployeeRowChangeEventHandler
        
        Public Event EmployeeRowDeleting As EmployeeRowChangeEventHandler
        
        Public Event EmployeeRowDeleted As EmployeeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployeeRow(ByVal row As EmployeeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployeeRow( _
                    ByVal EMID As String,  _
                    ByVal EStatus As String,  _
                    ByVal SheetNo As String,  _
                    ByVal Surname As String,  _
                    ByVal FirstName As String,  _
                    ByVal ChineseName As String,  _
                    ByVal HKID As String,  _
                    ByVal ChkDigit As String,  _
                    ByVal Sex As String,  _
                    ByVal MStatus As String,  _
                    ByVal Passport As String,  _
                    ByVal SpouseName As String,  _
                    ByVal SpouseHKID As String,  _
                    ByVal SpouseChkDigit As String,  _
                    ByVal SpousePassport As String,  _
                    ByVal RAreaCode As String,  _
                    ByVal RAddress1 As String,  _
                    ByVal RAddress2 As String,  _
                    ByVal CAddress As String,  _
                    ByVal Capacity As String,  _
                    ByVal PEmployer As String,  _
                    ByVal EDay1 As String,  _
                    ByVal EMonth1 As String,  _
                    ByVal EYear1 As String,  _
                    ByVal EDay2 As String,  _
                    ByVal EMonth2 As String,  _
                    ByVal EYear2 As String,  _
                    ByVal kNature1 As String,  _
                    ByVal kNature2 As String,  _
                    ByVal kNature3 As String,  _
                    ByVal aPeriod As String,  _
                    ByVal bPeriod As String,  _
                    ByVal cPeriod As String,  _
                    ByVal dPeriod As String,  _
                    ByVal ePeriod As String,  _
                    ByVal fPeriod As String,  _
                    ByVal gPeriod As String,  _
                    ByVal hPeriod As String,  _
                    ByVal iPeriod As String,  _
                    ByVal jPeriod As String,  _
                    ByVal kPeriod1 As String,  _
                    ByVal kPeriod2 As String,  _
                    ByVal kPeriod3 As String,  _
                    ByVal lPeriod As String,  _
                    ByVal aIncome As String,  _
                    ByVal bIncome As String,  _
                    ByVal cIncome As String,  _
                    ByVal dIncome As String,  _
                    ByVal eIncome As String,  _
                    ByVal fIncome As String,  _
                    ByVal gIncome As String,  _
                    ByVal hIncome As String,  _
                    ByVal iIncome As String,  _
                    ByVal jIncome As String,  _
                    ByVal kIncome1 As String,  _
                    ByVal kIncome2 As String,  _
                    ByVal kIncome3 As String,  _
                    ByVal lIncome As String,  _
                    ByVal QFlag As String,  _
                    ByVal Q1Address1 As String,  _
                    ByVal Q1Address2 As String,  _
                    ByVal Q1Nature As String,  _
                    ByVal Q1Period As String,  _
                    ByVal Q1Rent1 As String,  _
                    ByVal Q1Rent2 As String,  _
                    ByVal Q1Rent3 As String,  _
                    ByVal Q1Rent4 As String,  _
                    ByVal Q2Address1 As String,  _
                    ByVal Q2Address2 As String,  _
                    ByVal Q2Nature As String,  _
                    ByVal Q2Period As String,  _
                    ByVal Q2Rent1 As String,  _
                    ByVal Q2Rent2 As String,  _
                    ByVal Q2Rent3 As String,  _
                    ByVal Q2Rent4 As String,  _
                    ByVal OSeaFlag As String,  _
                    ByVal OSeaAmount As String,  _
                    ByVal OSeaName As String,  _
                    ByVal OSeaAddress As String,  _
                    ByVal FileNo As String,  _
                    ByVal Remark As String) As EmployeeRow
            Dim rowEmployeeRow As EmployeeRow = CType(Me.NewRow,EmployeeRow)
            Dim columnValuesArray() As Object = New Object() {EMID, EStatus, SheetNo, Surname, FirstName, ChineseName, HKID, ChkDigit, Sex, MStatus, Passport, SpouseName, SpouseHKID, SpouseChkDigit, SpousePassport, RAreaCode, RAddress1, RAddress2, CAddress, Capacity, PEmployer, EDay1, EMonth1, EYear1, EDay2, EMonth2, EYear2, kNature1, kNature2, kNature3, aPeriod, bPeriod, cPeriod, dPeriod, ePeriod, fPeriod, gPeriod, hPeriod, iPeriod, jPeriod, kPeriod1, kPeriod2, kPeriod3, lPeriod, aIncome, bIncome, cIncome, dIncome, eIncome, fIncome, gIncome, hIncome, iIncome, jIncome, kIncome1, kIncome2, kIncome3, lIncome, QFlag, Q1Address1, Q1Address2, Q1Nature, Q1Period, Q1Rent1, Q1Rent2, Q1Rent3, Q1Rent4, Q2Address1, Q2Address2, Q2Nature, Q2Period, Q2Rent1, Q2Rent2, Q2Rent3, Q2Rent4, OSeaFlag, OSeaAmount, OSeaName, OSeaAddress, FileNo, Remark}
            rowEmployeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeeRow)
            Return rowEmployeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEMID(ByVal EMID As String) As EmployeeRow
            Return CType(Me.Rows.Find(New Object() {EMID}),EmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeeDataTable = CType(MyBase.Clone,EmployeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEMID = MyBase.Columns("EMID")
            Me.columnEStatus = MyBase.Columns("EStatus")
            Me.columnSheetNo = MyBase.Columns("SheetNo")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnChineseName = MyBase.Columns("ChineseName")
            Me.columnHKID = MyBase.Columns("HKID")
            Me.columnChkDigit = MyBase.Columns("ChkDigit")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnMStatus = MyBase.Columns("MStatus")
            Me.columnPassport = MyBase.Columns("Passport")
            Me.columnSpouseName = MyBase.Columns("SpouseName")
            Me.columnSpouseHKID = MyBase.Columns("SpouseHKID")
            Me.columnSpouseChkDigit = MyBase.Columns("SpouseChkDigit")
            Me.columnSpousePassport = MyBase.Columns("SpousePassport")
            Me.columnRAreaCode = MyBase.Columns("RAreaCode")
            Me.columnRAddress1 = MyBase.Columns("RAddress1")
            Me.columnRAddress2 = MyBase.Columns("RAddress2")
            Me.columnCAddress = MyBase.Columns("CAddress")
            Me.columnCapacity = MyBase.Columns("Capacity")
            Me.columnPEmployer = MyBase.Columns("PEmployer")
            Me.columnEDay1 = MyBase.Columns("EDay1")
            Me.columnEMonth1 = MyBase.Columns("EMonth1")
            Me.columnEYear1 = MyBase.Columns("EYear1")
            Me.columnEDay2 = MyBase.Columns("EDay2")
            Me.columnEMonth2 = MyBase.Columns("EMonth2")
            Me.columnEYear2 = MyBase.Columns("EYear2")
            Me.columnkNature1 = MyBase.Columns("kNature1")
            Me.columnkNature2 = MyBase.Columns("kNature2")
            Me.columnkNature3 = MyBase.Columns("kNature3")
            Me.columnaPeriod = MyBase.Columns("aPeriod")
            Me.columnbPeriod = MyBase.Columns("bPeriod")
            Me.columncPeriod = MyBase.Columns("cPeriod")
            Me.columndPeriod = MyBase.Columns("dPeriod")
            Me.columnePeriod = MyBase.Columns("ePeriod")
            Me.columnfPeriod = MyBase.Columns("fPeriod")
            Me.columngPeriod = MyBase.Columns("gPeriod")
            Me.columnhPeriod = MyBase.Columns("hPeriod")
            Me.columniPeriod = MyBase.Columns("iPeriod")
            Me.columnjPeriod = MyBase.Columns("jPeriod")
            Me.columnkPeriod1 = MyBase.Columns("kPeriod1")
            Me.columnkPeriod2 = MyBase.Columns("kPeriod2")
            Me.columnkPeriod3 = MyBase.Columns("kPeriod3")
            Me.columnlPeriod = MyBase.Columns("lPeriod")
            Me.columnaIncome = MyBase.Columns("aIncome")
            Me.columnbIncome = MyBase.Columns("bIncome")
            Me.columncIncome = MyBase.Columns("cIncome")
            Me.columndIncome = MyBase.Columns("dIncome")
            Me.columneIncome = MyBase.Columns("eIncome")
            Me.columnfIncome = MyBase.Columns("fIncome")
            Me.columngIncome = MyBase.Columns("gIncome")
            Me.columnhIncome = MyBase.Columns("hIncome")
            Me.columniIncome = MyBase.Columns("iIncome")
            Me.columnjIncome = MyBase.Columns("jIncome")
            Me.columnkIncome1 = MyBase.Columns("kIncome1")
            Me.columnkIncome2 = MyBase.Columns("kIncome2")
            Me.columnkIncome3 = MyBase.Columns("kIncome3")
            Me.columnlIncome = MyBase.Columns("lIncome")
            Me.columnQFlag = MyBase.Columns("QFlag")
            Me.columnQ1Address1 = MyBase.Columns("Q1Address1")
            Me.columnQ1Address2 = MyBase.Columns("Q1Address2")
            Me.columnQ1Nature = MyBase.Columns("Q1Nature")
            Me.columnQ1Period = MyBase.Columns("Q1Period")
            Me.columnQ1Rent1 = MyBase.Columns("Q1Rent1")
            Me.columnQ1Rent2 = MyBase.Columns("Q1Rent2")
            Me.columnQ1Rent3 = MyBase.Columns("Q1Rent3")
            Me.columnQ1Rent4 = MyBase.Columns("Q1Rent4")
            Me.columnQ2Address1 = MyBase.Columns("Q2Address1")
            Me.columnQ2Address2 = MyBase.Columns("Q2Address2")
            Me.columnQ2Nature = MyBase.Columns("Q2Nature")
            Me.columnQ2Period = MyBase.Columns("Q2Period")
            Me.columnQ2Rent1 = MyBase.Columns("Q2Rent1")
            Me.columnQ2Rent2 = MyBase.Columns("Q2Rent2")
            Me.columnQ2Rent3 = MyBase.Columns("Q2Rent3")
            Me.columnQ2Rent4 = MyBase.Columns("Q2Rent4")
            Me.columnOSeaFlag = MyBase.Columns("OSeaFlag")
            Me.columnOSeaAmount = MyBase.Columns("OSeaAmount")
            Me.columnOSeaName = MyBase.Columns("OSeaName")
            Me.columnOSeaAddress = MyBase.Columns("OSeaAddress")
            Me.columnFileNo = MyBase.Columns("FileNo")
            Me.columnRemark = MyBase.Columns("Remark")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEMID = New Global.System.Data.DataColumn("EMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMID)
            Me.columnEStatus = New Global.System.Data.DataColumn("EStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEStatus)
            Me.columnSheetNo = New Global.System.Data.DataColumn("SheetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheetNo)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnChineseName = New Global.System.Data.DataColumn("ChineseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChineseName)
            Me.columnHKID = New Global.System.Data.DataColumn("HKID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKID)
            Me.columnChkDigit = New Global.System.Data.DataColumn("ChkDigit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkDigit)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnMStatus = New Global.System.Data.DataColumn("MStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMStatus)
            Me.columnPassport = New Global.System.Data.DataColumn("Passport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassport)
            Me.columnSpouseName = New Global.System.Data.DataColumn("SpouseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseName)
            Me.columnSpouseHKID = New Global.System.Data.DataColumn("SpouseHKID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseHKID)
            Me.columnSpouseChkDigit = New Global.System.Data.DataColumn("SpouseChkDigit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseChkDigit)
            Me.columnSpousePassport = New Global.System.Data.DataColumn("SpousePassport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpousePassport)
            Me.columnRAreaCode = New Global.System.Data.DataColumn("RAreaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAreaCode)
            Me.columnRAddress1 = New Global.System.Data.DataColumn("RAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddress1)
            Me.columnRAddress2 = New Global.System.Data.DataColumn("RAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddress2)
            Me.columnCAddress = New Global.System.Data.DataColumn("CAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddress)
            Me.columnCapacity = New Global.System.Data.DataColumn("Capacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapacity)
            Me.columnPEmployer = New Global.System.Data.DataColumn("PEmployer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEmployer)
            Me.columnEDay1 = New Global.System.Data.DataColumn("EDay1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDay1)
            Me.columnEMonth1 = New Global.System.Data.DataColumn("EMonth1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMonth1)
            Me.columnEYear1 = New Global.System.Data.DataColumn("EYear1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEYear1)
            Me.columnEDay2 = New Global.System.Data.DataColumn("EDay2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDay2)
            Me.columnEMonth2 = New Global.System.Data.DataColumn("EMonth2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMonth2)
            Me.columnEYear2 = New Global.System.Data.DataColumn("EYear2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEYear2)
            Me.columnkNature1 = New Global.System.Data.DataColumn("kNature1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkNature1)
            Me.columnkNature2 = New Global.System.Data.DataColumn("kNature2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkNature2)
            Me.columnkNature3 = New Global.System.Data.DataColumn("kNature3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkNature3)
            Me.columnaPeriod = New Global.System.Data.DataColumn("aPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaPeriod)
            Me.columnbPeriod = New Global.System.Data.DataColumn("bPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbPeriod)
            Me.columncPeriod = New Global.System.Data.DataColumn("cPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPeriod)
            Me.columndPeriod = New Global.System.Data.DataColumn("dPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndPeriod)
            Me.columnePeriod = New Global.System.Data.DataColumn("ePeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnePeriod)
            Me.columnfPeriod = New Global.System.Data.DataColumn("fPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPeriod)
            Me.columngPeriod = New Global.System.Data.DataColumn("gPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngPeriod)
            Me.columnhPeriod = New Global.System.Data.DataColumn("hPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhPeriod)
            Me.columniPeriod = New Global.System.Data.DataColumn("iPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniPeriod)
            Me.columnjPeriod = New Global.System.Data.DataColumn("jPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjPeriod)
            Me.columnkPeriod1 = New Global.System.Data.DataColumn("kPeriod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkPeriod1)
            Me.columnkPeriod2 = New Global.System.Data.DataColumn("kPeriod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkPeriod2)
            Me.columnkPeriod3 = New Global.System.Data.DataColumn("kPeriod3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkPeriod3)
            Me.columnlPeriod = New Global.System.Data.DataColumn("lPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPeriod)
            Me.columnaIncome = New Global.System.Data.DataColumn("aIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaIncome)
            Me.columnbIncome = New Global.System.Data.DataColumn("bIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbIncome)
            Me.columncIncome = New Global.System.Data.DataColumn("cIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncIncome)
            Me.columndIncome = New Global.System.Data.DataColumn("dIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndIncome)
            Me.columneIncome = New Global.System.Data.DataColumn("eIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneIncome)
            Me.columnfIncome = New Global.System.Data.DataColumn("fIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfIncome)
            Me.columngIncome = New Global.System.Data.DataColumn("gIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngIncome)
            Me.columnhIncome = New Global.System.Data.DataColumn("hIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhIncome)
            Me.columniIncome = New Global.System.Data.DataColumn("iIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniIncome)
            Me.columnjIncome = New Global.System.Data.DataColumn("jIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjIncome)
            Me.columnkIncome1 = New Global.System.Data.DataColumn("kIncome1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkIncome1)
            Me.columnkIncome2 = New Global.System.Data.DataColumn("kIncome2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkIncome2)
            Me.columnkIncome3 = New Global.System.Data.DataColumn("kIncome3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkIncome3)
            Me.columnlIncome = New Global.System.Data.DataColumn("lIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlIncome)
            Me.columnQFlag = New Global.System.Data.DataColumn("QFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQFlag)
            Me.columnQ1Address1 = New Global.System.Data.DataColumn("Q1Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Address1)
            Me.columnQ1Address2 = New Global.System.Data.DataColumn("Q1Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Address2)
            Me.columnQ1Nature = New Global.System.Data.DataColumn("Q1Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Nature)
            Me.columnQ1Period = New Global.System.Data.DataColumn("Q1Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Period)
            Me.columnQ1Rent1 = New Global.System.Data.DataColumn("Q1Rent1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Rent1)
            Me.columnQ1Rent2 = New Global.System.Data.DataColumn("Q1Rent2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Rent2)
            Me.columnQ1Rent3 = New Global.System.Data.DataColumn("Q1Rent3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Rent3)
            Me.columnQ1Rent4 = New Global.System.Data.DataColumn("Q1Rent4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ1Rent4)
            Me.columnQ2Address1 = New Global.System.Data.DataColumn("Q2Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Address1)
            Me.columnQ2Address2 = New Global.System.Data.DataColumn("Q2Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Address2)
            Me.columnQ2Nature = New Global.System.Data.DataColumn("Q2Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Nature)
            Me.columnQ2Period = New Global.System.Data.DataColumn("Q2Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Period)
            Me.columnQ2Rent1 = New Global.System.Data.DataColumn("Q2Rent1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Rent1)
            Me.columnQ2Rent2 = New Global.System.Data.DataColumn("Q2Rent2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Rent2)
            Me.columnQ2Rent3 = New Global.System.Data.DataColumn("Q2Rent3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Rent3)
            Me.columnQ2Rent4 = New Global.System.Data.DataColumn("Q2Rent4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2Rent4)
            Me.columnOSeaFlag = New Global.System.Data.DataColumn("OSeaFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSeaFlag)
            Me.columnOSeaAmount = New Global.System.Data.DataColumn("OSeaAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSeaAmount)
            Me.columnOSeaName = New Global.System.Data.DataColumn("OSeaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSeaName)
            Me.columnOSeaAddress = New Global.System.Data.DataColumn("OSeaAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSeaAddress)
            Me.columnFileNo = New Global.System.Data.DataColumn("FileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileNo)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEMID}, true))
            Me.columnEMID.AllowDBNull = false
            Me.columnEMID.Unique = true
            Me.columnEMID.MaxLength = 6
            Me.columnEStatus.MaxLength = 1
            Me.columnSheetNo.MaxLength = 6
            Me.columnSurname.MaxLength = 20
            Me.columnFirstName.MaxLength = 55
            Me.columnChineseName.MaxLength = 50
            Me.columnHKID.MaxLength = 8
            Me.columnChkDigit.MaxLength = 1
            Me.columnSex.MaxLength = 1
            Me.columnMStatus.MaxLength = 1
            Me.columnPassport.MaxLength = 40
            Me.columnSpouseName.MaxLength = 50
            Me.columnSpouseHKID.MaxLength = 8
            Me.columnSpouseChkDigit.MaxLength = 1
            Me.columnSpousePassport.MaxLength = 40
            Me.columnRAreaCode.MaxLength = 1
            Me.columnRAddress1.MaxLength = 45
            Me.columnRAddress2.MaxLength = 45
            Me.columnCAddress.MaxLength = 60
            Me.columnCapacity.MaxLength = 40
            Me.columnPEmployer.MaxLength = 30
            Me.columnEDay1.MaxLength = 2
            Me.columnEMonth1.MaxLength = 2
            Me.columnEYear1.MaxLength = 4
            Me.columnEDay2.MaxLength = 2
            Me.columnEMonth2.MaxLength = 2
            Me.columnEYear2.MaxLength = 4
            Me.columnkNature1.MaxLength = 35
            Me.columnkNature2.MaxLength = 35
            Me.columnkNature3.MaxLength = 35
            Me.columnaPeriod.MaxLength = 19
            Me.columnbPeriod.MaxLength = 19
            Me.columncPeriod.MaxLength = 19
            Me.columndPeriod.MaxLength = 19
            Me.columnePeriod.MaxLength = 19
            Me.columnfPeriod.MaxLength = 19
            Me.columngPeriod.MaxLength = 19
            Me.columnhPeriod.MaxLength = 19
            Me.columniPeriod.MaxLength = 19
            Me.columnjPeriod.MaxLength = 19
            Me.columnkPeriod1.MaxLength = 19
            Me.columnkPeriod2.MaxLength = 19
            Me.columnkPeriod3.MaxLength = 19
            Me.columnlPeriod.MaxLength = 19
            Me.columnaIncome.MaxLength = 11
            Me.columnbIncome.MaxLength = 11
            Me.columncIncome.MaxLength = 11
            Me.columndIncome.MaxLength = 11
            Me.columneIncome.MaxLength = 11
            Me.columnfIncome.MaxLength = 11
            Me.columngIncome.MaxLength = 11
            Me.columnhIncome.MaxLength = 11
            Me.columniIncome.MaxLength = 11
            Me.columnjIncome.MaxLength = 11
            Me.columnkIncome1.MaxLength = 11
            Me.columnkIncome2.MaxLength = 11
            Me.columnkIncome3.MaxLength = 11
            Me.columnlIncome.MaxLength = 11
            Me.columnQFlag.MaxLength = 1
            Me.columnQ1Address1.MaxLength = 55
            Me.columnQ1Address2.MaxLength = 55
            Me.columnQ1Nature.MaxLength = 19
            Me.columnQ1Period.MaxLength = 26
            Me.columnQ1Rent1.MaxLength = 9
            Me.columnQ1Rent2.MaxLength = 9
            Me.columnQ1Rent3.MaxLength = 9
            Me.columnQ1Rent4.MaxLength = 9
            Me.columnQ2Address1.MaxLength = 55
            Me.columnQ2Address2.MaxLength = 55
            Me.columnQ2Nature.MaxLength = 19
            Me.columnQ2Period.MaxLength = 26
            Me.columnQ2Rent1.MaxLength = 9
            Me.columnQ2Rent2.MaxLength = 9
            Me.columnQ2Rent3.MaxLength = 9
            Me.columnQ2Rent4.MaxLength = 9
            Me.columnOSeaFlag.MaxLength = 1
            Me.columnOSeaAmount.MaxLength = 20
            Me.columnOSeaName.MaxLength = 60
            Me.columnOSeaAddress.MaxLength = 60
            Me.columnFileNo.MaxLength = 13
            Me.columnRemark.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployeeRow() As EmployeeRow
            Return CType(Me.NewRow,EmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployeeRowChanged(Me, New EmployeeRowChangeEvent(CType(e.Row,EmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployeeRowChanging(Me, New EmployeeRowChangeEvent(CType(e.Row,EmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployeeRowDeleted(Me, New EmployeeRowChangeEvent(CType(e.Row,EmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployeeRowDeleting(Me, New EmployeeRowChangeEvent(CType(e.Row,EmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployeeRow(ByVal row As EmployeeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ir56bDS = New ir56bDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmployeeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EmployerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmprVersion As Global.System.Data.DataColumn
        
        Private columnEmprReturnYear As Global.System.Data.DataColumn
        
        Private columnEmprSession As Global.System.Data.DataColumn
        
        Private columnEmprBRN As Global.System.Data.DataColumn
        
        Private columnEmprName As Global.System.Data.DataColumn
        
        Private columnEmprDesignation As Global.System.Data.DataColumn
        
        Private columnEmprSubmissionDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprReturnYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprReturnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprSessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprSession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprBRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprBRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmprSubmissionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmprSubmissionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployerRow
            Get
                Return CType(Me.Rows(index),EmployerRow)
            End Get
        End Property
        
        Public Event EmployerRowChanging As EmployerRowChangeEventHandler
        
        Public Event EmployerRowChanged As EmployerRowChangeEventHandler
        
        Public Event EmployerRowDeleting As EmployerRowChangeEventHandler
        
        Public Event EmployerRowDeleted As EmployerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployerRow(ByVal row As EmployerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployerRow(ByVal EmprVersion As String, ByVal EmprReturnYear As String, ByVal EmprSession As String, ByVal EmprBRN As String, ByVal EmprName As String, ByVal EmprDesignation As String, ByVal EmprSubmissionDate As String) As EmployerRow
            Dim rowEmployerRow As EmployerRow = CType(Me.NewRow,EmployerRow)
            Dim columnValuesArray() As Object = New Object() {EmprVersion, EmprReturnYear, EmprSession, EmprBRN, EmprName, EmprDesignation, EmprSubmissionDate}
            rowEmployerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployerRow)
            Return rowEmployerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEmprBRN(ByVal EmprBRN As String) As EmployerRow
            Return CType(Me.Rows.Find(New Object() {EmprBRN}),EmployerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployerDataTable = CType(MyBase.Clone,EmployerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmprVersion = MyBase.Columns("EmprVersion")
            Me.columnEmprReturnYear = MyBase.Columns("EmprReturnYear")
            Me.columnEmprSession = MyBase.Columns("EmprSession")
            Me.columnEmprBRN = MyBase.Columns("EmprBRN")
            Me.columnEmprName = MyBase.Columns("EmprName")
            Me.columnEmprDesignation = MyBase.Columns("EmprDesignation")
            Me.columnEmprSubmissionDate = MyBase.Columns("EmprSubmissionDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmprVersion = New Global.System.Data.DataColumn("EmprVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprVersion)
            Me.columnEmprReturnYear = New Global.System.Data.DataColumn("EmprReturnYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprReturnYear)
            Me.columnEmprSession = New Global.System.Data.DataColumn("EmprSession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprSession)
            Me.columnEmprBRN = New Global.System.Data.DataColumn("EmprBRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprBRN)
            Me.columnEmprName = New Global.System.Data.DataColumn("EmprName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprName)
            Me.columnEmprDesignation = New Global.System.Data.DataColumn("EmprDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprDesignation)
            Me.columnEmprSubmissionDate = New Global.System.Data.DataColumn("EmprSubmissionDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmprSubmissionDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmprBRN}, true))
            Me.columnEmprVersion.MaxLength = 10
            Me.columnEmprReturnYear.MaxLength = 4
            Me.columnEmprSession.MaxLength = 1
            Me.columnEmprBRN.AllowDBNull = false
            Me.columnEmprBRN.Unique = true
            Me.columnEmprBRN.MaxLength = 8
            Me.columnEmprName.MaxLength = 70
            Me.columnEmprDesignation.MaxLength = 25
            Me.columnEmprSubmissionDate.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployerRow() As EmployerRow
            Return CType(Me.NewRow,EmployerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployerRowChanged(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployerRowChanging(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployerRowDeleted(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployerRowDeleting(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployerRow(ByVal row As EmployerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ir56bDS = New ir56bDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmployerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployeeRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployee As EmployeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployee = CType(Me.Table,EmployeeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMID() As String
            Get
                Return CType(Me(Me.tableEmployee.EMIDColumn),String)
            End Get
            Set
                Me(Me.tableEmployee.EMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EStatus' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SheetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SheetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SheetNo' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SheetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChineseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.ChineseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChineseName' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.ChineseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HKID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.HKIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HKID' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.HKIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkDigit() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.ChkDigitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkDigit' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.ChkDigitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.MStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MStatus' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.MStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Passport() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.PassportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Passport' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.PassportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SpouseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpouseName' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SpouseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseHKID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SpouseHKIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpouseHKID' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SpouseHKIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseChkDigit() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SpouseChkDigitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpouseChkDigit' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SpouseChkDigitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpousePassport() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.SpousePassportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpousePassport' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.SpousePassportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAreaCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.RAreaCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAreaCode' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.RAreaCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.RAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddress1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.RAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.RAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddress2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.RAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.CAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddress' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.CAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.CapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capacity' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEmployer() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.PEmployerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEmployer' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.PEmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDay1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EDay1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDay1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EDay1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMonth1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EMonth1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMonth1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EMonth1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EYear1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EYear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDay2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EDay2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDay2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EDay2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMonth2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EMonth2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMonth2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EMonth2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EYear2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.EYear2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EYear2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.EYear2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kNature1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kNature1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kNature1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kNature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kNature2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kNature2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kNature2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kNature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kNature3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kNature3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kNature3' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kNature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.aPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.aPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.bPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.bPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.cPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.cPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.dPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.dPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ePeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.ePeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ePeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.ePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.fPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.fPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.gPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.gPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.hPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.hPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.iPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.iPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.jPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.jPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kPeriod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kPeriod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kPeriod1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kPeriod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kPeriod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kPeriod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kPeriod2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kPeriod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kPeriod3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kPeriod3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kPeriod3' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kPeriod3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.lPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lPeriod' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.lPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.aIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.aIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.bIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.bIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.cIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.cIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.dIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.dIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.eIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.eIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.fIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.fIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.gIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.gIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.hIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.hIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.iIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.iIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.jIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.jIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kIncome1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kIncome1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kIncome1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kIncome1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kIncome2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kIncome2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kIncome2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kIncome2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kIncome3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.kIncome3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kIncome3' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.kIncome3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.lIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lIncome' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.lIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.QFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QFlag' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.QFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Address1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Address2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Nature() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1NatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Nature' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1NatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Period() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Period' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Rent1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Rent1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Rent1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Rent1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Rent2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Rent2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Rent2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Rent2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Rent3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Rent3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Rent3' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Rent3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q1Rent4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q1Rent4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1Rent4' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q1Rent4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Address1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Address2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Nature() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2NatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Nature' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2NatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Period() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Period' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Rent1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Rent1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Rent1' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Rent1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Rent2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Rent2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Rent2' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Rent2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Rent3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Rent3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Rent3' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Rent3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2Rent4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.Q2Rent4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2Rent4' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.Q2Rent4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSeaFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.OSeaFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSeaFlag' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.OSeaFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSeaAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.OSeaAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSeaAmount' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.OSeaAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSeaName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.OSeaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSeaName' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.OSeaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSeaAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.OSeaAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSeaAddress' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.OSeaAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.FileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileNo' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.FileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployee.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'Employee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployee.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.EStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEStatusNull()
            Me(Me.tableEmployee.EStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSheetNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SheetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSheetNoNull()
            Me(Me.tableEmployee.SheetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurnameNull()
            Me(Me.tableEmployee.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableEmployee.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChineseNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.ChineseNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChineseNameNull()
            Me(Me.tableEmployee.ChineseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHKIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.HKIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHKIDNull()
            Me(Me.tableEmployee.HKIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChkDigitNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.ChkDigitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChkDigitNull()
            Me(Me.tableEmployee.ChkDigitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableEmployee.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.MStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMStatusNull()
            Me(Me.tableEmployee.MStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassportNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.PassportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassportNull()
            Me(Me.tableEmployee.PassportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SpouseNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseNameNull()
            Me(Me.tableEmployee.SpouseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseHKIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SpouseHKIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseHKIDNull()
            Me(Me.tableEmployee.SpouseHKIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseChkDigitNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SpouseChkDigitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseChkDigitNull()
            Me(Me.tableEmployee.SpouseChkDigitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpousePassportNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.SpousePassportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpousePassportNull()
            Me(Me.tableEmployee.SpousePassportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAreaCodeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.RAreaCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAreaCodeNull()
            Me(Me.tableEmployee.RAreaCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddress1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.RAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddress1Null()
            Me(Me.tableEmployee.RAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddress2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.RAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddress2Null()
            Me(Me.tableEmployee.RAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.CAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddressNull()
            Me(Me.tableEmployee.CAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapacityNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.CapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapacityNull()
            Me(Me.tableEmployee.CapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEmployerNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.PEmployerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEmployerNull()
            Me(Me.tableEmployee.PEmployerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDay1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EDay1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDay1Null()
            Me(Me.tableEmployee.EDay1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMonth1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EMonth1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMonth1Null()
            Me(Me.tableEmployee.EMonth1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEYear1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EYear1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEYear1Null()
            Me(Me.tableEmployee.EYear1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDay2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EDay2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDay2Null()
            Me(Me.tableEmployee.EDay2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMonth2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EMonth2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMonth2Null()
            Me(Me.tableEmployee.EMonth2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEYear2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.EYear2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEYear2Null()
            Me(Me.tableEmployee.EYear2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskNature1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kNature1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkNature1Null()
            Me(Me.tableEmployee.kNature1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskNature2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kNature2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkNature2Null()
            Me(Me.tableEmployee.kNature2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskNature3Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kNature3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkNature3Null()
            Me(Me.tableEmployee.kNature3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.aPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaPeriodNull()
            Me(Me.tableEmployee.aPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.bPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbPeriodNull()
            Me(Me.tableEmployee.bPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.cPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcPeriodNull()
            Me(Me.tableEmployee.cPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.dPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdPeriodNull()
            Me(Me.tableEmployee.dPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsePeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.ePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetePeriodNull()
            Me(Me.tableEmployee.ePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.fPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfPeriodNull()
            Me(Me.tableEmployee.fPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.gPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgPeriodNull()
            Me(Me.tableEmployee.gPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.hPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethPeriodNull()
            Me(Me.tableEmployee.hPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.iPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiPeriodNull()
            Me(Me.tableEmployee.iPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.jPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjPeriodNull()
            Me(Me.tableEmployee.jPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskPeriod1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kPeriod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkPeriod1Null()
            Me(Me.tableEmployee.kPeriod1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskPeriod2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kPeriod2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkPeriod2Null()
            Me(Me.tableEmployee.kPeriod2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskPeriod3Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kPeriod3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkPeriod3Null()
            Me(Me.tableEmployee.kPeriod3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.lPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlPeriodNull()
            Me(Me.tableEmployee.lPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.aIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaIncomeNull()
            Me(Me.tableEmployee.aIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.bIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbIncomeNull()
            Me(Me.tableEmployee.bIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.cIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcIncomeNull()
            Me(Me.tableEmployee.cIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.dIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdIncomeNull()
            Me(Me.tableEmployee.dIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.eIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteIncomeNull()
            Me(Me.tableEmployee.eIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.fIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfIncomeNull()
            Me(Me.tableEmployee.fIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.gIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgIncomeNull()
            Me(Me.tableEmployee.gIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.hIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethIncomeNull()
            Me(Me.tableEmployee.hIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.iIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiIncomeNull()
            Me(Me.tableEmployee.iIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.jIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjIncomeNull()
            Me(Me.tableEmployee.jIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskIncome1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kIncome1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkIncome1Null()
            Me(Me.tableEmployee.kIncome1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskIncome2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kIncome2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkIncome2Null()
            Me(Me.tableEmployee.kIncome2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskIncome3Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.kIncome3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkIncome3Null()
            Me(Me.tableEmployee.kIncome3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.lIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlIncomeNull()
            Me(Me.tableEmployee.lIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQFlagNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.QFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQFlagNull()
            Me(Me.tableEmployee.QFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Address1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Address1Null()
            Me(Me.tableEmployee.Q1Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Address2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Address2Null()
            Me(Me.tableEmployee.Q1Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1NatureNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1NatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1NatureNull()
            Me(Me.tableEmployee.Q1NatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1PeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1PeriodNull()
            Me(Me.tableEmployee.Q1PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Rent1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Rent1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Rent1Null()
            Me(Me.tableEmployee.Q1Rent1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Rent2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Rent2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Rent2Null()
            Me(Me.tableEmployee.Q1Rent2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Rent3Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Rent3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Rent3Null()
            Me(Me.tableEmployee.Q1Rent3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ1Rent4Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q1Rent4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ1Rent4Null()
            Me(Me.tableEmployee.Q1Rent4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Address1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Address1Null()
            Me(Me.tableEmployee.Q2Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Address2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Address2Null()
            Me(Me.tableEmployee.Q2Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2NatureNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2NatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2NatureNull()
            Me(Me.tableEmployee.Q2NatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2PeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2PeriodNull()
            Me(Me.tableEmployee.Q2PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Rent1Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Rent1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Rent1Null()
            Me(Me.tableEmployee.Q2Rent1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Rent2Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Rent2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Rent2Null()
            Me(Me.tableEmployee.Q2Rent2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Rent3Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Rent3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Rent3Null()
            Me(Me.tableEmployee.Q2Rent3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Rent4Null() As Boolean
            Return Me.IsNull(Me.tableEmployee.Q2Rent4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Rent4Null()
            Me(Me.tableEmployee.Q2Rent4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSeaFlagNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.OSeaFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSeaFlagNull()
            Me(Me.tableEmployee.OSeaFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSeaAmountNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.OSeaAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSeaAmountNull()
            Me(Me.tableEmployee.OSeaAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSeaNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.OSeaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSeaNameNull()
            Me(Me.tableEmployee.OSeaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSeaAddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.OSeaAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSeaAddressNull()
            Me(Me.tableEmployee.OSeaAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.FileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileNoNull()
            Me(Me.tableEmployee.FileNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableEmployee.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkNull()
            Me(Me.tableEmployee.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployerRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployer As EmployerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployer = CType(Me.Table,EmployerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprVersion' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprReturnYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprReturnYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprReturnYear' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprReturnYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprSession() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprSessionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprSession' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprSessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprBRN() As String
            Get
                Return CType(Me(Me.tableEmployer.EmprBRNColumn),String)
            End Get
            Set
                Me(Me.tableEmployer.EmprBRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprName' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprDesignation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprDesignationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprDesignation' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmprSubmissionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmprSubmissionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmprSubmissionDate' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmprSubmissionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprVersionNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprVersionNull()
            Me(Me.tableEmployer.EmprVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprReturnYearNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprReturnYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprReturnYearNull()
            Me(Me.tableEmployer.EmprReturnYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprSessionNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprSessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprSessionNull()
            Me(Me.tableEmployer.EmprSessionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprNameNull()
            Me(Me.tableEmployer.EmprNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprDesignationNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprDesignationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprDesignationNull()
            Me(Me.tableEmployer.EmprDesignationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmprSubmissionDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmprSubmissionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmprSubmissionDateNull()
            Me(Me.tableEmployer.EmprSubmissionDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployeeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmployeeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmployeeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmployeeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmployerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmployerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmployerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
