Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ScalesLogDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ScalesLogDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableScaleLogDataTable As ScaleLogDataTableDataTable
    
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
            If (Not (ds.Tables("ScaleLogDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New ScaleLogDataTableDataTable(ds.Tables("ScaleLogDataTable")))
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
    Public ReadOnly Property ScaleLogDataTable() As ScaleLogDataTableDataTable
        Get
            Return Me.tableScaleLogDataTable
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
        Dim cln As ScalesLogDataSet = CType(MyBase.Clone,ScalesLogDataSet)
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
            If (Not (ds.Tables("ScaleLogDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New ScaleLogDataTableDataTable(ds.Tables("ScaleLogDataTable")))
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
        Me.tableScaleLogDataTable = CType(MyBase.Tables("ScaleLogDataTable"),ScaleLogDataTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScaleLogDataTable) Is Nothing) Then
                Me.tableScaleLogDataTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ScalesLogDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ScalesLogDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableScaleLogDataTable = New ScaleLogDataTableDataTable()
        MyBase.Tables.Add(Me.tableScaleLogDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeScaleLogDataTable() As Boolean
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
        Dim ds As ScalesLogDataSet = New ScalesLogDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub ScaleLogDataTableRowChangeEventHandler(ByVal sender As Object, ByVal e As ScaleLogDataTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ScaleLogDataTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of ScaleLogDataTableRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnWorkstationName As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnProductName As Global.System.Data.DataColumn
        
        Private columnProductOraclePN As Global.System.Data.DataColumn
        
        Private columnProductUPC As Global.System.Data.DataColumn
        
        Private columnProductTargetWeight As Global.System.Data.DataColumn
        
        Private columnProductLowTolerance As Global.System.Data.DataColumn
        
        Private columnProductHighTolerance As Global.System.Data.DataColumn
        
        Private columnProductLowWeight As Global.System.Data.DataColumn
        
        Private columnProductHighWeight As Global.System.Data.DataColumn
        
        Private columnProductActualWeight As Global.System.Data.DataColumn
        
        Private columnProductPass As Global.System.Data.DataColumn
        
        Private columnProductFailLow As Global.System.Data.DataColumn
        
        Private columnProductFailHigh As Global.System.Data.DataColumn
        
        Private columnProductWeightUnits As Global.System.Data.DataColumn
        
        Private columnScaleSeqNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ScaleLogDataTable"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkstationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkstationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductOraclePNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductOraclePN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductTargetWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductTargetWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductLowToleranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductLowTolerance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductHighToleranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductHighTolerance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductLowWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductLowWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductHighWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductHighWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductActualWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductActualWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductFailLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductFailLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductFailHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductFailHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductWeightUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductWeightUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScaleSeqNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaleSeqNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ScaleLogDataTableRow
            Get
                Return CType(Me.Rows(index),ScaleLogDataTableRow)
            End Get
        End Property
        
        Public Event ScaleLogDataTableRowChanging As ScaleLogDataTableRowChangeEventHandler
        
        Public Event ScaleLogDataTableRowChanged As ScaleLogDataTableRowChangeEventHandler
        
        Public Event ScaleLogDataTableRowDeleting As ScaleLogDataTableRowChangeEventHandler
        
        Public Event ScaleLogDataTableRowDeleted As ScaleLogDataTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddScaleLogDataTableRow(ByVal row As ScaleLogDataTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddScaleLogDataTableRow(ByVal WorkstationName As String, ByVal ProcessDate As Date, ByVal ProductID As Long, ByVal ProductName As String, ByVal ProductOraclePN As String, ByVal ProductUPC As String, ByVal ProductTargetWeight As Double, ByVal ProductLowTolerance As Double, ByVal ProductHighTolerance As Double, ByVal ProductLowWeight As Double, ByVal ProductHighWeight As Double, ByVal ProductActualWeight As Double, ByVal ProductPass As Boolean, ByVal ProductFailLow As Boolean, ByVal ProductFailHigh As Boolean, ByVal ProductWeightUnits As String, ByVal ScaleSeqNumber As String) As ScaleLogDataTableRow
            Dim rowScaleLogDataTableRow As ScaleLogDataTableRow = CType(Me.NewRow,ScaleLogDataTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, WorkstationName, ProcessDate, ProductID, ProductName, ProductOraclePN, ProductUPC, ProductTargetWeight, ProductLowTolerance, ProductHighTolerance, ProductLowWeight, ProductHighWeight, ProductActualWeight, ProductPass, ProductFailLow, ProductFailHigh, ProductWeightUnits, ScaleSeqNumber}
            rowScaleLogDataTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowScaleLogDataTableRow)
            Return rowScaleLogDataTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As ScaleLogDataTableRow
            Return CType(Me.Rows.Find(New Object() {ID}),ScaleLogDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScaleLogDataTableDataTable = CType(MyBase.Clone,ScaleLogDataTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScaleLogDataTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnWorkstationName = Me.Columns("WorkstationName")
            Me.columnProcessDate = Me.Columns("ProcessDate")
            Me.columnProductID = Me.Columns("ProductID")
            Me.columnProductName = Me.Columns("ProductName")
            Me.columnProductOraclePN = Me.Columns("ProductOraclePN")
            Me.columnProductUPC = Me.Columns("ProductUPC")
            Me.columnProductTargetWeight = Me.Columns("ProductTargetWeight")
            Me.columnProductLowTolerance = Me.Columns("ProductLowTolerance")
            Me.columnProductHighTolerance = Me.Columns("ProductHighTolerance")
            Me.columnProductLowWeight = Me.Columns("ProductLowWeight")
            Me.columnProductHighWeight = Me.Columns("ProductHighWeight")
            Me.columnProductActualWeight = Me.Columns("ProductActualWeight")
            Me.columnProductPass = Me.Columns("ProductPass")
            Me.columnProductFailLow = Me.Columns("ProductFailLow")
            Me.columnProductFailHigh = Me.Columns("ProductFailHigh")
            Me.columnProductWeightUnits = Me.Columns("ProductWeightUnits")
            Me.columnScaleSeqNumber = Me.Columns("ScaleSeqNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnWorkstationName = New Global.System.Data.DataColumn("WorkstationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkstationName)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnProductOraclePN = New Global.System.Data.DataColumn("ProductOraclePN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductOraclePN)
            Me.columnProductUPC = New Global.System.Data.DataColumn("ProductUPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductUPC)
            Me.columnProductTargetWeight = New Global.System.Data.DataColumn("ProductTargetWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductTargetWeight)
            Me.columnProductLowTolerance = New Global.System.Data.DataColumn("ProductLowTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductLowTolerance)
            Me.columnProductHighTolerance = New Global.System.Data.DataColumn("ProductHighTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductHighTolerance)
            Me.columnProductLowWeight = New Global.System.Data.DataColumn("ProductLowWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductLowWeight)
            Me.columnProductHighWeight = New Global.System.Data.DataColumn("ProductHighWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductHighWeight)
            Me.columnProductActualWeight = New Global.System.Data.DataColumn("ProductActualWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductActualWeight)
            Me.columnProductPass = New Global.System.Data.DataColumn("ProductPass", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductPass)
            Me.columnProductFailLow = New Global.System.Data.DataColumn("ProductFailLow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductFailLow)
            Me.columnProductFailHigh = New Global.System.Data.DataColumn("ProductFailHigh", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductFailHigh)
            Me.columnProductWeightUnits = New Global.System.Data.DataColumn("ProductWeightUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductWeightUnits)
            Me.columnScaleSeqNumber = New Global.System.Data.DataColumn("ScaleSeqNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScaleSeqNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnWorkstationName.MaxLength = 50
            Me.columnProductName.MaxLength = 250
            Me.columnProductOraclePN.MaxLength = 250
            Me.columnProductUPC.MaxLength = 250
            Me.columnProductWeightUnits.MaxLength = 50
            Me.columnScaleSeqNumber.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewScaleLogDataTableRow() As ScaleLogDataTableRow
            Return CType(Me.NewRow,ScaleLogDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ScaleLogDataTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ScaleLogDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ScaleLogDataTableRowChangedEvent) Is Nothing) Then
                RaiseEvent ScaleLogDataTableRowChanged(Me, New ScaleLogDataTableRowChangeEvent(CType(e.Row,ScaleLogDataTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ScaleLogDataTableRowChangingEvent) Is Nothing) Then
                RaiseEvent ScaleLogDataTableRowChanging(Me, New ScaleLogDataTableRowChangeEvent(CType(e.Row,ScaleLogDataTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ScaleLogDataTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent ScaleLogDataTableRowDeleted(Me, New ScaleLogDataTableRowChangeEvent(CType(e.Row,ScaleLogDataTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ScaleLogDataTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent ScaleLogDataTableRowDeleting(Me, New ScaleLogDataTableRowChangeEvent(CType(e.Row,ScaleLogDataTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveScaleLogDataTableRow(ByVal row As ScaleLogDataTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ScalesLogDataSet = New ScalesLogDataSet()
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
            attribute2.FixedValue = "ScaleLogDataTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class ScaleLogDataTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableScaleLogDataTable As ScaleLogDataTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScaleLogDataTable = CType(Me.Table,ScaleLogDataTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableScaleLogDataTable.IDColumn),Long)
            End Get
            Set
                Me(Me.tableScaleLogDataTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkstationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.WorkstationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkstationName' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.WorkstationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProcessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessDate' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductID' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductName' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductOraclePN() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductOraclePNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductOraclePN' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductOraclePNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductUPC() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductUPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductUPC' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductUPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductTargetWeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductTargetWeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductTargetWeight' in table 'ScaleLogDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductTargetWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductLowTolerance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductLowToleranceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductLowTolerance' in table 'ScaleLogDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductLowToleranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductHighTolerance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductHighToleranceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductHighTolerance' in table 'ScaleLogDataTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductHighToleranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductLowWeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductLowWeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductLowWeight' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductLowWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductHighWeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductHighWeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductHighWeight' in table 'ScaleLogDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductHighWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductActualWeight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductActualWeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductActualWeight' in table 'ScaleLogDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductActualWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductPass() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductPassColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductPass' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductFailLow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductFailLowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductFailLow' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductFailLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductFailHigh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductFailHighColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductFailHigh' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductFailHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductWeightUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ProductWeightUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductWeightUnits' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ProductWeightUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScaleSeqNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleLogDataTable.ScaleSeqNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScaleSeqNumber' in table 'ScaleLogDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleLogDataTable.ScaleSeqNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkstationNameNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.WorkstationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkstationNameNull()
            Me(Me.tableScaleLogDataTable.WorkstationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessDateNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProcessDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessDateNull()
            Me(Me.tableScaleLogDataTable.ProcessDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductIDNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductIDNull()
            Me(Me.tableScaleLogDataTable.ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNameNull()
            Me(Me.tableScaleLogDataTable.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductOraclePNNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductOraclePNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductOraclePNNull()
            Me(Me.tableScaleLogDataTable.ProductOraclePNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductUPCNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductUPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductUPCNull()
            Me(Me.tableScaleLogDataTable.ProductUPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductTargetWeightNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductTargetWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductTargetWeightNull()
            Me(Me.tableScaleLogDataTable.ProductTargetWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductLowToleranceNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductLowToleranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductLowToleranceNull()
            Me(Me.tableScaleLogDataTable.ProductLowToleranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductHighToleranceNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductHighToleranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductHighToleranceNull()
            Me(Me.tableScaleLogDataTable.ProductHighToleranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductLowWeightNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductLowWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductLowWeightNull()
            Me(Me.tableScaleLogDataTable.ProductLowWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductHighWeightNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductHighWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductHighWeightNull()
            Me(Me.tableScaleLogDataTable.ProductHighWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductActualWeightNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductActualWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductActualWeightNull()
            Me(Me.tableScaleLogDataTable.ProductActualWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductPassNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductPassNull()
            Me(Me.tableScaleLogDataTable.ProductPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductFailLowNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductFailLowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductFailLowNull()
            Me(Me.tableScaleLogDataTable.ProductFailLowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductFailHighNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductFailHighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductFailHighNull()
            Me(Me.tableScaleLogDataTable.ProductFailHighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductWeightUnitsNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ProductWeightUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductWeightUnitsNull()
            Me(Me.tableScaleLogDataTable.ProductWeightUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScaleSeqNumberNull() As Boolean
            Return Me.IsNull(Me.tableScaleLogDataTable.ScaleSeqNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScaleSeqNumberNull()
            Me(Me.tableScaleLogDataTable.ScaleSeqNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ScaleLogDataTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ScaleLogDataTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ScaleLogDataTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ScaleLogDataTableRow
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
