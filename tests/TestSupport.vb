Imports System.Data.SqlServerCe

<Assembly: Apartment(System.Threading.ApartmentState.STA)>

''' <summary>
''' Each test starts on a new, empty database made from datafile.sql, and closes the forms it opened.
''' </summary>
Public MustInherit Class ProgramTest

    <SetUp>
    Public Sub NewDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "jaldeno-test-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim connection As New SqlCeConnection(Settings.datafileCS)
        connection.Open()
        Call New SqlCeCommand(IO.File.ReadAllText(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "datafile.sql")), connection).ExecuteNonQuery()
        connection.Close()
        Settings.Reset()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Default instances made but never shown hold adapters on this test's database.
        For Each instance In GetType(JaldeNo.My.MyProject.MyForms).GetProperties()
            instance.SetValue(Forms, Nothing)
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Lets the forms handle their pending messages, timers and Shown events.</summary>
    Protected Shared Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Answers every message box that opens while action runs, and returns their texts.
    ''' </summary>
    Protected Shared Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType.Name = "MessageBoxForm" Then
                                           texts.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text).Concat({GetMessage(f)})))
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Pump()
        Finally
            timer.Stop()
        End Try
        Return texts
    End Function

    Private Shared Function GetMessage(ByVal box As Form) As String
        Dim field = box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(box)))
    End Function
End Class

''' <summary>The program's own settings and default form instances, as its code reaches them.</summary>
Friend Module Program
    Friend ReadOnly Property Settings As JaldeNo.My.MySettings
        Get
            Return JaldeNo.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As JaldeNo.My.MyProject.MyForms
        Get
            Return JaldeNo.My.MyProject.Forms
        End Get
    End Property
End Module

''' <summary>Rows put straight into the database, for tests of what the screens make of them.</summary>
Friend Module Data
    Friend Function AddCustomer(ByVal name As String, Optional ByVal active As Boolean = True) As Guid
        Dim table As New datafileDataSet.tblCustomerInfoDataTable
        Dim id As Guid = Guid.NewGuid
        table.AddtblCustomerInfoRow(id, name, name & "'s town", "1 Main St", "Springfield", "IL", "62701", "(555) 123-4567", "", "", active, "mail@example.com")
        Call New datafileDataSetTableAdapters.tblCustomerInfoTableAdapter().Update(table)
        Return id
    End Function

    ''' <summary>A saved order with its lines, note (unless told not) and total, put in the print queue.</summary>
    Friend Function QueueOrder(ByVal name As String, ByVal campaign As String, ByVal descriptions() As String, Optional ByVal total As String = "$10.00", Optional ByVal withNote As Boolean = True) As Guid
        Dim order As Guid = AddOrder(AddCustomer(name), campaign, "2026", total)
        For Each description As String In descriptions
            Call New datafileDataSetTableAdapters.tblOrderDataTableAdapter().Insert(Guid.NewGuid, order, "123-456", description, "$5.00", "12", True, "2", "$10.00")
        Next
        Dim notes As New datafileDataSet.tblOrderNotesDataTable
        If withNote Then notes.AddtblOrderNotesRow(Guid.NewGuid, order, "Note for " & name)
        Call New datafileDataSetTableAdapters.tblOrderNotesTableAdapter().Update(notes)
        Call New datafileDataSetTableAdapters.tblPrintQueTableAdapter().Insert(Guid.NewGuid, order, name & " - C" & campaign, Now, name, name & "'s town", "C" & campaign & ", 2026")
        Return order
    End Function

    Friend Function AddOrder(ByVal owner As Guid, ByVal campaign As String, ByVal year As String, Optional ByVal total As String = Nothing) As Guid
        Dim id As Guid = Guid.NewGuid
        Call New datafileDataSetTableAdapters.tblOrdersTableAdapter().Insert(id, owner, campaign, year, Date.Today)
        If total IsNot Nothing Then Call New datafileDataSetTableAdapters.tblOrderTotalTableAdapter().Insert(Guid.NewGuid, id, total, "$0.00", "$0.00", total)
        Return id
    End Function
End Module
