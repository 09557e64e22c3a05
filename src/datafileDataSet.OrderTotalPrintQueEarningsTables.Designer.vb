Option Strict Off
Option Explicit On

Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOrderTotalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As datafileDataSet = New datafileDataSet()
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
            attribute2.FixedValue = "tblOrderTotalDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblPrintQueDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmGUID As Global.System.Data.DataColumn
        
        Private columnclmOrderPK As Global.System.Data.DataColumn
        
        Private columnclmDescription As Global.System.Data.DataColumn
        
        Private columnclmDateAndTime As Global.System.Data.DataColumn
        
        Private columnclmName As Global.System.Data.DataColumn
        
        Private columnclmLocation As Global.System.Data.DataColumn
        
        Private columnclmCampaign As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPrintQue"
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
        Public ReadOnly Property clmOrderPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmOrderPK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmDateAndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmDateAndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmCampaignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCampaign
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPrintQueRow
            Get
                Return CType(Me.Rows(index),tblPrintQueRow)
            End Get
        End Property
        
        Public Event tblPrintQueRowChanging As tblPrintQueRowChangeEventHandler
        
        Public Event tblPrintQueRowChanged As tblPrintQueRowChangeEventHandler
        
        Public Event tblPrintQueRowDeleting As tblPrintQueRowChangeEventHandler
        
        Public Event tblPrintQueRowDeleted As tblPrintQueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPrintQueRow(ByVal row As tblPrintQueRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPrintQueRow(ByVal clmGUID As System.Guid, ByVal clmOrderPK As System.Guid, ByVal clmDescription As String, ByVal clmDateAndTime As Date, ByVal clmName As String, ByVal clmLocation As String, ByVal clmCampaign As String) As tblPrintQueRow
            Dim rowtblPrintQueRow As tblPrintQueRow = CType(Me.NewRow,tblPrintQueRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmOrderPK, clmDescription, clmDateAndTime, clmName, clmLocation, clmCampaign}
            rowtblPrintQueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPrintQueRow)
            Return rowtblPrintQueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblPrintQueRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblPrintQueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPrintQueDataTable = CType(MyBase.Clone,tblPrintQueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPrintQueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmOrderPK = MyBase.Columns("clmOrderPK")
            Me.columnclmDescription = MyBase.Columns("clmDescription")
            Me.columnclmDateAndTime = MyBase.Columns("clmDateAndTime")
            Me.columnclmName = MyBase.Columns("clmName")
            Me.columnclmLocation = MyBase.Columns("clmLocation")
            Me.columnclmCampaign = MyBase.Columns("clmCampaign")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmGUID = New Global.System.Data.DataColumn("clmGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmGUID)
            Me.columnclmOrderPK = New Global.System.Data.DataColumn("clmOrderPK", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderPK)
            Me.columnclmDescription = New Global.System.Data.DataColumn("clmDescription", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmDescription)
            Me.columnclmDateAndTime = New Global.System.Data.DataColumn("clmDateAndTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmDateAndTime)
            Me.columnclmName = New Global.System.Data.DataColumn("clmName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmName)
            Me.columnclmLocation = New Global.System.Data.DataColumn("clmLocation", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmLocation)
            Me.columnclmCampaign = New Global.System.Data.DataColumn("clmCampaign", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmCampaign)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclmGUID}, true))
            Me.columnclmGUID.AllowDBNull = false
            Me.columnclmGUID.Unique = true
            Me.columnclmDescription.DefaultValue = CType("",String)
            Me.columnclmDescription.MaxLength = 150
            Me.columnclmName.DefaultValue = CType("",String)
            Me.columnclmName.MaxLength = 125
            Me.columnclmLocation.DefaultValue = CType("",String)
            Me.columnclmLocation.MaxLength = 150
            Me.columnclmCampaign.DefaultValue = CType("",String)
            Me.columnclmCampaign.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPrintQueRow() As tblPrintQueRow
            Return CType(Me.NewRow,tblPrintQueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPrintQueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPrintQueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPrintQueRowChanged(Me, New tblPrintQueRowChangeEvent(CType(e.Row,tblPrintQueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPrintQueRowChanging(Me, New tblPrintQueRowChangeEvent(CType(e.Row,tblPrintQueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPrintQueRowDeleted(Me, New tblPrintQueRowChangeEvent(CType(e.Row,tblPrintQueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPrintQueRowDeleting(Me, New tblPrintQueRowChangeEvent(CType(e.Row,tblPrintQueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPrintQueRow(ByVal row As tblPrintQueRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As datafileDataSet = New datafileDataSet()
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
            attribute2.FixedValue = "tblPrintQueDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblEarningsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmCampaign As Global.System.Data.DataColumn
        
        Private columnclmYear As Global.System.Data.DataColumn
        
        Private columnclmSubTotal As Global.System.Data.DataColumn
        
        Private columnclmTax As Global.System.Data.DataColumn
        
        Private columnclmTotal As Global.System.Data.DataColumn
        
        Private columnclmOrderProcessingFee As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEarnings"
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
        Public ReadOnly Property clmCampaignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmCampaign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clmOrderProcessingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmOrderProcessingFee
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEarningsRow
            Get
                Return CType(Me.Rows(index),tblEarningsRow)
            End Get
        End Property
        
        Public Event tblEarningsRowChanging As tblEarningsRowChangeEventHandler
        
        Public Event tblEarningsRowChanged As tblEarningsRowChangeEventHandler
        
        Public Event tblEarningsRowDeleting As tblEarningsRowChangeEventHandler
        
        Public Event tblEarningsRowDeleted As tblEarningsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEarningsRow(ByVal row As tblEarningsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblEarningsRow(ByVal clmCampaign As String, ByVal clmYear As String, ByVal clmSubTotal As String, ByVal clmTax As String, ByVal clmTotal As String, ByVal clmOrderProcessingFee As String) As tblEarningsRow
            Dim rowtblEarningsRow As tblEarningsRow = CType(Me.NewRow,tblEarningsRow)
            Dim columnValuesArray() As Object = New Object() {clmCampaign, clmYear, clmSubTotal, clmTax, clmTotal, clmOrderProcessingFee}
            rowtblEarningsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEarningsRow)
            Return rowtblEarningsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEarningsDataTable = CType(MyBase.Clone,tblEarningsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEarningsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmCampaign = MyBase.Columns("clmCampaign")
            Me.columnclmYear = MyBase.Columns("clmYear")
            Me.columnclmSubTotal = MyBase.Columns("clmSubTotal")
            Me.columnclmTax = MyBase.Columns("clmTax")
            Me.columnclmTotal = MyBase.Columns("clmTotal")
            Me.columnclmOrderProcessingFee = MyBase.Columns("clmOrderProcessingFee")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmCampaign = New Global.System.Data.DataColumn("clmCampaign", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmCampaign)
            Me.columnclmYear = New Global.System.Data.DataColumn("clmYear", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmYear)
            Me.columnclmSubTotal = New Global.System.Data.DataColumn("clmSubTotal", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmSubTotal)
            Me.columnclmTax = New Global.System.Data.DataColumn("clmTax", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTax)
            Me.columnclmTotal = New Global.System.Data.DataColumn("clmTotal", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTotal)
            Me.columnclmOrderProcessingFee = New Global.System.Data.DataColumn("clmOrderProcessingFee", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderProcessingFee)
            Me.columnclmCampaign.ReadOnly = true
            Me.columnclmCampaign.DefaultValue = CType("",String)
            Me.columnclmCampaign.MaxLength = 5
            Me.columnclmYear.ReadOnly = true
            Me.columnclmYear.DefaultValue = CType("",String)
            Me.columnclmYear.MaxLength = 10
            Me.columnclmSubTotal.ReadOnly = true
            Me.columnclmSubTotal.DefaultValue = CType("",String)
            Me.columnclmSubTotal.MaxLength = 15
            Me.columnclmTax.ReadOnly = true
            Me.columnclmTax.DefaultValue = CType("",String)
            Me.columnclmTax.MaxLength = 15
            Me.columnclmTotal.ReadOnly = true
            Me.columnclmTotal.DefaultValue = CType("",String)
            Me.columnclmTotal.MaxLength = 15
            Me.columnclmOrderProcessingFee.ReadOnly = true
            Me.columnclmOrderProcessingFee.DefaultValue = CType("",String)
            Me.columnclmOrderProcessingFee.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblEarningsRow() As tblEarningsRow
            Return CType(Me.NewRow,tblEarningsRow)
        End Function
        
    End Class
    
End Class
