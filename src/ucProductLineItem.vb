' A WinForms user control for one order line. When the user leaves a changed product box holding
' six characters, it fills description, price, page and tax flag from the local tblProducts table.
' When no row is found and the auto-lookup setting is on, it starts a timer that loads a product
' search page in a WebBrowser created in code and scrapes description and price from its HTML.
' Edits to price or quantity recompute the line total, and changes to the total or the tax box
' raise GrandTotalChanged. When the control is left or loses focus, its fields are written back to
' tblProducts.
Option Explicit On
Option Strict On

Imports System.Windows.Forms
Imports System.Data.SqlServerCe

Public Class ucProductLineItem

    ''' <summary>
    ''' Set by every text change in the product box and cleared at the end of txtProdID_Leave, so
    ''' leaving the box without editing it skips the lookup.
    ''' </summary>
    Private bTextChanged As Boolean = False

    ''' <summary>
    ''' Exists only while a web lookup runs: it is created on the first timer tick, then disposed
    ''' and set to Nothing once the page finishes loading.
    ''' </summary>
    Private wbrowser As WebBrowser

#Region "Custom Events"
    ''' <summary>
    ''' The control also handles RemoveMe, UserLeftControl and GrandTotalChanged itself, through the
    ''' empty overridable subs below.
    ''' </summary>
    Public Event UserLeftControl(ByRef ctrl As ucProductLineItem)
    Public Event NeedNewControl()
    Public Event GrandTotalChanged()
    Public Event RemoveMe(ByRef ctrl As ucProductLineItem)
#End Region

#Region "Properties"
    Private MyIndexValue As Integer
    Public Property MyIndex() As Integer
        Get
            Return MyIndexValue
        End Get
        Set(ByVal Value As Integer)
            MyIndexValue = Value
        End Set
    End Property

    Private MyInUseValue As Boolean
    Public Property InUse() As Boolean
        Get
            Return MyInUseValue
        End Get
        Set(ByVal Value As Boolean)
            MyInUseValue = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Returns the "{none}" sentinel for either no-match message, and the tick handler checks for
    ''' it to zero the price.
    ''' </summary>
    Public Function GetProdDesc(ByRef sText As String) As String
        Dim sTmp As String = ""
        Dim Index As Integer = 0
        Dim IndexReverse As Integer = 0

        If sText.Contains("did not match any of the products") = True Then
            Return "{none}"
        End If

        If sText.Contains("A partial match was found") = True Then
            Return "{none}"
        End If

        ' Adding 23, the marker's length, puts Index on the first character after it. A missing
        ' marker gives -1 + 23 = 22, which is not above 25, so "{none}" is returned.
        Index = sText.IndexOf("style=""color:#666666;"">") + 23

        If Index <= 25 Then Return "{none}"
        sTmp = sText.Remove(0, Index)
        IndexReverse = sTmp.IndexOf("</a>")

        If IndexReverse <= 0 Then Return "{none}"
        sTmp = sTmp.Remove(IndexReverse, sTmp.Length - IndexReverse)

        ' Leading whitespace of any kind is trimmed but only trailing spaces, and a one-character
        ' result is returned untouched.
        If sTmp.Length > 1 Then
            While sTmp.Length > 0 AndAlso Char.IsWhiteSpace(sTmp.Chars(0)) = True
                sTmp = sTmp.Remove(0, 1)
            End While
            While sTmp.EndsWith(" ") = True And sTmp.Length > 0
                sTmp = sTmp.Remove(sTmp.Length - 1, 1)
            End While
        End If

        Return sTmp
    End Function


    ''' <summary>
    ''' Works like GetProdDesc but returns an empty string on failure. It first takes the text
    ''' inside the red sale-price span, up to its closing tag.
    ''' </summary>
    Public Function GetProdPrice(ByRef sText As String) As String
        Dim sTmp As String = ""
        Dim Index As Integer = 0
        Dim IndexReverse As Integer = 0

        If sText.Contains("did not match any of the products") = True Then
            Return ""
        End If

        If sText.Contains("A partial match was found") = True Then
            Return ""
        End If

        ' When the marker is missing, -1 + 27 gives 26, which is not above 28, and sTmp stays empty.
        Index = sText.IndexOf("<span class=""itm_desc_red"">") + 27

        If Index > 28 Then sTmp = sText.Remove(0, Index)
        IndexReverse = sTmp.IndexOf("</span>")

        ' No red price span, or an empty one, was found, so fall back to the plain item span and
        ' cut at the struck-through old price.
        If IndexReverse <= 0 Then
            Index = sText.IndexOf("<span class=""itm_desc"">") + 24
            If Index <= 24 Then Return ""
            sTmp = sText.Remove(0, Index)
            IndexReverse = sTmp.IndexOf("<strike>")
        End If

        If IndexReverse <= 0 Then Return ""
        sTmp = sTmp.Remove(IndexReverse, sTmp.Length - IndexReverse)

        If sTmp.Length > 1 Then
            While sTmp.Length > 0 AndAlso Char.IsWhiteSpace(sTmp.Chars(0)) = True
                sTmp = sTmp.Remove(0, 1)
            End While
            While sTmp.EndsWith(" ") = True And sTmp.Length > 0
                sTmp = sTmp.Remove(sTmp.Length - 1, 1)
            End While
        End If

        Return sTmp
    End Function

    ''' <summary>
    ''' Zero means the next timer tick must create the browser and navigate. It is reset here and in
    ''' StopProductLookup.
    ''' </summary>
    Dim iCounter As Integer = 0
    ''' <summary>
    ''' Does no lookup itself: it only resets iCounter so the next tick starts a fresh navigation,
    ''' and it always returns True.
    ''' </summary>
    Public Function GetProdDescV2(ByVal sProdID As String) As Boolean
        iCounter = 0
        Return True
    End Function

    Public Sub ResetEverything()
        txtDescription.Text = ""
        txtPrice.Text = "0.00"
        txtQuantity.Text = "1"
        txtTotal.Text = "0.00"
        txtPage.Text = ""
        chkTax.Checked = True
    End Sub

    ''' <summary>
    ''' Polls the browser on each tick until its page is complete. The progress bar advances 20 per
    ''' tick and wraps, for example 80, 100, then 0 + 20 = 20.
    ''' </summary>
    Private Sub tmrCheckBrowserComplete_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckBrowserComplete.Tick
        'Create web browser and link to website once
        If iCounter = 0 Then
            wbrowser = New WebBrowser
            wbrowser.Navigate("http://search.avon.com/search.aspx?find_spec=" & txtProdID.Text)
        End If

        iCounter += 1

        'Very simple progress bar that just loops along every timer call
        If pbProgress.Value >= 100 Then pbProgress.Value = 0
        pbProgress.Value += 20
        If pbProgress.Visible = False Then pbProgress.Visible = True

        If wbrowser.ReadyState = WebBrowserReadyState.Complete Then
            ' Disabled first so a later tick cannot parse the same page again while the fields are
            ' being filled.
            tmrCheckBrowserComplete.Enabled = False

            txtDescription.Text = "Getting Description..."
            ' Setting the description fires txtDescription_TextChanged, which runs
            ' StopProductLookup and resets iCounter to 0, so the next lookup builds a new browser.
            txtDescription.Text = GetProdDesc(wbrowser.DocumentText)

            If txtDescription.Text = "{none}" Then
                txtPrice.Text = "0.00"
            Else
                txtPrice.Text = GetProdPrice(wbrowser.DocumentText)
            End If

            txtPage.Text = ""
            txtQuantity.Text = "1"

            UpdateLineTotal()

            'Add to DB if its not already there
            UpdateLineItemInDB()

            'Navigate to blank page to free up any screen busy messages and what not
            wbrowser.Navigate("about:blank")
            wbrowser.Dispose()
            wbrowser = Nothing

            pbProgress.Visible = False
        End If
    End Sub

    Private Sub ucProductLineItem_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        UpdateLineItemInDB()
    End Sub

    ''' <summary>
    ''' Empty overridable handlers for the control's own events, which a derived class can override.
    ''' NeedNewCtrl has no Handles clause.
    ''' </summary>
    Public Overridable Sub DeleteMe() Handles Me.RemoveMe

    End Sub

    Public Overridable Sub UserLeftCtrl() Handles Me.UserLeftControl

    End Sub

    Public Overridable Sub GrandTotalChange() Handles Me.GrandTotalChanged

    End Sub

    Public Overridable Sub NeedNewCtrl()

    End Sub

    ''' <summary>
    ''' An empty box raises RemoveMe. Any text whose length after removing dashes is not 6 stops
    ''' here; for example, "123-45" leaves "12345", which has 5 characters.
    ''' </summary>
    Private Sub txtProdID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProdID.Leave
        If bTextChanged = False Then Exit Sub

        If txtProdID.Text = "" Then
            RaiseEvent RemoveMe(Me)
        End If

        'Check for proper formated item # here
        'We need 6 numbers
        'Stops the lookups each time users stops MSNing
        If txtProdID.Text.Replace("-", "").Length <> 6 Then
            Exit Sub
        End If

        RaiseEvent UserLeftControl(Me)

        'Re-insert the dash if it's not there (leading digit is removed for fast entry mode)
        If Not (txtProdID.Text.Contains("-")) Then
            ' "123456" becomes "123-456". This edit raises TextChanged and sets bTextChanged
            ' again, which is why the flag is cleared at the end of this sub.
            txtProdID.Text = txtProdID.Text.Insert(3, "-")
        End If

        'This blanking here seems to have no effect on the GUI whatsoever
        txtTotal.Text = ""

        'Grab item data
        Me.TblProductsTableAdapter.FillBy(Me.DatafileDataSet1.tblProducts, txtProdID.Text)

        If bsProducts.Count >= 1 Then
            Try
                ' Row columns are read by position: 2 description, 3 price, 4 page and 5 tax flag,
                ' matching the argument order Insert uses in UpdateLineItemInDB.
                Dim oRowView As DataRowView = DirectCast(bsProducts.Item(0), DataRowView)
                txtDescription.Text = oRowView.Row.Item(2).ToString
                txtPrice.Text = oRowView.Row.Item(3).ToString
                txtPage.Text = oRowView.Row.Item(4).ToString
                chkTax.Checked = CBool(oRowView.Row.Item(5))
                txtQuantity.Text = "1"
                UpdateLineTotal()
            Catch ex As Exception

            End Try
        Else
            'Look the product up on the net automatically
            If My.Settings.bAutoLookupDescriptions = True Then
                If GetProdDescV2(txtProdID.Text) = True Then
                    ' Clearing the description runs StopProductLookup, which disables the timer
                    ' and zeroes iCounter, so the timer has to be enabled after these assignments.
                    txtDescription.Text = ""
                    txtPrice.Text = ""
                    txtQuantity.Text = "1"
                    tmrCheckBrowserComplete.Enabled = True
                End If
            End If
        End If

        bTextChanged = False
    End Sub

    ''' <summary>
    ''' Writes the current fields to tblProducts for this product number. Exactly one matching row
    ''' is updated by the Guid in its column 0, several are deleted and saved, and when none remain
    ''' a row with a fresh Guid is inserted. It runs on both Leave and LostFocus and after a web
    ''' lookup, so one edit can trigger several writes.
    ''' </summary>
    Private Sub UpdateLineItemInDB()
        If txtProdID.Text.Replace("-", "").Length <> 6 Then Exit Sub

        'Update our record
        Me.TblProductsTableAdapter.FillBy(Me.DatafileDataSet1.tblProducts, txtProdID.Text)

        If bsProducts.Count = 1 Then
            Try
                Dim oRowView As DataRowView = DirectCast(bsProducts.Item(0), DataRowView)
                TblProductsTableAdapter.Update(txtProdID.Text, txtDescription.Text, txtPrice.Text, txtPage.Text, chkTax.Checked, CType(oRowView.Row.Item(0), Guid))
            Catch ex As Exception

            End Try
        ElseIf bsProducts.Count > 1 Then
            'Something is wrong here, delete both records (user will have to re-enter data again)
            Do Until bsProducts.Count = 0
                ' RemoveCurrent removes the row at the binding source's current position, and each
                ' removal is saved before the count is checked again.
                bsProducts.RemoveCurrent()
                TblProductsTableAdapter.Update(DatafileDataSet1.tblProducts)
            Loop
        End If

        'If no such record exists, insert it 
        If bsProducts.Count = 0 Then
            ' Also reached after the duplicate cleanup above, so duplicates end up as a single new
            ' row.
            TblProductsTableAdapter.Insert(Guid.NewGuid, txtProdID.Text, txtDescription.Text, txtPrice.Text, txtPage.Text, chkTax.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Formats the price as currency, parses the quantity and multiplies them. For example, price
    ''' "2.5" and quantity "3" give a total of 7.5, formatted as currency. A price in parentheses,
    ''' the form the current culture may use for negatives, flips the quantity's sign so the total
    ''' comes out negative. Any parse failure sets the total to "0.00" and shows the error.
    ''' </summary>
    Public Sub UpdateLineTotal()
        Dim dPrice As Double = 0
        Dim dQty As Double = 0

        Try
            txtPrice.Text = FormatCurrency(txtPrice.Text)
            dQty = Double.Parse(txtQuantity.Text)

            'Check for parenthesis and make negative if present
            If txtPrice.Text.StartsWith("(") = True And txtPrice.Text.EndsWith(")") = True Then
                dQty *= -1
            End If

            'Strip out any symbols
            Dim sPrice As String = txtPrice.Text.Replace("$", "")
            sPrice = sPrice.Replace("(", "")
            sPrice = sPrice.Replace(")", "")
            dPrice = Double.Parse(sPrice)

            txtTotal.Text = FormatCurrency(dPrice * dQty)
        Catch ex As Exception
            txtTotal.Text = "0.00"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error!")
        End Try
    End Sub

    Private Sub txtProdID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProdID.TextChanged
        bTextChanged = True
    End Sub

    Private Sub txtPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.Leave
        ' Both boxes must be non-empty, otherwise the total keeps its last value.
        If txtPrice.Text <> "" And txtQuantity.Text <> "" Then
            UpdateLineTotal()
        End If
    End Sub

    Private Sub txtQuantity_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.Leave
        If txtPrice.Text <> "" And txtQuantity.Text <> "" Then
            UpdateLineTotal()
        End If
    End Sub

    Private Sub ucProductLineItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        UpdateLineItemInDB()
    End Sub

    ''' <summary>
    ''' Every change to the total raises GrandTotalChanged, including the blanking in
    ''' txtProdID_Leave and the reset in ResetEverything.
    ''' </summary>
    Private Sub txtTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotal.TextChanged
        RaiseEvent GrandTotalChanged()
    End Sub

    Private Sub chkTax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTax.CheckedChanged
        RaiseEvent GrandTotalChanged()
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        StopProductLookup()
    End Sub

    ''' <summary>
    ''' Runs on every description change, so both typing by the user and the control's own
    ''' assignments cancel a pending lookup.
    ''' </summary>
    Private Sub StopProductLookup()
        'Manual override to stop product lookup
        tmrCheckBrowserComplete.Enabled = False
        pbProgress.Value = 0
        pbProgress.Visible = False
        iCounter = 0
    End Sub

End Class
