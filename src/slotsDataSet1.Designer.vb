'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("slotsDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class slotsDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablekitty_log As kitty_logDataTable
    
    Private tablepay_chart As pay_chartDataTable
    
    Private tablesettings As settingsDataTable
    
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
            If (Not (ds.Tables("kitty_log")) Is Nothing) Then
                MyBase.Tables.Add(New kitty_logDataTable(ds.Tables("kitty_log")))
            End If
            If (Not (ds.Tables("pay_chart")) Is Nothing) Then
                MyBase.Tables.Add(New pay_chartDataTable(ds.Tables("pay_chart")))
            End If
            If (Not (ds.Tables("settings")) Is Nothing) Then
                MyBase.Tables.Add(New settingsDataTable(ds.Tables("settings")))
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
    Public ReadOnly Property kitty_log() As kitty_logDataTable
        Get
            Return Me.tablekitty_log
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pay_chart() As pay_chartDataTable
        Get
            Return Me.tablepay_chart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property settings() As settingsDataTable
        Get
            Return Me.tablesettings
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
        Dim cln As slotsDataSet1 = CType(MyBase.Clone,slotsDataSet1)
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
            If (Not (ds.Tables("kitty_log")) Is Nothing) Then
                MyBase.Tables.Add(New kitty_logDataTable(ds.Tables("kitty_log")))
            End If
            If (Not (ds.Tables("pay_chart")) Is Nothing) Then
                MyBase.Tables.Add(New pay_chartDataTable(ds.Tables("pay_chart")))
            End If
            If (Not (ds.Tables("settings")) Is Nothing) Then
                MyBase.Tables.Add(New settingsDataTable(ds.Tables("settings")))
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
        Me.tablekitty_log = CType(MyBase.Tables("kitty_log"),kitty_logDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekitty_log) Is Nothing) Then
                Me.tablekitty_log.InitVars
            End If
        End If
        Me.tablepay_chart = CType(MyBase.Tables("pay_chart"),pay_chartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepay_chart) Is Nothing) Then
                Me.tablepay_chart.InitVars
            End If
        End If
        Me.tablesettings = CType(MyBase.Tables("settings"),settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesettings) Is Nothing) Then
                Me.tablesettings.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "slotsDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/slotsDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablekitty_log = New kitty_logDataTable
        MyBase.Tables.Add(Me.tablekitty_log)
        Me.tablepay_chart = New pay_chartDataTable
        MyBase.Tables.Add(Me.tablepay_chart)
        Me.tablesettings = New settingsDataTable
        MyBase.Tables.Add(Me.tablesettings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekitty_log() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepay_chart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesettings() As Boolean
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
        Dim ds As slotsDataSet1 = New slotsDataSet1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub kitty_logRowChangeEventHandler(ByVal sender As Object, ByVal e As kitty_logRowChangeEvent)
    
    Public Delegate Sub pay_chartRowChangeEventHandler(ByVal sender As Object, ByVal e As pay_chartRowChangeEvent)
    
    Public Delegate Sub settingsRowChangeEventHandler(ByVal sender As Object, ByVal e As settingsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kitty_logDataTable
        Inherits Global.System.Data.TypedTableBase(Of kitty_logRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnkitty_date As Global.System.Data.DataColumn
        
        Private columntotal_kitty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kitty_log"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kitty_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkitty_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_kittyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_kitty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As kitty_logRow
            Get
                Return CType(Me.Rows(index),kitty_logRow)
            End Get
        End Property
        
        Public Event kitty_logRowChanging As kitty_logRowChangeEventHandler
        
        Public Event kitty_logRowChanged As kitty_logRowChangeEventHandler
        
        Public Event kitty_logRowDeleting As kitty_logRowChangeEventHandler
        
        Public Event kitty_logRowDeleted As kitty_logRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addkitty_logRow(ByVal row As kitty_logRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addkitty_logRow(ByVal kitty_date As Date, ByVal total_kitty As Integer) As kitty_logRow
            Dim rowkitty_logRow As kitty_logRow = CType(Me.NewRow,kitty_logRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, kitty_date, total_kitty}
            rowkitty_logRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkitty_logRow)
            Return rowkitty_logRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As kitty_logRow
            Return CType(Me.Rows.Find(New Object() {id}),kitty_logRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kitty_logDataTable = CType(MyBase.Clone,kitty_logDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kitty_logDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnkitty_date = MyBase.Columns("kitty_date")
            Me.columntotal_kitty = MyBase.Columns("total_kitty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnkitty_date = New Global.System.Data.DataColumn("kitty_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkitty_date)
            Me.columntotal_kitty = New Global.System.Data.DataColumn("total_kitty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_kitty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newkitty_logRow() As kitty_logRow
            Return CType(Me.NewRow,kitty_logRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kitty_logRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kitty_logRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kitty_logRowChangedEvent) Is Nothing) Then
                RaiseEvent kitty_logRowChanged(Me, New kitty_logRowChangeEvent(CType(e.Row,kitty_logRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kitty_logRowChangingEvent) Is Nothing) Then
                RaiseEvent kitty_logRowChanging(Me, New kitty_logRowChangeEvent(CType(e.Row,kitty_logRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kitty_logRowDeletedEvent) Is Nothing) Then
                RaiseEvent kitty_logRowDeleted(Me, New kitty_logRowChangeEvent(CType(e.Row,kitty_logRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kitty_logRowDeletingEvent) Is Nothing) Then
                RaiseEvent kitty_logRowDeleting(Me, New kitty_logRowChangeEvent(CType(e.Row,kitty_logRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removekitty_logRow(ByVal row As kitty_logRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As slotsDataSet1 = New slotsDataSet1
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
            attribute2.FixedValue = "kitty_logDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class pay_chartDataTable
        Inherits Global.System.Data.TypedTableBase(Of pay_chartRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnitem1 As Global.System.Data.DataColumn
        
        Private columnitem2 As Global.System.Data.DataColumn
        
        Private columnitem3 As Global.System.Data.DataColumn
        
        Private columnbet1 As Global.System.Data.DataColumn
        
        Private columnbet2 As Global.System.Data.DataColumn
        
        Private columnbet3 As Global.System.Data.DataColumn
        
        Private columnpercent_of_kitty As Global.System.Data.DataColumn
        
        Private columntimes_hit As Global.System.Data.DataColumn
        
        Private columnlast_date_hit As Global.System.Data.DataColumn
        
        Private columnspecial_text As Global.System.Data.DataColumn
        
        Private columnspecial_audio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pay_chart"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bet3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbet3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percent_of_kittyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercent_of_kitty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property times_hitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimes_hit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_date_hitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_date_hit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property special_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspecial_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property special_audioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspecial_audio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pay_chartRow
            Get
                Return CType(Me.Rows(index),pay_chartRow)
            End Get
        End Property
        
        Public Event pay_chartRowChanging As pay_chartRowChangeEventHandler
        
        Public Event pay_chartRowChanged As pay_chartRowChangeEventHandler
        
        Public Event pay_chartRowDeleting As pay_chartRowChangeEventHandler
        
        Public Event pay_chartRowDeleted As pay_chartRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpay_chartRow(ByVal row As pay_chartRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpay_chartRow(ByVal item1 As Integer, ByVal item2 As Integer, ByVal item3 As Integer, ByVal bet1 As Integer, ByVal bet2 As Integer, ByVal bet3 As Integer, ByVal percent_of_kitty As Integer, ByVal times_hit As Integer, ByVal last_date_hit As Date, ByVal special_text As String, ByVal special_audio As String) As pay_chartRow
            Dim rowpay_chartRow As pay_chartRow = CType(Me.NewRow,pay_chartRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, item1, item2, item3, bet1, bet2, bet3, percent_of_kitty, times_hit, last_date_hit, special_text, special_audio}
            rowpay_chartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpay_chartRow)
            Return rowpay_chartRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As pay_chartRow
            Return CType(Me.Rows.Find(New Object() {id}),pay_chartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pay_chartDataTable = CType(MyBase.Clone,pay_chartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pay_chartDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnitem1 = MyBase.Columns("item1")
            Me.columnitem2 = MyBase.Columns("item2")
            Me.columnitem3 = MyBase.Columns("item3")
            Me.columnbet1 = MyBase.Columns("bet1")
            Me.columnbet2 = MyBase.Columns("bet2")
            Me.columnbet3 = MyBase.Columns("bet3")
            Me.columnpercent_of_kitty = MyBase.Columns("percent_of_kitty")
            Me.columntimes_hit = MyBase.Columns("times_hit")
            Me.columnlast_date_hit = MyBase.Columns("last_date_hit")
            Me.columnspecial_text = MyBase.Columns("special_text")
            Me.columnspecial_audio = MyBase.Columns("special_audio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnitem1 = New Global.System.Data.DataColumn("item1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem1)
            Me.columnitem2 = New Global.System.Data.DataColumn("item2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem2)
            Me.columnitem3 = New Global.System.Data.DataColumn("item3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem3)
            Me.columnbet1 = New Global.System.Data.DataColumn("bet1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbet1)
            Me.columnbet2 = New Global.System.Data.DataColumn("bet2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbet2)
            Me.columnbet3 = New Global.System.Data.DataColumn("bet3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbet3)
            Me.columnpercent_of_kitty = New Global.System.Data.DataColumn("percent_of_kitty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercent_of_kitty)
            Me.columntimes_hit = New Global.System.Data.DataColumn("times_hit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimes_hit)
            Me.columnlast_date_hit = New Global.System.Data.DataColumn("last_date_hit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_date_hit)
            Me.columnspecial_text = New Global.System.Data.DataColumn("special_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspecial_text)
            Me.columnspecial_audio = New Global.System.Data.DataColumn("special_audio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspecial_audio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnspecial_text.MaxLength = 25
            Me.columnspecial_audio.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpay_chartRow() As pay_chartRow
            Return CType(Me.NewRow,pay_chartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pay_chartRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pay_chartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pay_chartRowChangedEvent) Is Nothing) Then
                RaiseEvent pay_chartRowChanged(Me, New pay_chartRowChangeEvent(CType(e.Row,pay_chartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pay_chartRowChangingEvent) Is Nothing) Then
                RaiseEvent pay_chartRowChanging(Me, New pay_chartRowChangeEvent(CType(e.Row,pay_chartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pay_chartRowDeletedEvent) Is Nothing) Then
                RaiseEvent pay_chartRowDeleted(Me, New pay_chartRowChangeEvent(CType(e.Row,pay_chartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pay_chartRowDeletingEvent) Is Nothing) Then
                RaiseEvent pay_chartRowDeleting(Me, New pay_chartRowChangeEvent(CType(e.Row,pay_chartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepay_chartRow(ByVal row As pay_chartRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As slotsDataSet1 = New slotsDataSet1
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
            attribute2.FixedValue = "pay_chartDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class settingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of settingsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnadmin_password As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_0 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_1 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_2 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_3 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_4 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_5 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_6 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_7 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_8 As Global.System.Data.DataColumn
        
        Private columnreel1_number_of_9 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_0 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_1 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_2 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_3 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_4 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_5 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_6 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_7 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_8 As Global.System.Data.DataColumn
        
        Private columnreel2_number_of_9 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_0 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_1 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_2 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_3 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_4 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_5 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_6 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_7 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_8 As Global.System.Data.DataColumn
        
        Private columnreel3_number_of_9 As Global.System.Data.DataColumn
        
        Private columnspins As Global.System.Data.DataColumn
        
        Private columntotal_kitty As Global.System.Data.DataColumn
        
        Private columncredits As Global.System.Data.DataColumn
        
        Private columnevent_logging As Global.System.Data.DataColumn
        
        Private columnthreshold_low As Global.System.Data.DataColumn
        
        Private columnthreshold_high As Global.System.Data.DataColumn
        
        Private columnspin_factor As Global.System.Data.DataColumn
        
        Private columnspin_speed As Global.System.Data.DataColumn
        
        Private columnimmediate_pay As Global.System.Data.DataColumn
        
        Private columnuse_nag As Global.System.Data.DataColumn
        
        Private columnmode As Global.System.Data.DataColumn
        
        Private columnenable_keyboard As Global.System.Data.DataColumn
        
        Private columnenable_buttons As Global.System.Data.DataColumn
        
        Private columnmonitor_hopper As Global.System.Data.DataColumn
        
        Private columnuse_com_port As Global.System.Data.DataColumn
        
        Private columncom_port As Global.System.Data.DataColumn
        
        Private columnheartbeat_char As Global.System.Data.DataColumn
        
        Private columnheartbeat_interval As Global.System.Data.DataColumn
        
        Private columncoin_inserted_char As Global.System.Data.DataColumn
        
        Private columncoin_ejected_char As Global.System.Data.DataColumn
        
        Private columnhopper_error_char As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "settings"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel1_number_of_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel1_number_of_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel2_number_of_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel2_number_of_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reel3_number_of_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreel3_number_of_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_kittyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_kitty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property creditsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncredits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property event_loggingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevent_logging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property threshold_lowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthreshold_low
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property threshold_highColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthreshold_high
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spin_factorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspin_factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spin_speedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspin_speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property immediate_payColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimmediate_pay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property use_nagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuse_nag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enable_keyboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenable_keyboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enable_buttonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenable_buttons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monitor_hopperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonitor_hopper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property use_com_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuse_com_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property com_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property heartbeat_charColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheartbeat_char
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property heartbeat_intervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheartbeat_interval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coin_inserted_charColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoin_inserted_char
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coin_ejected_charColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoin_ejected_char
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hopper_error_charColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhopper_error_char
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As settingsRow
            Get
                Return CType(Me.Rows(index),settingsRow)
            End Get
        End Property
        
        Public Event settingsRowChanging As settingsRowChangeEventHandler
        
        Public Event settingsRowChanged As settingsRowChangeEventHandler
        
        Public Event settingsRowDeleting As settingsRowChangeEventHandler
        
        Public Event settingsRowDeleted As settingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsettingsRow(ByVal row As settingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsettingsRow(ByVal admin_password As String, ByVal reel1_number_of_0 As Integer, ByVal reel1_number_of_1 As Integer, ByVal reel1_number_of_2 As Integer, ByVal reel1_number_of_3 As Integer, ByVal reel1_number_of_4 As Integer, ByVal reel1_number_of_5 As Integer, ByVal reel1_number_of_6 As Integer, ByVal reel1_number_of_7 As Integer, ByVal reel1_number_of_8 As Integer, ByVal reel1_number_of_9 As Integer, ByVal reel2_number_of_0 As Integer, ByVal reel2_number_of_1 As Integer, ByVal reel2_number_of_2 As Integer, ByVal reel2_number_of_3 As Integer, ByVal reel2_number_of_4 As Integer, ByVal reel2_number_of_5 As Integer, ByVal reel2_number_of_6 As Integer, ByVal reel2_number_of_7 As Integer, ByVal reel2_number_of_8 As Integer, ByVal reel2_number_of_9 As Integer, ByVal reel3_number_of_0 As Integer, ByVal reel3_number_of_1 As Integer, ByVal reel3_number_of_2 As Integer, ByVal reel3_number_of_3 As Integer, ByVal reel3_number_of_4 As Integer, ByVal reel3_number_of_5 As Integer, ByVal reel3_number_of_6 As Integer, ByVal reel3_number_of_7 As Integer, ByVal reel3_number_of_8 As Integer, ByVal reel3_number_of_9 As Integer, ByVal spins As Integer, ByVal total_kitty As Integer, ByVal credits As Integer, ByVal event_logging As Boolean, ByVal threshold_low As Integer, ByVal threshold_high As Integer, ByVal spin_factor As Integer, ByVal spin_speed As Integer, ByVal immediate_pay As Boolean, ByVal use_nag As Boolean, ByVal mode As String, ByVal enable_keyboard As Boolean, ByVal enable_buttons As Boolean, ByVal monitor_hopper As Boolean, ByVal use_com_port As Boolean, ByVal com_port As String, ByVal heartbeat_char As String, ByVal heartbeat_interval As Integer, ByVal coin_inserted_char As String, ByVal coin_ejected_char As String, ByVal hopper_error_char As String) As settingsRow
            Dim rowsettingsRow As settingsRow = CType(Me.NewRow,settingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, admin_password, reel1_number_of_0, reel1_number_of_1, reel1_number_of_2, reel1_number_of_3, reel1_number_of_4, reel1_number_of_5, reel1_number_of_6, reel1_number_of_7, reel1_number_of_8, reel1_number_of_9, reel2_number_of_0, reel2_number_of_1, reel2_number_of_2, reel2_number_of_3, reel2_number_of_4, reel2_number_of_5, reel2_number_of_6, reel2_number_of_7, reel2_number_of_8, reel2_number_of_9, reel3_number_of_0, reel3_number_of_1, reel3_number_of_2, reel3_number_of_3, reel3_number_of_4, reel3_number_of_5, reel3_number_of_6, reel3_number_of_7, reel3_number_of_8, reel3_number_of_9, spins, total_kitty, credits, event_logging, threshold_low, threshold_high, spin_factor, spin_speed, immediate_pay, use_nag, mode, enable_keyboard, enable_buttons, monitor_hopper, use_com_port, com_port, heartbeat_char, heartbeat_interval, coin_inserted_char, coin_ejected_char, hopper_error_char}
            rowsettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsettingsRow)
            Return rowsettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As settingsRow
            Return CType(Me.Rows.Find(New Object() {id}),settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As settingsDataTable = CType(MyBase.Clone,settingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New settingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnadmin_password = MyBase.Columns("admin_password")
            Me.columnreel1_number_of_0 = MyBase.Columns("reel1_number_of_0")
            Me.columnreel1_number_of_1 = MyBase.Columns("reel1_number_of_1")
            Me.columnreel1_number_of_2 = MyBase.Columns("reel1_number_of_2")
            Me.columnreel1_number_of_3 = MyBase.Columns("reel1_number_of_3")
            Me.columnreel1_number_of_4 = MyBase.Columns("reel1_number_of_4")
            Me.columnreel1_number_of_5 = MyBase.Columns("reel1_number_of_5")
            Me.columnreel1_number_of_6 = MyBase.Columns("reel1_number_of_6")
            Me.columnreel1_number_of_7 = MyBase.Columns("reel1_number_of_7")
            Me.columnreel1_number_of_8 = MyBase.Columns("reel1_number_of_8")
            Me.columnreel1_number_of_9 = MyBase.Columns("reel1_number_of_9")
            Me.columnreel2_number_of_0 = MyBase.Columns("reel2_number_of_0")
            Me.columnreel2_number_of_1 = MyBase.Columns("reel2_number_of_1")
            Me.columnreel2_number_of_2 = MyBase.Columns("reel2_number_of_2")
            Me.columnreel2_number_of_3 = MyBase.Columns("reel2_number_of_3")
            Me.columnreel2_number_of_4 = MyBase.Columns("reel2_number_of_4")
            Me.columnreel2_number_of_5 = MyBase.Columns("reel2_number_of_5")
            Me.columnreel2_number_of_6 = MyBase.Columns("reel2_number_of_6")
            Me.columnreel2_number_of_7 = MyBase.Columns("reel2_number_of_7")
            Me.columnreel2_number_of_8 = MyBase.Columns("reel2_number_of_8")
            Me.columnreel2_number_of_9 = MyBase.Columns("reel2_number_of_9")
            Me.columnreel3_number_of_0 = MyBase.Columns("reel3_number_of_0")
            Me.columnreel3_number_of_1 = MyBase.Columns("reel3_number_of_1")
            Me.columnreel3_number_of_2 = MyBase.Columns("reel3_number_of_2")
            Me.columnreel3_number_of_3 = MyBase.Columns("reel3_number_of_3")
            Me.columnreel3_number_of_4 = MyBase.Columns("reel3_number_of_4")
            Me.columnreel3_number_of_5 = MyBase.Columns("reel3_number_of_5")
            Me.columnreel3_number_of_6 = MyBase.Columns("reel3_number_of_6")
            Me.columnreel3_number_of_7 = MyBase.Columns("reel3_number_of_7")
            Me.columnreel3_number_of_8 = MyBase.Columns("reel3_number_of_8")
            Me.columnreel3_number_of_9 = MyBase.Columns("reel3_number_of_9")
            Me.columnspins = MyBase.Columns("spins")
            Me.columntotal_kitty = MyBase.Columns("total_kitty")
            Me.columncredits = MyBase.Columns("credits")
            Me.columnevent_logging = MyBase.Columns("event_logging")
            Me.columnthreshold_low = MyBase.Columns("threshold_low")
            Me.columnthreshold_high = MyBase.Columns("threshold_high")
            Me.columnspin_factor = MyBase.Columns("spin_factor")
            Me.columnspin_speed = MyBase.Columns("spin_speed")
            Me.columnimmediate_pay = MyBase.Columns("immediate_pay")
            Me.columnuse_nag = MyBase.Columns("use_nag")
            Me.columnmode = MyBase.Columns("mode")
            Me.columnenable_keyboard = MyBase.Columns("enable_keyboard")
            Me.columnenable_buttons = MyBase.Columns("enable_buttons")
            Me.columnmonitor_hopper = MyBase.Columns("monitor_hopper")
            Me.columnuse_com_port = MyBase.Columns("use_com_port")
            Me.columncom_port = MyBase.Columns("com_port")
            Me.columnheartbeat_char = MyBase.Columns("heartbeat_char")
            Me.columnheartbeat_interval = MyBase.Columns("heartbeat_interval")
            Me.columncoin_inserted_char = MyBase.Columns("coin_inserted_char")
            Me.columncoin_ejected_char = MyBase.Columns("coin_ejected_char")
            Me.columnhopper_error_char = MyBase.Columns("hopper_error_char")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnadmin_password = New Global.System.Data.DataColumn("admin_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_password)
            Me.columnreel1_number_of_0 = New Global.System.Data.DataColumn("reel1_number_of_0", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_0)
            Me.columnreel1_number_of_1 = New Global.System.Data.DataColumn("reel1_number_of_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_1)
            Me.columnreel1_number_of_2 = New Global.System.Data.DataColumn("reel1_number_of_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_2)
            Me.columnreel1_number_of_3 = New Global.System.Data.DataColumn("reel1_number_of_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_3)
            Me.columnreel1_number_of_4 = New Global.System.Data.DataColumn("reel1_number_of_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_4)
            Me.columnreel1_number_of_5 = New Global.System.Data.DataColumn("reel1_number_of_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_5)
            Me.columnreel1_number_of_6 = New Global.System.Data.DataColumn("reel1_number_of_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_6)
            Me.columnreel1_number_of_7 = New Global.System.Data.DataColumn("reel1_number_of_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_7)
            Me.columnreel1_number_of_8 = New Global.System.Data.DataColumn("reel1_number_of_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_8)
            Me.columnreel1_number_of_9 = New Global.System.Data.DataColumn("reel1_number_of_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel1_number_of_9)
            Me.columnreel2_number_of_0 = New Global.System.Data.DataColumn("reel2_number_of_0", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_0)
            Me.columnreel2_number_of_1 = New Global.System.Data.DataColumn("reel2_number_of_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_1)
            Me.columnreel2_number_of_2 = New Global.System.Data.DataColumn("reel2_number_of_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_2)
            Me.columnreel2_number_of_3 = New Global.System.Data.DataColumn("reel2_number_of_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_3)
            Me.columnreel2_number_of_4 = New Global.System.Data.DataColumn("reel2_number_of_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_4)
            Me.columnreel2_number_of_5 = New Global.System.Data.DataColumn("reel2_number_of_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_5)
            Me.columnreel2_number_of_6 = New Global.System.Data.DataColumn("reel2_number_of_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_6)
            Me.columnreel2_number_of_7 = New Global.System.Data.DataColumn("reel2_number_of_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_7)
            Me.columnreel2_number_of_8 = New Global.System.Data.DataColumn("reel2_number_of_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_8)
            Me.columnreel2_number_of_9 = New Global.System.Data.DataColumn("reel2_number_of_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel2_number_of_9)
            Me.columnreel3_number_of_0 = New Global.System.Data.DataColumn("reel3_number_of_0", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_0)
            Me.columnreel3_number_of_1 = New Global.System.Data.DataColumn("reel3_number_of_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_1)
            Me.columnreel3_number_of_2 = New Global.System.Data.DataColumn("reel3_number_of_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_2)
            Me.columnreel3_number_of_3 = New Global.System.Data.DataColumn("reel3_number_of_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_3)
            Me.columnreel3_number_of_4 = New Global.System.Data.DataColumn("reel3_number_of_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_4)
            Me.columnreel3_number_of_5 = New Global.System.Data.DataColumn("reel3_number_of_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_5)
            Me.columnreel3_number_of_6 = New Global.System.Data.DataColumn("reel3_number_of_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_6)
            Me.columnreel3_number_of_7 = New Global.System.Data.DataColumn("reel3_number_of_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_7)
            Me.columnreel3_number_of_8 = New Global.System.Data.DataColumn("reel3_number_of_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_8)
            Me.columnreel3_number_of_9 = New Global.System.Data.DataColumn("reel3_number_of_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreel3_number_of_9)
            Me.columnspins = New Global.System.Data.DataColumn("spins", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspins)
            Me.columntotal_kitty = New Global.System.Data.DataColumn("total_kitty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_kitty)
            Me.columncredits = New Global.System.Data.DataColumn("credits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncredits)
            Me.columnevent_logging = New Global.System.Data.DataColumn("event_logging", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevent_logging)
            Me.columnthreshold_low = New Global.System.Data.DataColumn("threshold_low", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthreshold_low)
            Me.columnthreshold_high = New Global.System.Data.DataColumn("threshold_high", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthreshold_high)
            Me.columnspin_factor = New Global.System.Data.DataColumn("spin_factor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspin_factor)
            Me.columnspin_speed = New Global.System.Data.DataColumn("spin_speed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspin_speed)
            Me.columnimmediate_pay = New Global.System.Data.DataColumn("immediate_pay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimmediate_pay)
            Me.columnuse_nag = New Global.System.Data.DataColumn("use_nag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_nag)
            Me.columnmode = New Global.System.Data.DataColumn("mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmode)
            Me.columnenable_keyboard = New Global.System.Data.DataColumn("enable_keyboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenable_keyboard)
            Me.columnenable_buttons = New Global.System.Data.DataColumn("enable_buttons", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenable_buttons)
            Me.columnmonitor_hopper = New Global.System.Data.DataColumn("monitor_hopper", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonitor_hopper)
            Me.columnuse_com_port = New Global.System.Data.DataColumn("use_com_port", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_com_port)
            Me.columncom_port = New Global.System.Data.DataColumn("com_port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncom_port)
            Me.columnheartbeat_char = New Global.System.Data.DataColumn("heartbeat_char", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheartbeat_char)
            Me.columnheartbeat_interval = New Global.System.Data.DataColumn("heartbeat_interval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheartbeat_interval)
            Me.columncoin_inserted_char = New Global.System.Data.DataColumn("coin_inserted_char", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoin_inserted_char)
            Me.columncoin_ejected_char = New Global.System.Data.DataColumn("coin_ejected_char", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoin_ejected_char)
            Me.columnhopper_error_char = New Global.System.Data.DataColumn("hopper_error_char", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhopper_error_char)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnadmin_password.MaxLength = 10
            Me.columnmode.MaxLength = 1
            Me.columncom_port.MaxLength = 5
            Me.columnheartbeat_char.MaxLength = 1
            Me.columncoin_inserted_char.MaxLength = 1
            Me.columncoin_ejected_char.MaxLength = 1
            Me.columnhopper_error_char.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsettingsRow() As settingsRow
            Return CType(Me.NewRow,settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New settingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.settingsRowChangedEvent) Is Nothing) Then
                RaiseEvent settingsRowChanged(Me, New settingsRowChangeEvent(CType(e.Row,settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.settingsRowChangingEvent) Is Nothing) Then
                RaiseEvent settingsRowChanging(Me, New settingsRowChangeEvent(CType(e.Row,settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.settingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent settingsRowDeleted(Me, New settingsRowChangeEvent(CType(e.Row,settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.settingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent settingsRowDeleting(Me, New settingsRowChangeEvent(CType(e.Row,settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesettingsRow(ByVal row As settingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As slotsDataSet1 = New slotsDataSet1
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
            attribute2.FixedValue = "settingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kitty_logRow
        Inherits Global.System.Data.DataRow
        
        Private tablekitty_log As kitty_logDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekitty_log = CType(Me.Table,kitty_logDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablekitty_log.idColumn),Integer)
            End Get
            Set
                Me(Me.tablekitty_log.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kitty_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekitty_log.kitty_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kitty_date' in table 'kitty_log' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekitty_log.kitty_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_kitty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekitty_log.total_kittyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_kitty' in table 'kitty_log' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekitty_log.total_kittyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskitty_dateNull() As Boolean
            Return Me.IsNull(Me.tablekitty_log.kitty_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkitty_dateNull()
            Me(Me.tablekitty_log.kitty_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_kittyNull() As Boolean
            Return Me.IsNull(Me.tablekitty_log.total_kittyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_kittyNull()
            Me(Me.tablekitty_log.total_kittyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class pay_chartRow
        Inherits Global.System.Data.DataRow
        
        Private tablepay_chart As pay_chartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepay_chart = CType(Me.Table,pay_chartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablepay_chart.idColumn),Integer)
            End Get
            Set
                Me(Me.tablepay_chart.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.item1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item1' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.item1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.item2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item2' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.item2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.item3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item3' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.item3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bet1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.bet1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bet1' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.bet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bet2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.bet2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bet2' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.bet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bet3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.bet3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bet3' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.bet3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percent_of_kitty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.percent_of_kittyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percent_of_kitty' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.percent_of_kittyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property times_hit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.times_hitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'times_hit' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.times_hitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_date_hit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.last_date_hitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_date_hit' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.last_date_hitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property special_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.special_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'special_text' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.special_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property special_audio() As String
            Get
                Try 
                    Return CType(Me(Me.tablepay_chart.special_audioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'special_audio' in table 'pay_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepay_chart.special_audioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem1Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.item1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem1Null()
            Me(Me.tablepay_chart.item1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem2Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.item2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem2Null()
            Me(Me.tablepay_chart.item2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem3Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.item3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem3Null()
            Me(Me.tablepay_chart.item3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbet1Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.bet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbet1Null()
            Me(Me.tablepay_chart.bet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbet2Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.bet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbet2Null()
            Me(Me.tablepay_chart.bet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbet3Null() As Boolean
            Return Me.IsNull(Me.tablepay_chart.bet3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbet3Null()
            Me(Me.tablepay_chart.bet3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispercent_of_kittyNull() As Boolean
            Return Me.IsNull(Me.tablepay_chart.percent_of_kittyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpercent_of_kittyNull()
            Me(Me.tablepay_chart.percent_of_kittyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istimes_hitNull() As Boolean
            Return Me.IsNull(Me.tablepay_chart.times_hitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settimes_hitNull()
            Me(Me.tablepay_chart.times_hitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_date_hitNull() As Boolean
            Return Me.IsNull(Me.tablepay_chart.last_date_hitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_date_hitNull()
            Me(Me.tablepay_chart.last_date_hitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspecial_textNull() As Boolean
            Return Me.IsNull(Me.tablepay_chart.special_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspecial_textNull()
            Me(Me.tablepay_chart.special_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspecial_audioNull() As Boolean
            Return Me.IsNull(Me.tablepay_chart.special_audioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspecial_audioNull()
            Me(Me.tablepay_chart.special_audioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class settingsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesettings As settingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesettings = CType(Me.Table,settingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablesettings.idColumn),Integer)
            End Get
            Set
                Me(Me.tablesettings.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_password() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.admin_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'admin_password' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.admin_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_0() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_0Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_0' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_1' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_2' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_3' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_4' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_5' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_6' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_7' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_8' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel1_number_of_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel1_number_of_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel1_number_of_9' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel1_number_of_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_0() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_0Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_0' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_1' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_2' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_3' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_4' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_5' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_6' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_7' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_8' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel2_number_of_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel2_number_of_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel2_number_of_9' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel2_number_of_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_0() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_0Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_0' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_1' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_2' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_3' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_4' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_5' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_6' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_7' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_8' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reel3_number_of_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.reel3_number_of_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reel3_number_of_9' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.reel3_number_of_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spins() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.spinsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spins' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.spinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_kitty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.total_kittyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_kitty' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.total_kittyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.creditsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credits' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.creditsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property event_logging() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.event_loggingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'event_logging' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.event_loggingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property threshold_low() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.threshold_lowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'threshold_low' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.threshold_lowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property threshold_high() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.threshold_highColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'threshold_high' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.threshold_highColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spin_factor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.spin_factorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spin_factor' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.spin_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spin_speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.spin_speedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spin_speed' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.spin_speedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property immediate_pay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.immediate_payColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'immediate_pay' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.immediate_payColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property use_nag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.use_nagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_nag' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.use_nagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mode' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enable_keyboard() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.enable_keyboardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enable_keyboard' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.enable_keyboardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enable_buttons() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.enable_buttonsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enable_buttons' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.enable_buttonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monitor_hopper() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.monitor_hopperColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monitor_hopper' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.monitor_hopperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property use_com_port() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesettings.use_com_portColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_com_port' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.use_com_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property com_port() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.com_portColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'com_port' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.com_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property heartbeat_char() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.heartbeat_charColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'heartbeat_char' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.heartbeat_charColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property heartbeat_interval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesettings.heartbeat_intervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'heartbeat_interval' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.heartbeat_intervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coin_inserted_char() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.coin_inserted_charColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coin_inserted_char' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.coin_inserted_charColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coin_ejected_char() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.coin_ejected_charColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coin_ejected_char' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.coin_ejected_charColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hopper_error_char() As String
            Get
                Try 
                    Return CType(Me(Me.tablesettings.hopper_error_charColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hopper_error_char' in table 'settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesettings.hopper_error_charColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_passwordNull() As Boolean
            Return Me.IsNull(Me.tablesettings.admin_passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_passwordNull()
            Me(Me.tablesettings.admin_passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_0Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_0Null()
            Me(Me.tablesettings.reel1_number_of_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_1Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_1Null()
            Me(Me.tablesettings.reel1_number_of_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_2Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_2Null()
            Me(Me.tablesettings.reel1_number_of_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_3Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_3Null()
            Me(Me.tablesettings.reel1_number_of_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_4Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_4Null()
            Me(Me.tablesettings.reel1_number_of_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_5Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_5Null()
            Me(Me.tablesettings.reel1_number_of_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_6Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_6Null()
            Me(Me.tablesettings.reel1_number_of_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_7Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_7Null()
            Me(Me.tablesettings.reel1_number_of_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_8Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_8Null()
            Me(Me.tablesettings.reel1_number_of_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel1_number_of_9Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel1_number_of_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel1_number_of_9Null()
            Me(Me.tablesettings.reel1_number_of_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_0Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_0Null()
            Me(Me.tablesettings.reel2_number_of_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_1Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_1Null()
            Me(Me.tablesettings.reel2_number_of_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_2Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_2Null()
            Me(Me.tablesettings.reel2_number_of_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_3Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_3Null()
            Me(Me.tablesettings.reel2_number_of_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_4Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_4Null()
            Me(Me.tablesettings.reel2_number_of_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_5Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_5Null()
            Me(Me.tablesettings.reel2_number_of_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_6Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_6Null()
            Me(Me.tablesettings.reel2_number_of_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_7Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_7Null()
            Me(Me.tablesettings.reel2_number_of_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_8Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_8Null()
            Me(Me.tablesettings.reel2_number_of_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel2_number_of_9Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel2_number_of_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel2_number_of_9Null()
            Me(Me.tablesettings.reel2_number_of_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_0Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_0Null()
            Me(Me.tablesettings.reel3_number_of_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_1Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_1Null()
            Me(Me.tablesettings.reel3_number_of_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_2Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_2Null()
            Me(Me.tablesettings.reel3_number_of_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_3Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_3Null()
            Me(Me.tablesettings.reel3_number_of_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_4Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_4Null()
            Me(Me.tablesettings.reel3_number_of_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_5Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_5Null()
            Me(Me.tablesettings.reel3_number_of_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_6Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_6Null()
            Me(Me.tablesettings.reel3_number_of_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_7Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_7Null()
            Me(Me.tablesettings.reel3_number_of_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_8Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_8Null()
            Me(Me.tablesettings.reel3_number_of_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreel3_number_of_9Null() As Boolean
            Return Me.IsNull(Me.tablesettings.reel3_number_of_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreel3_number_of_9Null()
            Me(Me.tablesettings.reel3_number_of_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspinsNull() As Boolean
            Return Me.IsNull(Me.tablesettings.spinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspinsNull()
            Me(Me.tablesettings.spinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_kittyNull() As Boolean
            Return Me.IsNull(Me.tablesettings.total_kittyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_kittyNull()
            Me(Me.tablesettings.total_kittyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscreditsNull() As Boolean
            Return Me.IsNull(Me.tablesettings.creditsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcreditsNull()
            Me(Me.tablesettings.creditsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isevent_loggingNull() As Boolean
            Return Me.IsNull(Me.tablesettings.event_loggingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setevent_loggingNull()
            Me(Me.tablesettings.event_loggingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isthreshold_lowNull() As Boolean
            Return Me.IsNull(Me.tablesettings.threshold_lowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setthreshold_lowNull()
            Me(Me.tablesettings.threshold_lowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isthreshold_highNull() As Boolean
            Return Me.IsNull(Me.tablesettings.threshold_highColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setthreshold_highNull()
            Me(Me.tablesettings.threshold_highColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspin_factorNull() As Boolean
            Return Me.IsNull(Me.tablesettings.spin_factorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspin_factorNull()
            Me(Me.tablesettings.spin_factorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspin_speedNull() As Boolean
            Return Me.IsNull(Me.tablesettings.spin_speedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspin_speedNull()
            Me(Me.tablesettings.spin_speedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimmediate_payNull() As Boolean
            Return Me.IsNull(Me.tablesettings.immediate_payColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimmediate_payNull()
            Me(Me.tablesettings.immediate_payColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuse_nagNull() As Boolean
            Return Me.IsNull(Me.tablesettings.use_nagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuse_nagNull()
            Me(Me.tablesettings.use_nagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmodeNull() As Boolean
            Return Me.IsNull(Me.tablesettings.modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmodeNull()
            Me(Me.tablesettings.modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isenable_keyboardNull() As Boolean
            Return Me.IsNull(Me.tablesettings.enable_keyboardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setenable_keyboardNull()
            Me(Me.tablesettings.enable_keyboardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isenable_buttonsNull() As Boolean
            Return Me.IsNull(Me.tablesettings.enable_buttonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setenable_buttonsNull()
            Me(Me.tablesettings.enable_buttonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismonitor_hopperNull() As Boolean
            Return Me.IsNull(Me.tablesettings.monitor_hopperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmonitor_hopperNull()
            Me(Me.tablesettings.monitor_hopperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuse_com_portNull() As Boolean
            Return Me.IsNull(Me.tablesettings.use_com_portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuse_com_portNull()
            Me(Me.tablesettings.use_com_portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscom_portNull() As Boolean
            Return Me.IsNull(Me.tablesettings.com_portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcom_portNull()
            Me(Me.tablesettings.com_portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheartbeat_charNull() As Boolean
            Return Me.IsNull(Me.tablesettings.heartbeat_charColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheartbeat_charNull()
            Me(Me.tablesettings.heartbeat_charColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheartbeat_intervalNull() As Boolean
            Return Me.IsNull(Me.tablesettings.heartbeat_intervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheartbeat_intervalNull()
            Me(Me.tablesettings.heartbeat_intervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscoin_inserted_charNull() As Boolean
            Return Me.IsNull(Me.tablesettings.coin_inserted_charColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcoin_inserted_charNull()
            Me(Me.tablesettings.coin_inserted_charColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscoin_ejected_charNull() As Boolean
            Return Me.IsNull(Me.tablesettings.coin_ejected_charColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcoin_ejected_charNull()
            Me(Me.tablesettings.coin_ejected_charColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishopper_error_charNull() As Boolean
            Return Me.IsNull(Me.tablesettings.hopper_error_charColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethopper_error_charNull()
            Me(Me.tablesettings.hopper_error_charColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kitty_logRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As kitty_logRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As kitty_logRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As kitty_logRow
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
    Public Class pay_chartRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As pay_chartRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As pay_chartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As pay_chartRow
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
    Public Class settingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As settingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As settingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As settingsRow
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
