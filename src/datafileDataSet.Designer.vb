'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("datafileDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblCustomerInfo As tblCustomerInfoDataTable
    
    Private tabletblProducts As tblProductsDataTable
    
    Private tabletblOrders As tblOrdersDataTable
    
    Private tabletblOrderData As tblOrderDataDataTable
    
    Private tabletblOrderNotes As tblOrderNotesDataTable
    
    Private tabletblOrderTotal As tblOrderTotalDataTable
    
    Private tabletblPrintQue As tblPrintQueDataTable
    
    Private tabletblEarnings As tblEarningsDataTable
    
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
            If (Not (ds.Tables("tblCustomerInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomerInfoDataTable(ds.Tables("tblCustomerInfo")))
            End If
            If (Not (ds.Tables("tblProducts")) Is Nothing) Then
                MyBase.Tables.Add(New tblProductsDataTable(ds.Tables("tblProducts")))
            End If
            If (Not (ds.Tables("tblOrders")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrdersDataTable(ds.Tables("tblOrders")))
            End If
            If (Not (ds.Tables("tblOrderData")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderDataDataTable(ds.Tables("tblOrderData")))
            End If
            If (Not (ds.Tables("tblOrderNotes")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderNotesDataTable(ds.Tables("tblOrderNotes")))
            End If
            If (Not (ds.Tables("tblOrderTotal")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderTotalDataTable(ds.Tables("tblOrderTotal")))
            End If
            If (Not (ds.Tables("tblPrintQue")) Is Nothing) Then
                MyBase.Tables.Add(New tblPrintQueDataTable(ds.Tables("tblPrintQue")))
            End If
            If (Not (ds.Tables("tblEarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblEarningsDataTable(ds.Tables("tblEarnings")))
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
    Public ReadOnly Property tblCustomerInfo() As tblCustomerInfoDataTable
        Get
            Return Me.tabletblCustomerInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProducts() As tblProductsDataTable
        Get
            Return Me.tabletblProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOrders() As tblOrdersDataTable
        Get
            Return Me.tabletblOrders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOrderData() As tblOrderDataDataTable
        Get
            Return Me.tabletblOrderData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOrderNotes() As tblOrderNotesDataTable
        Get
            Return Me.tabletblOrderNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOrderTotal() As tblOrderTotalDataTable
        Get
            Return Me.tabletblOrderTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPrintQue() As tblPrintQueDataTable
        Get
            Return Me.tabletblPrintQue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEarnings() As tblEarningsDataTable
        Get
            Return Me.tabletblEarnings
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
        Dim cln As datafileDataSet = CType(MyBase.Clone,datafileDataSet)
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
            If (Not (ds.Tables("tblCustomerInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomerInfoDataTable(ds.Tables("tblCustomerInfo")))
            End If
            If (Not (ds.Tables("tblProducts")) Is Nothing) Then
                MyBase.Tables.Add(New tblProductsDataTable(ds.Tables("tblProducts")))
            End If
            If (Not (ds.Tables("tblOrders")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrdersDataTable(ds.Tables("tblOrders")))
            End If
            If (Not (ds.Tables("tblOrderData")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderDataDataTable(ds.Tables("tblOrderData")))
            End If
            If (Not (ds.Tables("tblOrderNotes")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderNotesDataTable(ds.Tables("tblOrderNotes")))
            End If
            If (Not (ds.Tables("tblOrderTotal")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderTotalDataTable(ds.Tables("tblOrderTotal")))
            End If
            If (Not (ds.Tables("tblPrintQue")) Is Nothing) Then
                MyBase.Tables.Add(New tblPrintQueDataTable(ds.Tables("tblPrintQue")))
            End If
            If (Not (ds.Tables("tblEarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblEarningsDataTable(ds.Tables("tblEarnings")))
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
        Me.tabletblCustomerInfo = CType(MyBase.Tables("tblCustomerInfo"),tblCustomerInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCustomerInfo) Is Nothing) Then
                Me.tabletblCustomerInfo.InitVars
            End If
        End If
        Me.tabletblProducts = CType(MyBase.Tables("tblProducts"),tblProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProducts) Is Nothing) Then
                Me.tabletblProducts.InitVars
            End If
        End If
        Me.tabletblOrders = CType(MyBase.Tables("tblOrders"),tblOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOrders) Is Nothing) Then
                Me.tabletblOrders.InitVars
            End If
        End If
        Me.tabletblOrderData = CType(MyBase.Tables("tblOrderData"),tblOrderDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOrderData) Is Nothing) Then
                Me.tabletblOrderData.InitVars
            End If
        End If
        Me.tabletblOrderNotes = CType(MyBase.Tables("tblOrderNotes"),tblOrderNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOrderNotes) Is Nothing) Then
                Me.tabletblOrderNotes.InitVars
            End If
        End If
        Me.tabletblOrderTotal = CType(MyBase.Tables("tblOrderTotal"),tblOrderTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOrderTotal) Is Nothing) Then
                Me.tabletblOrderTotal.InitVars
            End If
        End If
        Me.tabletblPrintQue = CType(MyBase.Tables("tblPrintQue"),tblPrintQueDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPrintQue) Is Nothing) Then
                Me.tabletblPrintQue.InitVars
            End If
        End If
        Me.tabletblEarnings = CType(MyBase.Tables("tblEarnings"),tblEarningsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEarnings) Is Nothing) Then
                Me.tabletblEarnings.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "datafileDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/datafileDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCustomerInfo = New tblCustomerInfoDataTable()
        MyBase.Tables.Add(Me.tabletblCustomerInfo)
        Me.tabletblProducts = New tblProductsDataTable()
        MyBase.Tables.Add(Me.tabletblProducts)
        Me.tabletblOrders = New tblOrdersDataTable()
        MyBase.Tables.Add(Me.tabletblOrders)
        Me.tabletblOrderData = New tblOrderDataDataTable()
        MyBase.Tables.Add(Me.tabletblOrderData)
        Me.tabletblOrderNotes = New tblOrderNotesDataTable()
        MyBase.Tables.Add(Me.tabletblOrderNotes)
        Me.tabletblOrderTotal = New tblOrderTotalDataTable()
        MyBase.Tables.Add(Me.tabletblOrderTotal)
        Me.tabletblPrintQue = New tblPrintQueDataTable()
        MyBase.Tables.Add(Me.tabletblPrintQue)
        Me.tabletblEarnings = New tblEarningsDataTable()
        MyBase.Tables.Add(Me.tabletblEarnings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCustomerInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOrderData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOrderNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOrderTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPrintQue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEarnings() As Boolean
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
        Dim ds As datafileDataSet = New datafileDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCustomerInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmGUID As Global.System.Data.DataColumn
        
        Private columnclmCustomerName As Global.System.Data.DataColumn
        
        Private columnclmCustomerLocaion As Global.System.Data.DataColumn
        
        Private columnclmCustomerStreet As Global.System.Data.DataColumn
        
        Private columnclmCustomerCity As Global.System.Data.DataColumn
        
        Private columnclmCustomerState As Global.System.Data.DataColumn
        
        Private columnclmCustomerZip As Global.System.Data.DataColumn
        
        Private columnclmCustomerPhone1 As Global.System.Data.DataColumn
        
        Private columnclmCustomerPhone2 As Global.System.Data.DataColumn
        
        Private columnclmCustomerNotes As Global.System.Data.DataColumn
        
        Private columnclmCustomerActive As Global.System.Data.DataColumn
        
        Private columnclmCustomerEmail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCustomerInfo"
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
        Public ReadOnly Property clmGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerLocaionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerLocaion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCustomerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCustomerEmail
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCustomerInfoRow
            Get
                Return CType(Me.Rows(index),tblCustomerInfoRow)
            End Get
        End Property
        
        Public Event tblCustomerInfoRowChanging As tblCustomerInfoRowChangeEventHandler
        
        Public Event tblCustomerInfoRowChanged As tblCustomerInfoRowChangeEventHandler
        
        Public Event tblCustomerInfoRowDeleting As tblCustomerInfoRowChangeEventHandler
        
        Public Event tblCustomerInfoRowDeleted As tblCustomerInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCustomerInfoRow(ByVal row As tblCustomerInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCustomerInfoRow(ByVal clmGUID As System.Guid, ByVal clmCustomerName As String, ByVal clmCustomerLocaion As String, ByVal clmCustomerStreet As String, ByVal clmCustomerCity As String, ByVal clmCustomerState As String, ByVal clmCustomerZip As String, ByVal clmCustomerPhone1 As String, ByVal clmCustomerPhone2 As String, ByVal clmCustomerNotes As String, ByVal clmCustomerActive As Boolean, ByVal clmCustomerEmail As String) As tblCustomerInfoRow
            Dim rowtblCustomerInfoRow As tblCustomerInfoRow = CType(Me.NewRow,tblCustomerInfoRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmCustomerName, clmCustomerLocaion, clmCustomerStreet, clmCustomerCity, clmCustomerState, clmCustomerZip, clmCustomerPhone1, clmCustomerPhone2, clmCustomerNotes, clmCustomerActive, clmCustomerEmail}
            rowtblCustomerInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCustomerInfoRow)
            Return rowtblCustomerInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblCustomerInfoRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblCustomerInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCustomerInfoDataTable = CType(MyBase.Clone,tblCustomerInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCustomerInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmCustomerName = MyBase.Columns("clmCustomerName")
            Me.columnclmCustomerLocaion = MyBase.Columns("clmCustomerLocaion")
            Me.columnclmCustomerStreet = MyBase.Columns("clmCustomerStreet")
            Me.columnclmCustomerCity = MyBase.Columns("clmCustomerCity")
            Me.columnclmCustomerState = MyBase.Columns("clmCustomerState")
            Me.columnclmCustomerZip = MyBase.Columns("clmCustomerZip")
            Me.columnclmCustomerPhone1 = MyBase.Columns("clmCustomerPhone1")
            Me.columnclmCustomerPhone2 = MyBase.Columns("clmCustomerPhone2")
            Me.columnclmCustomerNotes = MyBase.Columns("clmCustomerNotes")
            Me.columnclmCustomerActive = MyBase.Columns("clmCustomerActive")
            Me.columnclmCustomerEmail = MyBase.Columns("clmCustomerEmail")
        End Sub
        
    End Class
    
End Class
