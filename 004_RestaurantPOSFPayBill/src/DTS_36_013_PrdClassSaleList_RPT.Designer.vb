'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DTS_36_013_PrdClassSaleList_RPT"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DTS_36_013_PrdClassSaleList_RPT
    Inherits Global.System.Data.DataSet
    
    Private tableDTS_36_013_PrdClassSaleList_RPT As DTS_36_013_PrdClassSaleList_RPTDataTable
    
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
            If (Not (ds.Tables("DTS_36_013_PrdClassSaleList_RPT")) Is Nothing) Then
                MyBase.Tables.Add(New DTS_36_013_PrdClassSaleList_RPTDataTable(ds.Tables("DTS_36_013_PrdClassSaleList_RPT")))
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
    Public ReadOnly Property _DTS_36_013_PrdClassSaleList_RPT() As DTS_36_013_PrdClassSaleList_RPTDataTable
        Get
            Return Me.tableDTS_36_013_PrdClassSaleList_RPT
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
        Dim cln As DTS_36_013_PrdClassSaleList_RPT = CType(MyBase.Clone,DTS_36_013_PrdClassSaleList_RPT)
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
            If (Not (ds.Tables("DTS_36_013_PrdClassSaleList_RPT")) Is Nothing) Then
                MyBase.Tables.Add(New DTS_36_013_PrdClassSaleList_RPTDataTable(ds.Tables("DTS_36_013_PrdClassSaleList_RPT")))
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
        Me.tableDTS_36_013_PrdClassSaleList_RPT = CType(MyBase.Tables("DTS_36_013_PrdClassSaleList_RPT"),DTS_36_013_PrdClassSaleList_RPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTS_36_013_PrdClassSaleList_RPT) Is Nothing) Then
                Me.tableDTS_36_013_PrdClassSaleList_RPT.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DTS_36_013_PrdClassSaleList_RPT"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DTS_36_013_PrdClassSaleList_RPT.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTS_36_013_PrdClassSaleList_RPT = New DTS_36_013_PrdClassSaleList_RPTDataTable()
        MyBase.Tables.Add(Me.tableDTS_36_013_PrdClassSaleList_RPT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_DTS_36_013_PrdClassSaleList_RPT() As Boolean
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
        Dim ds As DTS_36_013_PrdClassSaleList_RPT = New DTS_36_013_PrdClassSaleList_RPT()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DTS_36_013_PrdClassSaleList_RPTRowChangeEventHandler(ByVal sender As Object, ByVal e As DTS_36_013_PrdClassSaleList_RPTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DTS_36_013_PrdClassSaleList_RPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPCSL_PRD_CLASS As Global.System.Data.DataColumn
        
        Private columnPCSL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnPCSL_SUM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTS_36_013_PrdClassSaleList_RPT"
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
        Public ReadOnly Property PCSL_PRD_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCSL_PRD_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCSL_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCSL_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCSL_SUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCSL_SUM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTS_36_013_PrdClassSaleList_RPTRow
            Get
                Return CType(Me.Rows(index),DTS_36_013_PrdClassSaleList_RPTRow)
            End Get
        End Property
        
        Public Event DTS_36_013_PrdClassSaleList_RPTRowChanging As DTS_36_013_PrdClassSaleList_RPTRowChangeEventHandler
        
        Public Event DTS_36_013_PrdClassSaleList_RPTRowChanged As DTS_36_013_PrdClassSaleList_RPTRowChangeEventHandler
        
        Public Event DTS_36_013_PrdClassSaleList_RPTRowDeleting As DTS_36_013_PrdClassSaleList_RPTRowChangeEventHandler
        
        Public Event DTS_36_013_PrdClassSaleList_RPTRowDeleted As DTS_36_013_PrdClassSaleList_RPTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDTS_36_013_PrdClassSaleList_RPTRow(ByVal row As DTS_36_013_PrdClassSaleList_RPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDTS_36_013_PrdClassSaleList_RPTRow(ByVal PCSL_PRD_CLASS As String, ByVal PCSL_AMOUNT As String, ByVal PCSL_SUM As String) As DTS_36_013_PrdClassSaleList_RPTRow
            Dim rowDTS_36_013_PrdClassSaleList_RPTRow As DTS_36_013_PrdClassSaleList_RPTRow = CType(Me.NewRow,DTS_36_013_PrdClassSaleList_RPTRow)
            Dim columnValuesArray() As Object = New Object() {PCSL_PRD_CLASS, PCSL_AMOUNT, PCSL_SUM}
            rowDTS_36_013_PrdClassSaleList_RPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTS_36_013_PrdClassSaleList_RPTRow)
            Return rowDTS_36_013_PrdClassSaleList_RPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTS_36_013_PrdClassSaleList_RPTDataTable = CType(MyBase.Clone,DTS_36_013_PrdClassSaleList_RPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTS_36_013_PrdClassSaleList_RPTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPCSL_PRD_CLASS = MyBase.Columns("PCSL_PRD_CLASS")
            Me.columnPCSL_AMOUNT = MyBase.Columns("PCSL_AMOUNT")
            Me.columnPCSL_SUM = MyBase.Columns("PCSL_SUM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPCSL_PRD_CLASS = New Global.System.Data.DataColumn("PCSL_PRD_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCSL_PRD_CLASS)
            Me.columnPCSL_AMOUNT = New Global.System.Data.DataColumn("PCSL_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCSL_AMOUNT)
            Me.columnPCSL_SUM = New Global.System.Data.DataColumn("PCSL_SUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCSL_SUM)
            Me.ExtendedProperties.Add("Generator_TablePropName", "_DTS_36_013_PrdClassSaleList_RPT")
            Me.ExtendedProperties.Add("Generator_UserTableName", "DTS_36_013_PrdClassSaleList_RPT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDTS_36_013_PrdClassSaleList_RPTRow() As DTS_36_013_PrdClassSaleList_RPTRow
            Return CType(Me.NewRow,DTS_36_013_PrdClassSaleList_RPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTS_36_013_PrdClassSaleList_RPTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTS_36_013_PrdClassSaleList_RPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTS_36_013_PrdClassSaleList_RPTRowChanged(Me, New DTS_36_013_PrdClassSaleList_RPTRowChangeEvent(CType(e.Row,DTS_36_013_PrdClassSaleList_RPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTS_36_013_PrdClassSaleList_RPTRowChanging(Me, New DTS_36_013_PrdClassSaleList_RPTRowChangeEvent(CType(e.Row,DTS_36_013_PrdClassSaleList_RPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTS_36_013_PrdClassSaleList_RPTRowDeleted(Me, New DTS_36_013_PrdClassSaleList_RPTRowChangeEvent(CType(e.Row,DTS_36_013_PrdClassSaleList_RPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTS_36_013_PrdClassSaleList_RPTRowDeleting(Me, New DTS_36_013_PrdClassSaleList_RPTRowChangeEvent(CType(e.Row,DTS_36_013_PrdClassSaleList_RPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDTS_36_013_PrdClassSaleList_RPTRow(ByVal row As DTS_36_013_PrdClassSaleList_RPTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DTS_36_013_PrdClassSaleList_RPT = New DTS_36_013_PrdClassSaleList_RPT()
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
            attribute2.FixedValue = "DTS_36_013_PrdClassSaleList_RPTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DTS_36_013_PrdClassSaleList_RPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDTS_36_013_PrdClassSaleList_RPT As DTS_36_013_PrdClassSaleList_RPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTS_36_013_PrdClassSaleList_RPT = CType(Me.Table,DTS_36_013_PrdClassSaleList_RPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCSL_PRD_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_PRD_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_013_PrdClassSaleList_RPT' 中資料行 'PCSL_PRD_CLASS' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_PRD_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCSL_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_013_PrdClassSaleList_RPT' 中資料行 'PCSL_AMOUNT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCSL_SUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_SUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_013_PrdClassSaleList_RPT' 中資料行 'PCSL_SUM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_SUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCSL_PRD_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_PRD_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCSL_PRD_CLASSNull()
            Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_PRD_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCSL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCSL_AMOUNTNull()
            Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCSL_SUMNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_SUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCSL_SUMNull()
            Me(Me.tableDTS_36_013_PrdClassSaleList_RPT.PCSL_SUMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DTS_36_013_PrdClassSaleList_RPTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTS_36_013_PrdClassSaleList_RPTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DTS_36_013_PrdClassSaleList_RPTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DTS_36_013_PrdClassSaleList_RPTRow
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
