Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblOrderNotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmGUID As Global.System.Data.DataColumn
        
        Private columnclmOrderPK As Global.System.Data.DataColumn
        
        Private columnclmNote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOrderNotes"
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
        Public ReadOnly Property clmNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmNote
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOrderNotesRow
            Get
                Return CType(Me.Rows(index),tblOrderNotesRow)
            End Get
        End Property
        
        Public Event tblOrderNotesRowChanging As tblOrderNotesRowChangeEventHandler
        
        Public Event tblOrderNotesRowChanged As tblOrderNotesRowChangeEventHandler
        
        Public Event tblOrderNotesRowDeleting As tblOrderNotesRowChangeEventHandler
        
        Public Event tblOrderNotesRowDeleted As tblOrderNotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOrderNotesRow(ByVal row As tblOrderNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOrderNotesRow(ByVal clmGUID As System.Guid, ByVal clmOrderPK As System.Guid, ByVal clmNote As String) As tblOrderNotesRow
            Dim rowtblOrderNotesRow As tblOrderNotesRow = CType(Me.NewRow,tblOrderNotesRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmOrderPK, clmNote}
            rowtblOrderNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOrderNotesRow)
            Return rowtblOrderNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblOrderNotesRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblOrderNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOrderNotesDataTable = CType(MyBase.Clone,tblOrderNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOrderNotesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmOrderPK = MyBase.Columns("clmOrderPK")
            Me.columnclmNote = MyBase.Columns("clmNote")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmGUID = New Global.System.Data.DataColumn("clmGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmGUID)
            Me.columnclmOrderPK = New Global.System.Data.DataColumn("clmOrderPK", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderPK)
            Me.columnclmNote = New Global.System.Data.DataColumn("clmNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclmGUID}, true))
            Me.columnclmGUID.AllowDBNull = false
            Me.columnclmGUID.Unique = true
            Me.columnclmNote.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOrderNotesRow() As tblOrderNotesRow
            Return CType(Me.NewRow,tblOrderNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOrderNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOrderNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOrderNotesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOrderNotesRowChanged(Me, New tblOrderNotesRowChangeEvent(CType(e.Row,tblOrderNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOrderNotesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOrderNotesRowChanging(Me, New tblOrderNotesRowChangeEvent(CType(e.Row,tblOrderNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOrderNotesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOrderNotesRowDeleted(Me, New tblOrderNotesRowChangeEvent(CType(e.Row,tblOrderNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOrderNotesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOrderNotesRowDeleting(Me, New tblOrderNotesRowChangeEvent(CType(e.Row,tblOrderNotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOrderNotesRow(ByVal row As tblOrderNotesRow)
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
            attribute2.FixedValue = "tblOrderNotesDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblOrderTotalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclmGUID As Global.System.Data.DataColumn
        
        Private columnclmOrderPK As Global.System.Data.DataColumn
        
        Private columnclmSubTotal As Global.System.Data.DataColumn
        
        Private columnclmTax As Global.System.Data.DataColumn
        
        Private columnclmOrderProcessingFee As Global.System.Data.DataColumn
        
        Private columnclmTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOrderTotal"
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
        Public ReadOnly Property clmOrderProcessingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmOrderProcessingFee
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOrderTotalRow
            Get
                Return CType(Me.Rows(index),tblOrderTotalRow)
            End Get
        End Property
        
        Public Event tblOrderTotalRowChanging As tblOrderTotalRowChangeEventHandler
        
        Public Event tblOrderTotalRowChanged As tblOrderTotalRowChangeEventHandler
        
        Public Event tblOrderTotalRowDeleting As tblOrderTotalRowChangeEventHandler
        
        Public Event tblOrderTotalRowDeleted As tblOrderTotalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOrderTotalRow(ByVal row As tblOrderTotalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOrderTotalRow(ByVal clmGUID As System.Guid, ByVal clmOrderPK As System.Guid, ByVal clmSubTotal As String, ByVal clmTax As String, ByVal clmOrderProcessingFee As String, ByVal clmTotal As String) As tblOrderTotalRow
            Dim rowtblOrderTotalRow As tblOrderTotalRow = CType(Me.NewRow,tblOrderTotalRow)
            Dim columnValuesArray() As Object = New Object() {clmGUID, clmOrderPK, clmSubTotal, clmTax, clmOrderProcessingFee, clmTotal}
            rowtblOrderTotalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOrderTotalRow)
            Return rowtblOrderTotalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByclmGUID(ByVal clmGUID As System.Guid) As tblOrderTotalRow
            Return CType(Me.Rows.Find(New Object() {clmGUID}),tblOrderTotalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOrderTotalDataTable = CType(MyBase.Clone,tblOrderTotalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOrderTotalDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclmGUID = MyBase.Columns("clmGUID")
            Me.columnclmOrderPK = MyBase.Columns("clmOrderPK")
            Me.columnclmSubTotal = MyBase.Columns("clmSubTotal")
            Me.columnclmTax = MyBase.Columns("clmTax")
            Me.columnclmOrderProcessingFee = MyBase.Columns("clmOrderProcessingFee")
            Me.columnclmTotal = MyBase.Columns("clmTotal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclmGUID = New Global.System.Data.DataColumn("clmGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmGUID)
            Me.columnclmOrderPK = New Global.System.Data.DataColumn("clmOrderPK", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderPK)
            Me.columnclmSubTotal = New Global.System.Data.DataColumn("clmSubTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmSubTotal)
            Me.columnclmTax = New Global.System.Data.DataColumn("clmTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTax)
            Me.columnclmOrderProcessingFee = New Global.System.Data.DataColumn("clmOrderProcessingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmOrderProcessingFee)
            Me.columnclmTotal = New Global.System.Data.DataColumn("clmTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclmGUID}, true))
            Me.columnclmGUID.AllowDBNull = false
            Me.columnclmGUID.Unique = true
            Me.columnclmSubTotal.DefaultValue = CType("",String)
            Me.columnclmSubTotal.MaxLength = 15
            Me.columnclmTax.DefaultValue = CType("",String)
            Me.columnclmTax.MaxLength = 15
            Me.columnclmOrderProcessingFee.DefaultValue = CType("",String)
            Me.columnclmOrderProcessingFee.MaxLength = 15
            Me.columnclmTotal.DefaultValue = CType("",String)
            Me.columnclmTotal.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOrderTotalRow() As tblOrderTotalRow
            Return CType(Me.NewRow,tblOrderTotalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOrderTotalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOrderTotalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOrderTotalRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOrderTotalRowChanged(Me, New tblOrderTotalRowChangeEvent(CType(e.Row,tblOrderTotalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOrderTotalRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOrderTotalRowChanging(Me, New tblOrderTotalRowChangeEvent(CType(e.Row,tblOrderTotalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOrderTotalRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOrderTotalRowDeleted(Me, New tblOrderTotalRowChangeEvent(CType(e.Row,tblOrderTotalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOrderTotalRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOrderTotalRowDeleting(Me, New tblOrderTotalRowChangeEvent(CType(e.Row,tblOrderTotalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOrderTotalRow(ByVal row As tblOrderTotalRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
