' Saves customer and order data held by the main screen's gui object and moves to a customer's
' orders, returning status text or a Boolean. SaveCustomer and SaveOrder make the same three-way
' choice for the order save. An order with CustID 0 takes the customer's CustID and is saved by
' ID. Otherwise the newCust flag chooses between SaveOrdersCustSame and SaveOrdersCustNew. Each
' non-empty status from a save step is appended with a CRLF, so the caller gets one line per
' message, or an empty string when no step returned text.
Imports System.Xml.Serialization
Partial Public Class clsPaymentProcessing
#Region "Friend Functions"
    ''' <summary>
    ''' Returns the collected status lines, or a single error string when data is missing; the
    ''' customer is saved before any order save, and the order branching then mirrors SaveOrder.
    ''' </summary>
    Friend Function SaveCustomer(ByVal controls As gui) As String
        '#########################################################################################
        '#####    This function is called when the save customer menu item is clicked         #####
        '#####    on the main screen.                                                         #####
        '#####                                                                                #####
        '#####    ByVal controls As gui                                                       #####
        '#########################################################################################
        Dim value As String = ""
        Dim nxtValue As String = ""

        ' Order items are checked first, so with neither order items nor customer data the result
        ' is the no-order error, not the no-customer one.
        If controls.clsOrderClassItems.Data.Items.Count > 0 Then

            ' Without customer data there is no customer to save, so the caller gets an error
            ' string and the order is not saved either.
            If controls.clsCustClassItems.Data.Items.Count <= 0 Then Return "<Error:  No Customer Data>"

            ' The customer save receives the order's current CustID and the order data alongside
            ' the customer data.
            nxtValue = controls.clsCustClassItems.Data.savegCustDB(controls.clsCustClassItems.Data, controls.clsOrderClassItems.Data.CustID, controls.clsOrderClassItems.Data)

            ' Comparing with vbNullString treats Nothing and an empty string alike, so either adds
            ' no line.
            If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            If controls.clsOrderClassItems.Data.CustID = 0 Then
                ' Copying CustID only after the customer save gives the order whatever CustID the
                ' customer data holds at that point, which links an order with no CustID to this
                ' customer.
                controls.clsOrderClassItems.Data.CustID = controls.clsCustClassItems.Data.CustID

                nxtValue = controls.clsOrderClassItems.Data.saveOrderByID(controls.clsOrderClassItems.Data)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            ElseIf controls.clsCustClassItems.newCust = False Then
                ' An order that already has a CustID goes to SaveOrdersCustSame while the customer
                ' is not flagged as new.
                nxtValue = SaveOrdersCustSame(controls.clsOrderClassItems.Data, controls.clsCustClassItems)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            Else
                nxtValue = SaveOrdersCustNew(controls.clsOrderClassItems.Data, controls.clsCustClassItems)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            End If

            ' Clearing the flag after the save means a later save of an order with a non-zero
            ' CustID takes the SaveOrdersCustSame branch.
            controls.clsCustClassItems.newCust = False
        Else
            value = "<Error:  No Order Data>"
        End If

        Return value
    End Function
    ''' <summary>
    ''' Uses the same order branching as SaveCustomer, but it does not save the customer, check for
    ''' customer data or clear newCust, so a zero CustID is filled from whatever the customer data
    ''' holds.
    ''' </summary>
    Friend Function SaveOrder(ByVal controls As gui) As String
        '#########################################################################################
        Dim value As String = ""
        Dim nxtValue As String = ""
        '#####    This function is called when the save order menu item is clicked           #####
        '#####    on the main screen.                                                         #####
        '#####                                                                                #####
        '#####    ByVal controls As gui                                                       #####
        '#########################################################################################

        If controls.clsOrderClassItems.Data.Items.Count > 0 Then
            If controls.clsOrderClassItems.Data.CustID = 0 Then
                controls.clsOrderClassItems.Data.CustID = controls.clsCustClassItems.Data.CustID

                nxtValue = controls.clsOrderClassItems.Data.saveOrderByID(controls.clsOrderClassItems.Data)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            ElseIf controls.clsCustClassItems.newCust = False Then
                nxtValue = SaveOrdersCustSame(controls.clsOrderClassItems.Data, controls.clsCustClassItems)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            Else
                nxtValue = SaveOrdersCustNew(controls.clsOrderClassItems.Data, controls.clsCustClassItems)

                If nxtValue <> vbNullString Then value &= nxtValue & vbCrLf

            End If
        Else
            value = "<Error:  No Order Data>"
        End If

        Return value
    End Function

#End Region

#Region "GetData"
    ''' <summary>
    ''' Has no As clause, so it returns Object, and it returns Nothing whatever the arguments; the
    ''' Obsolete attribute warns callers at build time.
    ''' </summary>
    <Obsolete("GotoSelectedCustomer is no longer supported.  It has been replaced by GoToSelectedOrder")> _
    Friend Function GotoSelectedCustomer(ByVal controls As gui, ByVal custId As Integer)
        '################################################################################################################################################
        '#####    This function is called when the Go To Order/Of Selected Customer context menu selection is clicked   ############################
        '#################################################################################################################################################
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns True only when GoToSelectedOrderIDCleanup reports RESULTS_SUCCESS; every other
    ''' result returns False, with a message box for the empty and error cases.
    ''' </summary>
    Friend Function GotoSelectedCustomer_Old(ByVal controls As gui) As Boolean
        '################################################################################################################################################
        '#####    This function is called when the Go To Order/Of Selected Customer context menu selection is clicked   ############################
        '#####                                                                                                                                    ######
        '#####    ByVal controls As gui                                                                                                           ######
        '#####                                                                                                                                    ######
        '#####    Goes to the next order, if there are not any multiple orders the user will be told                                             ######
        '#####    that the customer has no more orders.                                                                                          ######
        '#################################################################################################################################################

        Dim bIsReturn As Boolean
        Dim results As String
        Dim custID As Integer


        ' Both lookups use the same getter, this one with the order's CustID and the next with the
        ' customer data's CustID; this result becomes the cleanup call's third argument.
        custID = controls.clsOrderClassItems.Data.getOrderIDOfCustIDOldToNew(controls.clsOrderClassItems.Data.CustID)

        Dim ID As Integer = controls.clsOrderClassItems.Data.getOrderIDOfCustIDOldToNew(controls.clsCustClassItems.Data.CustID)

        results = GoToSelectedOrderIDCleanup(controls, ID, custID)

        If results = clsIO.RESULTS_SUCCESS Then
            bIsReturn = True

        Else
            ' This check also keeps StartsWith from running when results is Nothing, because
            ' Nothing compares equal to vbNullString.
            If results <> vbNullString Then



                If results = clsIO.RESULTS_SUCESS_BUT_EMPTY Or results.StartsWith("<Error") Then
                    ' The message puts the result text on its own line, followed by the
                    ' no-more-orders wording built from clsSalesCalcTool constants; any other
                    ' non-success text is not shown.
                    results = controls.clsGeneralFunctions.addCRLF(results)

                    results &= clsSalesCalcTool.CONVERSION_OF & clsSalesCalcTool.CONVERSION_CUSTOMER & " " & clsSalesCalcTool.CONVERSION_HAS_NO & clsSalesCalcTool.CONVERSION_MORE_ORDERS
                    MsgBox(results)
                End If
            End If
        End If
        ' bIsReturn starts as False, so every path except success returns False through this
        ' assignment to the function name.
        GotoSelectedCustomer_Old = bIsReturn

    End Function

#End Region

End Class
