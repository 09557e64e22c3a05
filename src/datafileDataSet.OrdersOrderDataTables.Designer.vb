Option Strict Off
Option Explicit On

Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOrdersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblOrdersRowChanged As tblOrdersRowChangeEventHandler
        
        Public Event tblOrdersRowDeleting As tblOrdersRowChangeEventHandler
        
        Public Event tblOrdersRowDeleted As tblOrdersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOrdersRow(ByVal row As tblOrdersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOrdersRow(ByVal clmGUID As System.Guid, ByVal clmOwnerPK As System.Guid, ByVal clmCampaign As String, ByVal clmYear As String, ByVal clmCreated As Date) As tblOrdersRow
            Dim rowtblOrdersRow As tblOrdersRow = CType(Me.NewRow,tblOrdersRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmOwnerPK, clmCampaign, clmYear, clmCreated}
            rowtblOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOrdersRow)
            Return rowtblOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblOrdersRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOrdersDataTable = CType(MyBase.Clone,tblOrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOrdersDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmOwnerPK = MyBase.Columns("clmOwnerPK")
            Me.columnclmCampaign = MyBase.Columns("clmCampaign")
            Me.columnclmYear = MyBase.Columns("clmYear")
            Me.columnclmCreated = MyBase.Columns("clmCreated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmGUID = New Global.System.Data.DataColumn("clmGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmGUID)
            Me.columnclmOwnerPK = New Global.System.Data.DataColumn("clmOwnerPK", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOwnerPK)
            Me.columnclmCampaign = New Global.System.Data.DataColumn("clmCampaign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmCampaign)
            Me.columnclmYear = New Global.System.Data.DataColumn("clmYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmYear)
            Me.columnclmCreated = New Global.System.Data.DataColumn("clmCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmCreated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclmGUID}, true))
            Me.columnclmGUID.AllowDBNull = false
            Me.columnclmGUID.Unique = true
            Me.columnclmCampaign.MaxLength = 5
            Me.columnclmYear.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOrdersRow() As tblOrdersRow
            Return CType(Me.NewRow,tblOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOrdersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOrdersRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOrdersRowChanged(Me, New tblOrdersRowChangeEvent(CType(e.Row,tblOrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOrdersRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOrdersRowChanging(Me, New tblOrdersRowChangeEvent(CType(e.Row,tblOrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOrdersRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOrdersRowDeleted(Me, New tblOrdersRowChangeEvent(CType(e.Row,tblOrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOrdersRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOrdersRowDeleting(Me, New tblOrdersRowChangeEvent(CType(e.Row,tblOrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOrdersRow(ByVal row As tblOrdersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As datafileDataSet = New datafileDataSet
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
            attribute2.FixedValue = "tblOrdersDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblOrderDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmGUID As Global.System.Data.DataColumn
        
        Private columnclmOrderIDGPK As Global.System.Data.DataColumn
        
        Private columnclmProductID As Global.System.Data.DataColumn
        
        Private columnclmProductDescription As Global.System.Data.DataColumn
        
        Private columnclmProductCost As Global.System.Data.DataColumn
        
        Private columnclmProductPage As Global.System.Data.DataColumn
        
        Private columnclmTaxable As Global.System.Data.DataColumn
        
        Private columnclmQuantity As Global.System.Data.DataColumn
        
        Private columnclmTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOrderData"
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
        Public ReadOnly Property clmOrderIDGPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmOrderIDGPK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmProductDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmProductDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmProductCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmProductCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmProductPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmProductPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOrderDataRow
            Get
                Return CType(Me.Rows(index),tblOrderDataRow)
            End Get
        End Property
        
        Public Event tblOrderDataRowChanging As tblOrderDataRowChangeEventHandler
        
        Public Event tblOrderDataRowChanged As tblOrderDataRowChangeEventHandler
        
        Public Event tblOrderDataRowDeleting As tblOrderDataRowChangeEventHandler
        
        Public Event tblOrderDataRowDeleted As tblOrderDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOrderDataRow(ByVal row As tblOrderDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOrderDataRow(ByVal clmGUID As System.Guid, ByVal clmOrderIDGPK As System.Guid, ByVal clmProductID As String, ByVal clmProductDescription As String, ByVal clmProductCost As String, ByVal clmProductPage As String, ByVal clmTaxable As Boolean, ByVal clmQuantity As String, ByVal clmTotal As String) As tblOrderDataRow
            Dim rowtblOrderDataRow As tblOrderDataRow = CType(Me.NewRow,tblOrderDataRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmOrderIDGPK, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable, clmQuantity, clmTotal}
            rowtblOrderDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOrderDataRow)
            Return rowtblOrderDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblOrderDataRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblOrderDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOrderDataDataTable = CType(MyBase.Clone,tblOrderDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOrderDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmOrderIDGPK = MyBase.Columns("clmOrderIDGPK")
            Me.columnclmProductID = MyBase.Columns("clmProductID")
            Me.columnclmProductDescription = MyBase.Columns("clmProductDescription")
            Me.columnclmProductCost = MyBase.Columns("clmProductCost")
            Me.columnclmProductPage = MyBase.Columns("clmProductPage")
            Me.columnclmTaxable = MyBase.Columns("clmTaxable")
            Me.columnclmQuantity = MyBase.Columns("clmQuantity")
            Me.columnclmTotal = MyBase.Columns("clmTotal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmGUID = New Global.System.Data.DataColumn("clmGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmGUID)
            Me.columnclmOrderIDGPK = New Global.System.Data.DataColumn("clmOrderIDGPK", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderIDGPK)
            Me.columnclmProductID = New Global.System.Data.DataColumn("clmProductID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmProductID)
            Me.columnclmProductDescription = New Global.System.Data.DataColumn("clmProductDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmProductDescription)
            Me.columnclmProductCost = New Global.System.Data.DataColumn("clmProductCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmProductCost)
            Me.columnclmProductPage = New Global.System.Data.DataColumn("clmProductPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmProductPage)
            Me.columnclmTaxable = New Global.System.Data.DataColumn("clmTaxable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTaxable)
            Me.columnclmQuantity = New Global.System.Data.DataColumn("clmQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmQuantity)
            Me.columnclmTotal = New Global.System.Data.DataColumn("clmTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclmGUID}, true))
            Me.columnclmGUID.AllowDBNull = false
            Me.columnclmGUID.Unique = true
            Me.columnclmProductID.DefaultValue = CType("",String)
            Me.columnclmProductID.MaxLength = 15
            Me.columnclmProductDescription.DefaultValue = CType("",String)
            Me.columnclmProductDescription.MaxLength = 100
            Me.columnclmProductCost.DefaultValue = CType("",String)
            Me.columnclmProductCost.MaxLength = 15
            Me.columnclmProductPage.DefaultValue = CType("",String)
            Me.columnclmProductPage.MaxLength = 5
            Me.columnclmQuantity.DefaultValue = CType("",String)
            Me.columnclmQuantity.MaxLength = 10
            Me.columnclmTotal.DefaultValue = CType("",String)
            Me.columnclmTotal.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOrderDataRow() As tblOrderDataRow
            Return CType(Me.NewRow,tblOrderDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOrderDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOrderDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOrderDataRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOrderDataRowChanged(Me, New tblOrderDataRowChangeEvent(CType(e.Row,tblOrderDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOrderDataRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOrderDataRowChanging(Me, New tblOrderDataRowChangeEvent(CType(e.Row,tblOrderDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOrderDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOrderDataRowDeleted(Me, New tblOrderDataRowChangeEvent(CType(e.Row,tblOrderDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOrderDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOrderDataRowDeleting(Me, New tblOrderDataRowChangeEvent(CType(e.Row,tblOrderDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOrderDataRow(ByVal row As tblOrderDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As datafileDataSet = New datafileDataSet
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
            attribute2.FixedValue = "tblOrderDataDataTable"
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
    
End Class
