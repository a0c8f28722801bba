Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("GalmeRexVipDS"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class GalmeRexVipDS
    Inherits System.Data.DataSet
    
    Private tableCVTable As CVTableDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CVTable")) Is Nothing) Then
                MyBase.Tables.Add(New CVTableDataTable(ds.Tables("CVTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVTable() As CVTableDataTable
        Get
            Return Me.tableCVTable
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As GalmeRexVipDS = CType(MyBase.Clone,GalmeRexVipDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CVTable")) Is Nothing) Then
                MyBase.Tables.Add(New CVTableDataTable(ds.Tables("CVTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCVTable = CType(MyBase.Tables("CVTable"),CVTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVTable) Is Nothing) Then
                Me.tableCVTable.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GalmeRexVipDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GalmeRexVipDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCVTable = New CVTableDataTable()
        MyBase.Tables.Add(Me.tableCVTable)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVTable() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GalmeRexVipDS = New GalmeRexVipDS()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub CVTableRowChangeEventHandler(ByVal sender As Object, ByVal e As CVTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CVTableDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnTCV1 As System.Data.DataColumn
        
        Private columnTCV2 As System.Data.DataColumn
        
        Private columnTCV3 As System.Data.DataColumn
        
        Private columnTCV4 As System.Data.DataColumn
        
        Private columnTCV5 As System.Data.DataColumn
        
        Private columnTCV6 As System.Data.DataColumn
        
        Private columnTCV7 As System.Data.DataColumn
        
        Private columnTCV8 As System.Data.DataColumn
        
        Private columnTCV9 As System.Data.DataColumn
        
        Private columnTCV10 As System.Data.DataColumn
        
        Private columnTCV11 As System.Data.DataColumn
        
        Private columnTCV12 As System.Data.DataColumn
        
        Private columnTCV13 As System.Data.DataColumn
        
        Private columnTCV14 As System.Data.DataColumn
        
        Private columnTCV15 As System.Data.DataColumn
        
        Private columnTCV16 As System.Data.DataColumn
        
        Private columnTCV17 As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CVTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV1Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV2Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV3Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV4Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV5Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV5
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV6Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV6
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV7Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV7
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV8Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV8
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV9Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV9
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV10Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV10
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV11Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV11
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV12Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV12
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV13Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV13
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV14Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV14
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV15Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV15
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV16Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV16
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCV17Column() As System.Data.DataColumn
            Get
                Return Me.columnTCV17
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVTableRow
            Get
                Return CType(Me.Rows(index),CVTableRow)
            End Get
        End Property
        
        Public Event CVTableRowChanging As CVTableRowChangeEventHandler
        
        Public Event CVTableRowChanged As CVTableRowChangeEventHandler
        
        Public Event CVTableRowDeleting As CVTableRowChangeEventHandler
        
        Public Event CVTableRowDeleted As CVTableRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVTableRow(ByVal row As CVTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVTableRow(ByVal TCV1 As Integer, ByVal TCV2 As String, ByVal TCV3 As System.DateTime, ByVal TCV4 As String, ByVal TCV5 As String, ByVal TCV6 As String, ByVal TCV7 As String, ByVal TCV8 As String, ByVal TCV9 As String, ByVal TCV10 As String, ByVal TCV11 As String, ByVal TCV12 As String, ByVal TCV13 As String, ByVal TCV14 As String, ByVal TCV15 As String, ByVal TCV16 As String, ByVal TCV17 As Byte()) As CVTableRow
            Dim rowCVTableRow As CVTableRow = CType(Me.NewRow,CVTableRow)
            Dim columnValuesArray() As Object = New Object() {TCV1, TCV2, TCV3, TCV4, TCV5, TCV6, TCV7, TCV8, TCV9, TCV10, TCV11, TCV12, TCV13, TCV14, TCV15, TCV16, TCV17}
            rowCVTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVTableRow)
            Return rowCVTableRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTCV1(ByVal TCV1 As Integer) As CVTableRow
            Return CType(Me.Rows.Find(New Object() {TCV1}),CVTableRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As CVTableDataTable = CType(MyBase.Clone,CVTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New CVTableDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTCV1 = MyBase.Columns("TCV1")
            Me.columnTCV2 = MyBase.Columns("TCV2")
            Me.columnTCV3 = MyBase.Columns("TCV3")
            Me.columnTCV4 = MyBase.Columns("TCV4")
            Me.columnTCV5 = MyBase.Columns("TCV5")
            Me.columnTCV6 = MyBase.Columns("TCV6")
            Me.columnTCV7 = MyBase.Columns("TCV7")
            Me.columnTCV8 = MyBase.Columns("TCV8")
            Me.columnTCV9 = MyBase.Columns("TCV9")
            Me.columnTCV10 = MyBase.Columns("TCV10")
            Me.columnTCV11 = MyBase.Columns("TCV11")
            Me.columnTCV12 = MyBase.Columns("TCV12")
            Me.columnTCV13 = MyBase.Columns("TCV13")
            Me.columnTCV14 = MyBase.Columns("TCV14")
            Me.columnTCV15 = MyBase.Columns("TCV15")
            Me.columnTCV16 = MyBase.Columns("TCV16")
            Me.columnTCV17 = MyBase.Columns("TCV17")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTCV1 = New System.Data.DataColumn("TCV1", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV1)
            Me.columnTCV2 = New System.Data.DataColumn("TCV2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV2)
            Me.columnTCV3 = New System.Data.DataColumn("TCV3", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV3)
            Me.columnTCV4 = New System.Data.DataColumn("TCV4", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV4)
            Me.columnTCV5 = New System.Data.DataColumn("TCV5", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV5)
            Me.columnTCV6 = New System.Data.DataColumn("TCV6", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV6)
            Me.columnTCV7 = New System.Data.DataColumn("TCV7", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV7)
            Me.columnTCV8 = New System.Data.DataColumn("TCV8", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV8)
            Me.columnTCV9 = New System.Data.DataColumn("TCV9", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV9)
            Me.columnTCV10 = New System.Data.DataColumn("TCV10", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV10)
            Me.columnTCV11 = New System.Data.DataColumn("TCV11", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV11)
            Me.columnTCV12 = New System.Data.DataColumn("TCV12", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV12)
            Me.columnTCV13 = New System.Data.DataColumn("TCV13", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV13)
            Me.columnTCV14 = New System.Data.DataColumn("TCV14", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV14)
            Me.columnTCV15 = New System.Data.DataColumn("TCV15", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV15)
            Me.columnTCV16 = New System.Data.DataColumn("TCV16", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV16)
            Me.columnTCV17 = New System.Data.DataColumn("TCV17", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCV17)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnTCV1}, true))
            Me.columnTCV1.AllowDBNull = false
            Me.columnTCV1.Unique = true
            Me.columnTCV2.MaxLength = 536870910
            Me.columnTCV4.MaxLength = 536870910
            Me.columnTCV5.MaxLength = 536870910
            Me.columnTCV6.MaxLength = 536870910
            Me.columnTCV7.MaxLength = 536870910
            Me.columnTCV8.MaxLength = 536870910
            Me.columnTCV9.MaxLength = 536870910
            Me.columnTCV10.MaxLength = 536870910
            Me.columnTCV11.MaxLength = 536870910
            Me.columnTCV12.MaxLength = 536870910
            Me.columnTCV13.MaxLength = 536870910
            Me.columnTCV14.MaxLength = 536870910
            Me.columnTCV15.MaxLength = 536870910
            Me.columnTCV16.MaxLength = 536870910
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVTableRow() As CVTableRow
            Return CType(Me.NewRow,CVTableRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New CVTableRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CVTableRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVTableRowChangedEvent) Is Nothing) Then
                RaiseEvent CVTableRowChanged(Me, New CVTableRowChangeEvent(CType(e.Row,CVTableRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVTableRowChangingEvent) Is Nothing) Then
                RaiseEvent CVTableRowChanging(Me, New CVTableRowChangeEvent(CType(e.Row,CVTableRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent CVTableRowDeleted(Me, New CVTableRowChangeEvent(CType(e.Row,CVTableRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent CVTableRowDeleting(Me, New CVTableRowChangeEvent(CType(e.Row,CVTableRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVTableRow(ByVal row As CVTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GalmeRexVipDS = New GalmeRexVipDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CVTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CVTableRow
        Inherits System.Data.DataRow
        
        Private tableCVTable As CVTableDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVTable = CType(Me.Table,CVTableDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV1() As Integer
            Get
                Return CType(Me(Me.tableCVTable.TCV1Column),Integer)
            End Get
            Set
                Me(Me.tableCVTable.TCV1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV2' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV3() As System.DateTime
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV3Column),System.DateTime)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV3' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV4Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV4' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV5Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV5' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV6Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV6' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV6Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV7Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV7' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV7Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV8Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV8' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV8Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV9Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV9' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV9Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV10Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV10' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV10Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV11() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV11Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV11' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV11Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV12() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV12Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV12' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV12Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV13() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV13Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV13' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV13Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV14() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV14Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV14' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV14Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV15() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV15Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV15' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV15Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV16() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV16Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV16' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV16Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCV17() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCVTable.TCV17Column),Byte())
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TCV17' in table 'CVTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVTable.TCV17Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV2Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV2Null()
            Me(Me.tableCVTable.TCV2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV3Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV3Null()
            Me(Me.tableCVTable.TCV3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV4Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV4Null()
            Me(Me.tableCVTable.TCV4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV5Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV5Null()
            Me(Me.tableCVTable.TCV5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV6Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV6Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV6Null()
            Me(Me.tableCVTable.TCV6Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV7Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV7Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV7Null()
            Me(Me.tableCVTable.TCV7Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV8Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV8Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV8Null()
            Me(Me.tableCVTable.TCV8Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV9Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV9Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV9Null()
            Me(Me.tableCVTable.TCV9Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV10Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV10Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV10Null()
            Me(Me.tableCVTable.TCV10Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV11Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV11Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV11Null()
            Me(Me.tableCVTable.TCV11Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV12Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV12Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV12Null()
            Me(Me.tableCVTable.TCV12Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV13Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV13Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV13Null()
            Me(Me.tableCVTable.TCV13Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV14Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV14Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV14Null()
            Me(Me.tableCVTable.TCV14Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV15Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV15Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV15Null()
            Me(Me.tableCVTable.TCV15Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV16Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV16Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV16Null()
            Me(Me.tableCVTable.TCV16Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCV17Null() As Boolean
            Return Me.IsNull(Me.tableCVTable.TCV17Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCV17Null()
            Me(Me.tableCVTable.TCV17Column) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CVTableRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As CVTableRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CVTableRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CVTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
