<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderManagement
    Inherits frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderManagement))
        Me.lbCustomers = New System.Windows.Forms.ListBox()
        Me.TblCustomerInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.txtPhone1 = New System.Windows.Forms.TextBox()
        Me.txtPhone2 = New System.Windows.Forms.TextBox()
        Me.txtStreet = New System.Windows.Forms.TextBox()
        Me.gbCInfo = New System.Windows.Forms.GroupBox()
        Me.lvOrders = New System.Windows.Forms.ListView()
        Me.dlCampaign = New System.Windows.Forms.ComboBox()
        Me.lblCampaign = New System.Windows.Forms.Label()
        Me.cmdAddOrder = New System.Windows.Forms.Button()
        Me.TblOrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dlYear = New System.Windows.Forms.ComboBox()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.TblCustomerInfoTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblCustomerInfoTableAdapter()
        Me.TblOrdersTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrdersTableAdapter()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.TblOrderDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOrderDataTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter()
        Me.TblOrderNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOrderNotesTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter()
        Me.TblOrderTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOrderTotalTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter()
        Me.cmdAddToPrintQue = New System.Windows.Forms.Button()
        Me.TblPrintQueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPrintQueTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblPrintQueTableAdapter()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        CType(Me.TblCustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCInfo.SuspendLayout()
        CType(Me.TblOrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPrintQueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbCustomers
        '
        Me.lbCustomers.DataSource = Me.TblCustomerInfoBindingSource
        Me.lbCustomers.DisplayMember = "clmCustomerName"
        Me.lbCustomers.FormattingEnabled = True
        Me.lbCustomers.Location = New System.Drawing.Point(33, 67)
        Me.lbCustomers.Name = "lbCustomers"
        Me.lbCustomers.Size = New System.Drawing.Size(224, 342)
        Me.lbCustomers.TabIndex = 9
        Me.lbCustomers.ValueMember = "clmGUID"
        '
        'TblCustomerInfoBindingSource
        '
        Me.TblCustomerInfoBindingSource.DataMember = "tblCustomerInfo"
        Me.TblCustomerInfoBindingSource.DataSource = Me.DatafileDataSet
        '
        'DatafileDataSet
        '
        Me.DatafileDataSet.DataSetName = "datafileDataSet"
        Me.DatafileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtLocation
        '
        Me.txtLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerLocaion", True))
        Me.txtLocation.Location = New System.Drawing.Point(15, 19)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(300, 20)
        Me.txtLocation.TabIndex = 10
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerCity", True))
        Me.txtCity.Location = New System.Drawing.Point(15, 71)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.ReadOnly = True
        Me.txtCity.Size = New System.Drawing.Size(158, 20)
        Me.txtCity.TabIndex = 11
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerState", True))
        Me.txtState.Location = New System.Drawing.Point(179, 71)
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(54, 20)
        Me.txtState.TabIndex = 12
        '
        'txtZip
        '
        Me.txtZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerZip", True))
        Me.txtZip.Location = New System.Drawing.Point(239, 71)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.ReadOnly = True
        Me.txtZip.Size = New System.Drawing.Size(76, 20)
        Me.txtZip.TabIndex = 13
        '
        'txtPhone1
        '
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerPhone1", True))
        Me.txtPhone1.Location = New System.Drawing.Point(15, 97)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.ReadOnly = True
        Me.txtPhone1.Size = New System.Drawing.Size(147, 20)
        Me.txtPhone1.TabIndex = 14
        '
        'txtPhone2
        '
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerPhone2", True))
        Me.txtPhone2.Location = New System.Drawing.Point(168, 97)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.ReadOnly = True
        Me.txtPhone2.Size = New System.Drawing.Size(147, 20)
        Me.txtPhone2.TabIndex = 15
        '
        'txtStreet
        '
        Me.txtStreet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerStreet", True))
        Me.txtStreet.Location = New System.Drawing.Point(15, 45)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.ReadOnly = True
        Me.txtStreet.Size = New System.Drawing.Size(300, 20)
        Me.txtStreet.TabIndex = 16
        '
        'gbCInfo
        '
        Me.gbCInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbCInfo.Controls.Add(Me.txtEmail)
        Me.gbCInfo.Controls.Add(Me.txtLocation)
        Me.gbCInfo.Controls.Add(Me.txtStreet)
        Me.gbCInfo.Controls.Add(Me.txtCity)
        Me.gbCInfo.Controls.Add(Me.txtPhone2)
        Me.gbCInfo.Controls.Add(Me.txtState)
        Me.gbCInfo.Controls.Add(Me.txtPhone1)
        Me.gbCInfo.Controls.Add(Me.txtZip)
        Me.gbCInfo.Location = New System.Drawing.Point(280, 61)
        Me.gbCInfo.Name = "gbCInfo"
        Me.gbCInfo.Size = New System.Drawing.Size(330, 149)
        Me.gbCInfo.TabIndex = 17
        Me.gbCInfo.TabStop = False
        Me.gbCInfo.Text = "Customer Information"
        '
        'lvOrders
        '
        Me.lvOrders.Location = New System.Drawing.Point(280, 226)
        Me.lvOrders.MultiSelect = False
        Me.lvOrders.Name = "lvOrders"
        Me.lvOrders.Size = New System.Drawing.Size(330, 183)
        Me.lvOrders.TabIndex = 18
        Me.lvOrders.UseCompatibleStateImageBehavior = False
        '
        'dlCampaign
        '
        Me.dlCampaign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dlCampaign.FormattingEnabled = True
        Me.dlCampaign.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26"})
        Me.dlCampaign.Location = New System.Drawing.Point(380, 35)
        Me.dlCampaign.Name = "dlCampaign"
        Me.dlCampaign.Size = New System.Drawing.Size(70, 21)
        Me.dlCampaign.TabIndex = 19
        '
        'lblCampaign
        '
        Me.lblCampaign.AutoSize = True
        Me.lblCampaign.BackColor = System.Drawing.Color.Transparent
        Me.lblCampaign.Location = New System.Drawing.Point(320, 38)
        Me.lblCampaign.Name = "lblCampaign"
        Me.lblCampaign.Size = New System.Drawing.Size(57, 13)
        Me.lblCampaign.TabIndex = 20
        Me.lblCampaign.Text = "Campaign:"
        '
        'cmdAddOrder
        '
        Me.cmdAddOrder.BackgroundImage = CType(resources.GetObject("cmdAddOrder.BackgroundImage"), System.Drawing.Image)
        Me.cmdAddOrder.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAddOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddOrder.ForeColor = System.Drawing.Color.White
        Me.cmdAddOrder.Location = New System.Drawing.Point(570, 34)
        Me.cmdAddOrder.Name = "cmdAddOrder"
        Me.cmdAddOrder.Size = New System.Drawing.Size(40, 21)
        Me.cmdAddOrder.TabIndex = 25
        Me.cmdAddOrder.Text = "Add"
        Me.cmdAddOrder.UseVisualStyleBackColor = True
        '
        'TblOrdersBindingSource
        '
        Me.TblOrdersBindingSource.DataMember = "tblOrders"
        Me.TblOrdersBindingSource.DataSource = Me.DatafileDataSet
        '
        'dlYear
        '
        Me.dlYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dlYear.FormattingEnabled = True
        Me.dlYear.Items.AddRange(New Object() {"2007", "2008", "2009", "2010", "2011", "2012", "2013"})
        Me.dlYear.Location = New System.Drawing.Point(494, 34)
        Me.dlYear.Name = "dlYear"
        Me.dlYear.Size = New System.Drawing.Size(70, 21)
        Me.dlYear.TabIndex = 27
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.BackColor = System.Drawing.Color.Transparent
        Me.lblYear.Location = New System.Drawing.Point(456, 37)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(32, 13)
        Me.lblYear.TabIndex = 28
        Me.lblYear.Text = "Year:"
        '
        'TblCustomerInfoTableAdapter
        '
        Me.TblCustomerInfoTableAdapter.ClearBeforeFill = True
        '
        'TblOrdersTableAdapter
        '
        Me.TblOrdersTableAdapter.ClearBeforeFill = True
        '
        'cmdClose
        '
        Me.cmdClose.BackgroundImage = CType(resources.GetObject("cmdClose.BackgroundImage"), System.Drawing.Image)
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.White
        Me.cmdClose.Location = New System.Drawing.Point(541, 415)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(69, 21)
        Me.cmdClose.TabIndex = 29
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.BackgroundImage = CType(resources.GetObject("cmdDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.White
        Me.cmdDelete.Location = New System.Drawing.Point(466, 415)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(69, 21)
        Me.cmdDelete.TabIndex = 30
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'TblOrderDataBindingSource
        '
        Me.TblOrderDataBindingSource.DataMember = "tblOrderData"
        Me.TblOrderDataBindingSource.DataSource = Me.DatafileDataSet
        '
        'TblOrderDataTableAdapter
        '
        Me.TblOrderDataTableAdapter.ClearBeforeFill = True
        '
        'TblOrderNotesBindingSource
        '
        Me.TblOrderNotesBindingSource.DataMember = "tblOrderNotes"
        Me.TblOrderNotesBindingSource.DataSource = Me.DatafileDataSet
        '
        'TblOrderNotesTableAdapter
        '
        Me.TblOrderNotesTableAdapter.ClearBeforeFill = True
        '
        'TblOrderTotalBindingSource
        '
        Me.TblOrderTotalBindingSource.DataMember = "tblOrderTotal"
        Me.TblOrderTotalBindingSource.DataSource = Me.DatafileDataSet
        '
        'TblOrderTotalTableAdapter
        '
        Me.TblOrderTotalTableAdapter.ClearBeforeFill = True
        '
        'cmdAddToPrintQue
        '
        Me.cmdAddToPrintQue.BackgroundImage = CType(resources.GetObject("cmdAddToPrintQue.BackgroundImage"), System.Drawing.Image)
        Me.cmdAddToPrintQue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAddToPrintQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddToPrintQue.ForeColor = System.Drawing.Color.White
        Me.cmdAddToPrintQue.Location = New System.Drawing.Point(345, 415)
        Me.cmdAddToPrintQue.Name = "cmdAddToPrintQue"
        Me.cmdAddToPrintQue.Size = New System.Drawing.Size(115, 21)
        Me.cmdAddToPrintQue.TabIndex = 31
        Me.cmdAddToPrintQue.Text = "Add To Print Que"
        Me.cmdAddToPrintQue.UseVisualStyleBackColor = True
        '
        'TblPrintQueBindingSource
        '
        Me.TblPrintQueBindingSource.DataMember = "tblPrintQue"
        Me.TblPrintQueBindingSource.DataSource = Me.DatafileDataSet
        '
        'TblPrintQueTableAdapter
        '
        Me.TblPrintQueTableAdapter.ClearBeforeFill = True
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerEmail", True))
        Me.txtEmail.Location = New System.Drawing.Point(15, 123)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(300, 20)
        Me.txtEmail.TabIndex = 17
        '
        'frmOrderManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(642, 448)
        Me.Controls.Add(Me.dlYear)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdAddToPrintQue)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.gbCInfo)
        Me.Controls.Add(Me.dlCampaign)
        Me.Controls.Add(Me.lvOrders)
        Me.Controls.Add(Me.cmdAddOrder)
        Me.Controls.Add(Me.lbCustomers)
        Me.Controls.Add(Me.lblCampaign)
        Me.MaximizeBox = False
        Me.Name = "frmOrderManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Management"
        Me.Controls.SetChildIndex(Me.lblCampaign, 0)
        Me.Controls.SetChildIndex(Me.lbCustomers, 0)
        Me.Controls.SetChildIndex(Me.cmdAddOrder, 0)
        Me.Controls.SetChildIndex(Me.lvOrders, 0)
        Me.Controls.SetChildIndex(Me.dlCampaign, 0)
        Me.Controls.SetChildIndex(Me.gbCInfo, 0)
        Me.Controls.SetChildIndex(Me.cmdDelete, 0)
        Me.Controls.SetChildIndex(Me.cmdAddToPrintQue, 0)
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.lblYear, 0)
        Me.Controls.SetChildIndex(Me.dlYear, 0)
        CType(Me.TblCustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCInfo.ResumeLayout(False)
        Me.gbCInfo.PerformLayout()
        CType(Me.TblOrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPrintQueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents TblCustomerInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomerInfoTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblCustomerInfoTableAdapter
    Friend WithEvents lbCustomers As System.Windows.Forms.ListBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents gbCInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lvOrders As System.Windows.Forms.ListView
    Friend WithEvents dlCampaign As System.Windows.Forms.ComboBox
    Friend WithEvents lblCampaign As System.Windows.Forms.Label
    Friend WithEvents cmdAddOrder As System.Windows.Forms.Button
    Friend WithEvents TblOrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrdersTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrdersTableAdapter
    Friend WithEvents dlYear As System.Windows.Forms.ComboBox
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents TblOrderDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderDataTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter
    Friend WithEvents TblOrderNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderNotesTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter
    Friend WithEvents TblOrderTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderTotalTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter
    Friend WithEvents cmdAddToPrintQue As System.Windows.Forms.Button
    Friend WithEvents TblPrintQueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPrintQueTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblPrintQueTableAdapter
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
End Class
