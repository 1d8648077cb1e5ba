'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DTS_36_012_BillStatus_RPT"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DTS_36_012_BillStatus_RPT
    Inherits Global.System.Data.DataSet
    
    Private tableDTS_36_012_BillStatus_RPT As DTS_36_012_BillStatus_RPTDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DTS_36_012_BillStatus_RPT")) Is Nothing) Then
                MyBase.Tables.Add(New DTS_36_012_BillStatus_RPTDataTable(ds.Tables("DTS_36_012_BillStatus_RPT")))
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
    Public ReadOnly Property _DTS_36_012_BillStatus_RPT() As DTS_36_012_BillStatus_RPTDataTable
        Get
            Return Me.tableDTS_36_012_BillStatus_RPT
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
        Dim cln As DTS_36_012_BillStatus_RPT = CType(MyBase.Clone,DTS_36_012_BillStatus_RPT)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("DTS_36_012_BillStatus_RPT")) Is Nothing) Then
                MyBase.Tables.Add(New DTS_36_012_BillStatus_RPTDataTable(ds.Tables("DTS_36_012_BillStatus_RPT")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableDTS_36_012_BillStatus_RPT = CType(MyBase.Tables("DTS_36_012_BillStatus_RPT"),DTS_36_012_BillStatus_RPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTS_36_012_BillStatus_RPT) Is Nothing) Then
                Me.tableDTS_36_012_BillStatus_RPT.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DTS_36_012_BillStatus_RPT"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DTS_36_012_BillStatus_RPT.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTS_36_012_BillStatus_RPT = New DTS_36_012_BillStatus_RPTDataTable
        MyBase.Tables.Add(Me.tableDTS_36_012_BillStatus_RPT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_DTS_36_012_BillStatus_RPT() As Boolean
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
        Dim ds As DTS_36_012_BillStatus_RPT = New DTS_36_012_BillStatus_RPT
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DTS_36_012_BillStatus_RPTRowChangeEventHandler(ByVal sender As Object, ByVal e As DTS_36_012_BillStatus_RPTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DTS_36_012_BillStatus_RPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOUNTER_NO As Global.System.Data.DataColumn
        
        Private columnSETTLE_ID As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnLOGIN_TIME As Global.System.Data.DataColumn
        
        Private columnSER_NO As Global.System.Data.DataColumn
        
        Private columnRCPT_SER_NO As Global.System.Data.DataColumn
        
        Private columnSUM As Global.System.Data.DataColumn
        
        Private columnTOTAL_TAX_MON As Global.System.Data.DataColumn
        
        Private columnTOTAL_DIF_MON As Global.System.Data.DataColumn
        
        Private columnTOTAL_DISC_MON As Global.System.Data.DataColumn
        
        Private columnTOTAL_MON As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTS_36_012_BillStatus_RPT"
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
        Public ReadOnly Property COUNTER_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTER_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SETTLE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETTLE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOGIN_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SER_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSER_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCPT_SER_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCPT_SER_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_TAX_MONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_TAX_MON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_DIF_MONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_DIF_MON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_DISC_MONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_DISC_MON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_MONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_MON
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTS_36_012_BillStatus_RPTRow
            Get
                Return CType(Me.Rows(index),DTS_36_012_BillStatus_RPTRow)
            End Get
        End Property
        
        Public Event DTS_36_012_BillStatus_RPTRowChanging As DTS_36_012_BillStatus_RPTRowChangeEventHandler
        
        Public Event DTS_36_012_BillStatus_RPTRowChanged As DTS_36_012_BillStatus_RPTRowChangeEventHandler
        
        Public Event DTS_36_012_BillStatus_RPTRowDeleting As DTS_36_012_BillStatus_RPTRowChangeEventHandler
        
        Public Event DTS_36_012_BillStatus_RPTRowDeleted As DTS_36_012_BillStatus_RPTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDTS_36_012_BillStatus_RPTRow(ByVal row As DTS_36_012_BillStatus_RPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDTS_36_012_BillStatus_RPTRow(ByVal COUNTER_NO As String, ByVal SETTLE_ID As String, ByVal STATUS As String, ByVal LOGIN_TIME As String, ByVal SER_NO As String, ByVal RCPT_SER_NO As String, ByVal SUM As String, ByVal TOTAL_TAX_MON As String, ByVal TOTAL_DIF_MON As String, ByVal TOTAL_DISC_MON As String, ByVal TOTAL_MON As String) As DTS_36_012_BillStatus_RPTRow
            Dim rowDTS_36_012_BillStatus_RPTRow As DTS_36_012_BillStatus_RPTRow = CType(Me.NewRow,DTS_36_012_BillStatus_RPTRow)
            Dim columnValuesArray() As Object = New Object() {COUNTER_NO, SETTLE_ID, STATUS, LOGIN_TIME, SER_NO, RCPT_SER_NO, SUM, TOTAL_TAX_MON, TOTAL_DIF_MON, TOTAL_DISC_MON, TOTAL_MON}
            rowDTS_36_012_BillStatus_RPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTS_36_012_BillStatus_RPTRow)
            Return rowDTS_36_012_BillStatus_RPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTS_36_012_BillStatus_RPTDataTable = CType(MyBase.Clone,DTS_36_012_BillStatus_RPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTS_36_012_BillStatus_RPTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOUNTER_NO = MyBase.Columns("COUNTER_NO")
            Me.columnSETTLE_ID = MyBase.Columns("SETTLE_ID")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnLOGIN_TIME = MyBase.Columns("LOGIN_TIME")
            Me.columnSER_NO = MyBase.Columns("SER_NO")
            Me.columnRCPT_SER_NO = MyBase.Columns("RCPT_SER_NO")
            Me.columnSUM = MyBase.Columns("SUM")
            Me.columnTOTAL_TAX_MON = MyBase.Columns("TOTAL_TAX_MON")
            Me.columnTOTAL_DIF_MON = MyBase.Columns("TOTAL_DIF_MON")
            Me.columnTOTAL_DISC_MON = MyBase.Columns("TOTAL_DISC_MON")
            Me.columnTOTAL_MON = MyBase.Columns("TOTAL_MON")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOUNTER_NO = New Global.System.Data.DataColumn("COUNTER_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTER_NO)
            Me.columnSETTLE_ID = New Global.System.Data.DataColumn("SETTLE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLE_ID)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnLOGIN_TIME = New Global.System.Data.DataColumn("LOGIN_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_TIME)
            Me.columnSER_NO = New Global.System.Data.DataColumn("SER_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSER_NO)
            Me.columnRCPT_SER_NO = New Global.System.Data.DataColumn("RCPT_SER_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCPT_SER_NO)
            Me.columnSUM = New Global.System.Data.DataColumn("SUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUM)
            Me.columnTOTAL_TAX_MON = New Global.System.Data.DataColumn("TOTAL_TAX_MON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_TAX_MON)
            Me.columnTOTAL_DIF_MON = New Global.System.Data.DataColumn("TOTAL_DIF_MON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DIF_MON)
            Me.columnTOTAL_DISC_MON = New Global.System.Data.DataColumn("TOTAL_DISC_MON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DISC_MON)
            Me.columnTOTAL_MON = New Global.System.Data.DataColumn("TOTAL_MON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_MON)
            Me.ExtendedProperties.Add("Generator_TablePropName", "_DTS_36_012_BillStatus_RPT")
            Me.ExtendedProperties.Add("Generator_UserTableName", "DTS_36_012_BillStatus_RPT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDTS_36_012_BillStatus_RPTRow() As DTS_36_012_BillStatus_RPTRow
            Return CType(Me.NewRow,DTS_36_012_BillStatus_RPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTS_36_012_BillStatus_RPTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTS_36_012_BillStatus_RPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTS_36_012_BillStatus_RPTRowChangedEvent) Is Nothing) Then
                RaiseEvent DTS_36_012_BillStatus_RPTRowChanged(Me, New DTS_36_012_BillStatus_RPTRowChangeEvent(CType(e.Row,DTS_36_012_BillStatus_RPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTS_36_012_BillStatus_RPTRowChangingEvent) Is Nothing) Then
                RaiseEvent DTS_36_012_BillStatus_RPTRowChanging(Me, New DTS_36_012_BillStatus_RPTRowChangeEvent(CType(e.Row,DTS_36_012_BillStatus_RPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTS_36_012_BillStatus_RPTRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTS_36_012_BillStatus_RPTRowDeleted(Me, New DTS_36_012_BillStatus_RPTRowChangeEvent(CType(e.Row,DTS_36_012_BillStatus_RPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTS_36_012_BillStatus_RPTRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTS_36_012_BillStatus_RPTRowDeleting(Me, New DTS_36_012_BillStatus_RPTRowChangeEvent(CType(e.Row,DTS_36_012_BillStatus_RPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDTS_36_012_BillStatus_RPTRow(ByVal row As DTS_36_012_BillStatus_RPTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DTS_36_012_BillStatus_RPT = New DTS_36_012_BillStatus_RPT
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DTS_36_012_BillStatus_RPTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DTS_36_012_BillStatus_RPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDTS_36_012_BillStatus_RPT As DTS_36_012_BillStatus_RPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTS_36_012_BillStatus_RPT = CType(Me.Table,DTS_36_012_BillStatus_RPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUNTER_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.COUNTER_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'COUNTER_NO' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.COUNTER_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SETTLE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.SETTLE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'SETTLE_ID' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.SETTLE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'STATUS' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOGIN_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.LOGIN_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'LOGIN_TIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.LOGIN_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SER_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.SER_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'SER_NO' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.SER_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCPT_SER_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.RCPT_SER_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'RCPT_SER_NO' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.RCPT_SER_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.SUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'SUM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.SUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_TAX_MON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_TAX_MONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'TOTAL_TAX_MON' 的值是 DBNul"& _ 
                            "l。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_TAX_MONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DIF_MON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DIF_MONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'TOTAL_DIF_MON' 的值是 DBNul"& _ 
                            "l。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DIF_MONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DISC_MON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DISC_MONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'TOTAL_DISC_MON' 的值是 DBNu"& _ 
                            "ll。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DISC_MONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_MON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_MONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'DTS_36_012_BillStatus_RPT' 中資料行 'TOTAL_MON' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_MONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUNTER_NONull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.COUNTER_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUNTER_NONull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.COUNTER_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSETTLE_IDNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.SETTLE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSETTLE_IDNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.SETTLE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOGIN_TIMENull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.LOGIN_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOGIN_TIMENull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.LOGIN_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSER_NONull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.SER_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSER_NONull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.SER_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCPT_SER_NONull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.RCPT_SER_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCPT_SER_NONull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.RCPT_SER_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUMNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.SUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUMNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.SUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_TAX_MONNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_TAX_MONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_TAX_MONNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_TAX_MONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DIF_MONNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DIF_MONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DIF_MONNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DIF_MONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DISC_MONNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DISC_MONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DISC_MONNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_DISC_MONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_MONNull() As Boolean
            Return Me.IsNull(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_MONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_MONNull()
            Me(Me.tableDTS_36_012_BillStatus_RPT.TOTAL_MONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DTS_36_012_BillStatus_RPTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTS_36_012_BillStatus_RPTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DTS_36_012_BillStatus_RPTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DTS_36_012_BillStatus_RPTRow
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
