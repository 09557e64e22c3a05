Imports System.Data.SqlServerCe

Namespace datafileDataSetTableAdapters

    ''' <summary>
    ''' What the table adapters below share: one connection on the datafileCS setting, Fill that
    ''' empties the table first while ClearBeforeFill is True, and commands whose parameters are
    ''' named after the columns they carry.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private _connection As SqlCeConnection
        Protected ReadOnly Adapter As New SqlCeDataAdapter

        Public Property ClearBeforeFill() As Boolean = True

        Friend ReadOnly Property Connection() As SqlCeConnection
            Get
                If Me._connection Is Nothing Then Me._connection = New SqlCeConnection(My.Settings.datafileCS)
                Return Me._connection
            End Get
        End Property

        ''' <summary>
        ''' Each column gives a parameter @column that Update fills from that column of a row;
        ''' Original_column takes the value the row held when it was read.
        ''' </summary>
        Protected Function NewCommand(ByVal sql As String, ByVal ParamArray columns() As String) As SqlCeCommand
            Dim command As New SqlCeCommand(sql, Me.Connection)
            For Each column As String In columns
                Dim parameter As New SqlCeParameter With {.ParameterName = "@" & column, .SourceColumn = column.Replace("Original_", "")}
                If column.StartsWith("Original_") Then parameter.SourceVersion = DataRowVersion.Original
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        Private Sub SetValues(ByVal command As SqlCeCommand, ByVal values() As Object)
            For i As Integer = 0 To values.Length - 1
                command.Parameters(i).Value = values(i)
            Next
        End Sub

        Protected Function FillTable(ByVal dataTable As DataTable, ByVal command As SqlCeCommand, ByVal ParamArray values() As Object) As Integer
            SetValues(command, values)
            Me.Adapter.SelectCommand = command
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Protected Function Execute(ByVal command As SqlCeCommand, ByVal ParamArray values() As Object) As Integer
            SetValues(command, values)
            Dim previousState As ConnectionState = command.Connection.State
            If previousState <> ConnectionState.Open Then command.Connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                If previousState = ConnectionState.Closed Then command.Connection.Close()
            End Try
        End Function

        ''' <summary>Writes the table's added, changed and deleted rows with the commands set in New.</summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Public Class tblCustomerInfoTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblCustomerInfo ORDER BY clmCustomerName")
        Private ReadOnly fillActiveCommand As SqlCeCommand = NewCommand("SELECT * FROM tblCustomerInfo WHERE clmCustomerActive = @clmCustomerActive ORDER BY clmCustomerName", "clmCustomerActive")

        Public Sub New()
            Adapter.InsertCommand = NewCommand("INSERT INTO tblCustomerInfo (clmGUID, clmCustomerName, clmCustomerLocaion, clmCustomerStreet, clmCustomerCity, clmCustomerState, clmCustomerZip, clmCustomerPhone1, clmCustomerPhone2, clmCustomerNotes, clmCustomerActive, clmCustomerEmail) VALUES (@clmGUID, @clmCustomerName, @clmCustomerLocaion, @clmCustomerStreet, @clmCustomerCity, @clmCustomerState, @clmCustomerZip, @clmCustomerPhone1, @clmCustomerPhone2, @clmCustomerNotes, @clmCustomerActive, @clmCustomerEmail)", _
                "clmGUID", "clmCustomerName", "clmCustomerLocaion", "clmCustomerStreet", "clmCustomerCity", "clmCustomerState", "clmCustomerZip", "clmCustomerPhone1", "clmCustomerPhone2", "clmCustomerNotes", "clmCustomerActive", "clmCustomerEmail")
            Adapter.UpdateCommand = NewCommand("UPDATE tblCustomerInfo SET clmCustomerName = @clmCustomerName, clmCustomerLocaion = @clmCustomerLocaion, clmCustomerStreet = @clmCustomerStreet, clmCustomerCity = @clmCustomerCity, clmCustomerState = @clmCustomerState, clmCustomerZip = @clmCustomerZip, clmCustomerPhone1 = @clmCustomerPhone1, clmCustomerPhone2 = @clmCustomerPhone2, clmCustomerNotes = @clmCustomerNotes, clmCustomerActive = @clmCustomerActive, clmCustomerEmail = @clmCustomerEmail WHERE clmGUID = @Original_clmGUID", _
                "clmCustomerName", "clmCustomerLocaion", "clmCustomerStreet", "clmCustomerCity", "clmCustomerState", "clmCustomerZip", "clmCustomerPhone1", "clmCustomerPhone2", "clmCustomerNotes", "clmCustomerActive", "clmCustomerEmail", "Original_clmGUID")
        End Sub

        Public Function Fill(ByVal dataTable As datafileDataSet.tblCustomerInfoDataTable) As Integer
            Return FillTable(dataTable, fillCommand)
        End Function

        Public Function FillActiveCustomers(ByVal dataTable As datafileDataSet.tblCustomerInfoDataTable, ByVal clmCustomerActive As Boolean) As Integer
            Return FillTable(dataTable, fillActiveCommand, clmCustomerActive)
        End Function
    End Class

    Public Class tblOrdersTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblOrders WHERE clmOwnerPK = @clmOwnerPK AND clmYear = @clmYear ORDER BY clmCreated", "clmOwnerPK", "clmYear")
        Private ReadOnly insertCommand As SqlCeCommand = NewCommand("INSERT INTO tblOrders (clmGUID, clmOwnerPK, clmCampaign, clmYear, clmCreated) VALUES (@clmGUID, @clmOwnerPK, @clmCampaign, @clmYear, @clmCreated)", "clmGUID", "clmOwnerPK", "clmCampaign", "clmYear", "clmCreated")
        Private ReadOnly deleteCommand As SqlCeCommand = NewCommand("DELETE FROM tblOrders WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")

        Public Function Fill(ByVal dataTable As datafileDataSet.tblOrdersDataTable, ByVal clmOwnerPK As Guid, ByVal clmYear As String) As Integer
            Return FillTable(dataTable, fillCommand, clmOwnerPK, clmYear)
        End Function

        Public Function Insert(ByVal clmGUID As Guid, ByVal clmOwnerPK As Guid, ByVal clmCampaign As String, ByVal clmYear As String, ByVal clmCreated As Date) As Integer
            Return Execute(insertCommand, clmGUID, clmOwnerPK, clmCampaign, clmYear, clmCreated)
        End Function

        Public Function Delete(ByVal Original_clmGUID As Guid) As Integer
            Return Execute(deleteCommand, Original_clmGUID)
        End Function
    End Class

    Public Class tblOrderDataTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblOrderData WHERE clmOrderIDGPK = @clmOrderIDGPK", "clmOrderIDGPK")
        Private ReadOnly insertCommand As SqlCeCommand = NewCommand("INSERT INTO tblOrderData (clmGUID, clmOrderIDGPK, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable, clmQuantity, clmTotal) VALUES (@clmGUID, @clmOrderIDGPK, @clmProductID, @clmProductDescription, @clmProductCost, @clmProductPage, @clmTaxable, @clmQuantity, @clmTotal)", _
            "clmGUID", "clmOrderIDGPK", "clmProductID", "clmProductDescription", "clmProductCost", "clmProductPage", "clmTaxable", "clmQuantity", "clmTotal")

        Public Sub New()
            Adapter.DeleteCommand = NewCommand("DELETE FROM tblOrderData WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")
        End Sub

        Public Function Fill(ByVal dataTable As datafileDataSet.tblOrderDataDataTable, ByVal clmOrderIDGPK As Guid) As Integer
            Return FillTable(dataTable, fillCommand, clmOrderIDGPK)
        End Function

        Public Function Insert(ByVal clmGUID As Guid, ByVal clmOrderIDGPK As Guid, ByVal clmProductID As String, ByVal clmProductDescription As String, ByVal clmProductCost As String, ByVal clmProductPage As String, ByVal clmTaxable As Boolean, ByVal clmQuantity As String, ByVal clmTotal As String) As Integer
            Return Execute(insertCommand, clmGUID, clmOrderIDGPK, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable, clmQuantity, clmTotal)
        End Function
    End Class

    Public Class tblOrderNotesTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblOrderNotes WHERE clmOrderPK = @clmOrderPK", "clmOrderPK")

        Public Sub New()
            Adapter.InsertCommand = NewCommand("INSERT INTO tblOrderNotes (clmGUID, clmOrderPK, clmNote) VALUES (@clmGUID, @clmOrderPK, @clmNote)", "clmGUID", "clmOrderPK", "clmNote")
            Adapter.UpdateCommand = NewCommand("UPDATE tblOrderNotes SET clmOrderPK = @clmOrderPK, clmNote = @clmNote WHERE clmGUID = @Original_clmGUID", "clmOrderPK", "clmNote", "Original_clmGUID")
            Adapter.DeleteCommand = NewCommand("DELETE FROM tblOrderNotes WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")
        End Sub

        Public Function Fill(ByVal dataTable As datafileDataSet.tblOrderNotesDataTable, ByVal clmOrderPK As Guid) As Integer
            Return FillTable(dataTable, fillCommand, clmOrderPK)
        End Function
    End Class

    Public Class tblOrderTotalTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblOrderTotal WHERE clmOrderPK = @clmOrderPK", "clmOrderPK")
        Private ReadOnly insertCommand As SqlCeCommand = NewCommand("INSERT INTO tblOrderTotal (clmGUID, clmOrderPK, clmSubTotal, clmTax, clmOrderProcessingFee, clmTotal) VALUES (@clmGUID, @clmOrderPK, @clmSubTotal, @clmTax, @clmOrderProcessingFee, @clmTotal)", _
            "clmGUID", "clmOrderPK", "clmSubTotal", "clmTax", "clmOrderProcessingFee", "clmTotal")

        Public Sub New()
            Adapter.DeleteCommand = NewCommand("DELETE FROM tblOrderTotal WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")
        End Sub

        Public Function Fill(ByVal dataTable As datafileDataSet.tblOrderTotalDataTable, ByVal clmOrderPK As Guid) As Integer
            Return FillTable(dataTable, fillCommand, clmOrderPK)
        End Function

        Public Function Insert(ByVal clmGUID As Guid, ByVal clmOrderPK As Guid, ByVal clmSubTotal As String, ByVal clmTax As String, ByVal clmOrderProcessingFee As String, ByVal clmTotal As String) As Integer
            Return Execute(insertCommand, clmGUID, clmOrderPK, clmSubTotal, clmTax, clmOrderProcessingFee, clmTotal)
        End Function
    End Class

    Public Class tblPrintQueTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT * FROM tblPrintQue ORDER BY clmDateAndTime")
        Private ReadOnly fillByCommand As SqlCeCommand = NewCommand("SELECT * FROM tblPrintQue WHERE clmOrderPK = @clmOrderPK ORDER BY clmDateAndTime", "clmOrderPK")
        Private ReadOnly insertCommand As SqlCeCommand = NewCommand("INSERT INTO tblPrintQue (clmGUID, clmOrderPK, clmDescription, clmDateAndTime, clmName, clmLocation, clmCampaign) VALUES (@clmGUID, @clmOrderPK, @clmDescription, @clmDateAndTime, @clmName, @clmLocation, @clmCampaign)", _
            "clmGUID", "clmOrderPK", "clmDescription", "clmDateAndTime", "clmName", "clmLocation", "clmCampaign")

        Public Sub New()
            Adapter.DeleteCommand = NewCommand("DELETE FROM tblPrintQue WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")
        End Sub

        Public Function Fill(ByVal dataTable As datafileDataSet.tblPrintQueDataTable) As Integer
            Return FillTable(dataTable, fillCommand)
        End Function

        Public Function FillBy(ByVal dataTable As datafileDataSet.tblPrintQueDataTable, ByVal clmOrderPK As Guid) As Integer
            Return FillTable(dataTable, fillByCommand, clmOrderPK)
        End Function

        Public Function Insert(ByVal clmGUID As Guid, ByVal clmOrderPK As Guid, ByVal clmDescription As String, ByVal clmDateAndTime As Date, ByVal clmName As String, ByVal clmLocation As String, ByVal clmCampaign As String) As Integer
            Return Execute(insertCommand, clmGUID, clmOrderPK, clmDescription, clmDateAndTime, clmName, clmLocation, clmCampaign)
        End Function
    End Class

    ''' <summary>
    ''' One row for each order of the year that has a saved total: the order's campaign and year
    ''' with that total's amounts.
    ''' </summary>
    Public Class tblEarningsTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillCommand As SqlCeCommand = NewCommand("SELECT tblOrders.clmCampaign, tblOrders.clmYear, tblOrderTotal.clmSubTotal, tblOrderTotal.clmTax, tblOrderTotal.clmTotal, tblOrderTotal.clmOrderProcessingFee FROM tblOrders INNER JOIN tblOrderTotal ON tblOrderTotal.clmOrderPK = tblOrders.clmGUID WHERE tblOrders.clmYear = @clmYear ORDER BY tblOrders.clmCreated", "clmYear")

        Public Function Fill(ByVal dataTable As datafileDataSet.tblEarningsDataTable, ByVal clmYear As String) As Integer
            Return FillTable(dataTable, fillCommand, clmYear)
        End Function
    End Class

    Public Class tblProductsTableAdapter
        Inherits TableAdapterBase

        Private ReadOnly fillByCommand As SqlCeCommand = NewCommand("SELECT * FROM tblProducts WHERE clmProductID = @clmProductID", "clmProductID")
        Private ReadOnly insertCommand As SqlCeCommand = NewCommand("INSERT INTO tblProducts (clmGUID, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable) VALUES (@clmGUID, @clmProductID, @clmProductDescription, @clmProductCost, @clmProductPage, @clmTaxable)", _
            "clmGUID", "clmProductID", "clmProductDescription", "clmProductCost", "clmProductPage", "clmTaxable")
        Private ReadOnly updateCommand As SqlCeCommand = NewCommand("UPDATE tblProducts SET clmProductID = @clmProductID, clmProductDescription = @clmProductDescription, clmProductCost = @clmProductCost, clmProductPage = @clmProductPage, clmTaxable = @clmTaxable WHERE clmGUID = @Original_clmGUID", _
            "clmProductID", "clmProductDescription", "clmProductCost", "clmProductPage", "clmTaxable", "Original_clmGUID")

        Public Sub New()
            Adapter.DeleteCommand = NewCommand("DELETE FROM tblProducts WHERE clmGUID = @Original_clmGUID", "Original_clmGUID")
        End Sub

        Public Function FillBy(ByVal dataTable As datafileDataSet.tblProductsDataTable, ByVal clmProductID As String) As Integer
            Return FillTable(dataTable, fillByCommand, clmProductID)
        End Function

        Public Function Insert(ByVal clmGUID As Guid, ByVal clmProductID As String, ByVal clmProductDescription As String, ByVal clmProductCost As String, ByVal clmProductPage As String, ByVal clmTaxable As Boolean) As Integer
            Return Execute(insertCommand, clmGUID, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable)
        End Function

        Public Overloads Function Update(ByVal clmProductID As String, ByVal clmProductDescription As String, ByVal clmProductCost As String, ByVal clmProductPage As String, ByVal clmTaxable As Boolean, ByVal Original_clmGUID As Guid) As Integer
            Return Execute(updateCommand, clmProductID, clmProductDescription, clmProductCost, clmProductPage, clmTaxable, Original_clmGUID)
        End Function
    End Class

End Namespace
