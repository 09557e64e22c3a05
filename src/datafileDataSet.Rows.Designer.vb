Option Strict Off
Option Explicit On

Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEarningsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEarningsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEarningsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblEarningsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblEarningsRowChanged(Me, New tblEarningsRowChangeEvent(CType(e.Row,tblEarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblEarningsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblEarningsRowChanging(Me, New tblEarningsRowChangeEvent(CType(e.Row,tblEarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblEarningsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblEarningsRowDeleted(Me, New tblEarningsRowChangeEvent(CType(e.Row,tblEarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblEarningsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblEarningsRowDeleting(Me, New tblEarningsRowChangeEvent(CType(e.Row,tblEarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEarningsRow(ByVal row As tblEarningsRow)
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
            attribute2.FixedValue = "tblEarningsDataTable"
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
    Public Class tblCustomerInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCustomerInfo As tblCustomerInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCustomerInfo = CType(Me.Table,tblCustomerInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmGUID() As System.Guid
            Get
                Dim r As Object = Me(Me.tabletblCustomerInfo.clmGUIDColumn)
                If (r Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerName() As String
            Get
                If Me.IsclmCustomerNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerLocaion() As String
            Get
                If Me.IsclmCustomerLocaionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerLocaionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerLocaionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerStreet() As String
            Get
                If Me.IsclmCustomerStreetNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerStreetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerCity() As String
            Get
                If Me.IsclmCustomerCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerState() As String
            Get
                If Me.IsclmCustomerStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerZip() As String
            Get
                If Me.IsclmCustomerZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerPhone1() As String
            Get
                If Me.IsclmCustomerPhone1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerPhone1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerPhone2() As String
            Get
                If Me.IsclmCustomerPhone2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerPhone2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerNotes() As String
            Get
                If Me.IsclmCustomerNotesNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmCustomerActive' in table 'tblCustomerInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCustomerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomerInfo.clmCustomerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmCustomerEmail' in table 'tblCustomerInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomerInfo.clmCustomerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerNameNull()
            Me(Me.tabletblCustomerInfo.clmCustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerLocaionNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerLocaionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerLocaionNull()
            Me(Me.tabletblCustomerInfo.clmCustomerLocaionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerStreetNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerStreetNull()
            Me(Me.tabletblCustomerInfo.clmCustomerStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerCityNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerCityNull()
            Me(Me.tabletblCustomerInfo.clmCustomerCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerStateNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerStateNull()
            Me(Me.tabletblCustomerInfo.clmCustomerStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerZipNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerZipNull()
            Me(Me.tabletblCustomerInfo.clmCustomerZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerPhone1Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerPhone1Null()
            Me(Me.tabletblCustomerInfo.clmCustomerPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerPhone2Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerPhone2Null()
            Me(Me.tabletblCustomerInfo.clmCustomerPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerNotesNull()
            Me(Me.tabletblCustomerInfo.clmCustomerNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerActiveNull()
            Me(Me.tabletblCustomerInfo.clmCustomerActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCustomerEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomerInfo.clmCustomerEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCustomerEmailNull()
            Me(Me.tabletblCustomerInfo.clmCustomerEmailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblProductsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblProducts As tblProductsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProducts = CType(Me.Table,tblProductsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmGUID() As System.Guid
            Get
                Dim r As Object = Me(Me.tabletblProducts.clmGUIDColumn)
                If (r Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductID() As String
            Get
                If Me.IsclmProductIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblProducts.clmProductIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductDescription() As String
            Get
                If Me.IsclmProductDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblProducts.clmProductDescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmProductDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductCost() As String
            Get
                If Me.IsclmProductCostNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblProducts.clmProductCostColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmProductCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductPage() As String
            Get
                If Me.IsclmProductPageNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblProducts.clmProductPageColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmProductPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmTaxable() As Boolean
            Get
                If Me.IsclmTaxableNull Then
                    Return True
                Else
                    Return CType(Me(Me.tabletblProducts.clmTaxableColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblProducts.clmTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductIDNull() As Boolean
            Return Me.IsNull(Me.tabletblProducts.clmProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmProductIDNull()
            Me(Me.tabletblProducts.clmProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblProducts.clmProductDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmProductDescriptionNull()
            Me(Me.tabletblProducts.clmProductDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductCostNull() As Boolean
            Return Me.IsNull(Me.tabletblProducts.clmProductCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmProductCostNull()
            Me(Me.tabletblProducts.clmProductCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductPageNull() As Boolean
            Return Me.IsNull(Me.tabletblProducts.clmProductPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmProductPageNull()
            Me(Me.tabletblProducts.clmProductPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmTaxableNull() As Boolean
            Return Me.IsNull(Me.tabletblProducts.clmTaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmTaxableNull()
            Me(Me.tabletblProducts.clmTaxableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblOrdersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOrders As tblOrdersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOrders = CType(Me.Table,tblOrdersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmGUID() As System.Guid
            Get
                Dim r As Object = Me(Me.tabletblOrders.clmGUIDColumn)
                If (r Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tabletblOrders.clmGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmOwnerPK() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tabletblOrders.clmOwnerPKColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmOwnerPK' in table 'tblOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOrders.clmOwnerPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCampaign() As String
            Get
                If Me.IsclmCampaignNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblOrders.clmCampaignColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblOrders.clmCampaignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmYear() As String
            Get
                If Me.IsclmYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblOrders.clmYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblOrders.clmYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOrders.clmCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmCreated' in table 'tblOrders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOrders.clmCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmOwnerPKNull() As Boolean
            Return Me.IsNull(Me.tabletblOrders.clmOwnerPKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmOwnerPKNull()
            Me(Me.tabletblOrders.clmOwnerPKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCampaignNull() As Boolean
            Return Me.IsNull(Me.tabletblOrders.clmCampaignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCampaignNull()
            Me(Me.tabletblOrders.clmCampaignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmYearNull() As Boolean
            Return Me.IsNull(Me.tabletblOrders.clmYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmYearNull()
            Me(Me.tabletblOrders.clmYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblOrders.clmCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclmCreatedNull()
            Me(Me.tabletblOrders.clmCreatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblOrderDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOrderData As tblOrderDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOrderData = CType(Me.Table,tblOrderDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmGUID() As System.Guid
            Get
                Dim r As Object = Me(Me.tabletblOrderData.clmGUIDColumn)
                If (r Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(r,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tabletblOrderData.clmGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmOrderIDGPK() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tabletblOrderData.clmOrderIDGPKColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmOrderIDGPK' in table 'tblOrderData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOrderData.clmOrderIDGPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductID() As String
            Get
                If Me.IsclmProductIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblOrderData.clmProductIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblOrderData.clmProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductDescription() As String
            Get
                If Me.IsclmProductDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblOrderData.clmProductDescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblOrderData.clmProductDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clmProductCost() As String
            Get
                If Me.IsclmProductCostNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblOrderData.clmProductCostColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblOrderData.clmProductCostColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class tblOrderDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductIDNull() As Boolean
            Return Me.IsNull(Me.tabletblOrderData.clmProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblOrderData.clmProductDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclmProductCostNull() As Boolean
            Return Me.IsNull(Me.tabletblOrderData.clmProductCostColumn)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblOrderNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOrderNotes As tblOrderNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOrderNotes = CType(Me.Table,tblOrderNotesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblOrderTotalRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOrderTotal As tblOrderTotalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOrderTotal = CType(Me.Table,tblOrderTotalDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPrintQueRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPrintQue As tblPrintQueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPrintQue = CType(Me.Table,tblPrintQueDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblEarningsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEarnings As tblEarningsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEarnings = CType(Me.Table,tblEarningsDataTable)
        End Sub
    End Class
    
    Partial Public Class tblOrderNotesRowChangeEvent
        
        Private eventRow As tblOrderNotesRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblOrderNotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblOrderNotesRow
            Get
                Return Me.eventRow
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCustomerInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCustomerInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCustomerInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCustomerInfoRow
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
    Public Class tblProductsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblProductsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblProductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblProductsRow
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
    Public Class tblOrdersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblOrdersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblOrdersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblOrdersRow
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
    Public Class tblOrderDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblOrderDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblOrderDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblOrderDataRow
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
