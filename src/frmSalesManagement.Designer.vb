<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesManagement
    Inherits JaldeNo.frmBase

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesManagement))
        Me.flpLineItems = New System.Windows.Forms.FlowLayoutPanel
        Me.gbTotal = New System.Windows.Forms.GroupBox
        Me.lblGrandTotal = New System.Windows.Forms.Label
        Me.txtGrandTotal = New System.Windows.Forms.TextBox
        Me.lblOPF = New System.Windows.Forms.Label
        Me.txtOrderProcessingFee = New System.Windows.Forms.TextBox
        Me.lblTax = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.lblSubTotal = New System.Windows.Forms.Label
        Me.txtSubTotal = New System.Windows.Forms.TextBox
        Me.cmdSaveOrder = New System.Windows.Forms.Button
        Me.lblName = New System.Windows.Forms.Label
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblCampaign = New System.Windows.Forms.Label
        Me.txtCampaign = New System.Windows.Forms.TextBox
        Me.gbNotes = New System.Windows.Forms.GroupBox
        Me.dgNotes = New System.Windows.Forms.DataGridView
        Me.ClmNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblOrderNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet
        Me.TblOrderDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOrderDataTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter
        Me.TblOrderNotesTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter
        Me.TblOrderTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOrderTotalTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter
        Me.lblPg = New System.Windows.Forms.Label
        Me.lblProdID = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.lblLineTotal = New System.Windows.Forms.Label
        Me.lblQty = New System.Windows.Forms.Label
        Me.gbTotal.SuspendLayout()
        Me.gbNotes.SuspendLayout()
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'flpLineItems
        '
        Me.flpLineItems.AutoScroll = True
        Me.flpLineItems.BackColor = System.Drawing.Color.Transparent
        Me.flpLineItems.Location = New System.Drawing.Point(21, 113)
        Me.flpLineItems.Name = "flpLineItems"
        Me.flpLineItems.Size = New System.Drawing.Size(693, 326)
        Me.flpLineItems.TabIndex = 21
        '
        'gbTotal
        '
        Me.gbTotal.BackColor = System.Drawing.Color.Transparent
        Me.gbTotal.Controls.Add(Me.lblGrandTotal)
        Me.gbTotal.Controls.Add(Me.txtGrandTotal)
        Me.gbTotal.Controls.Add(Me.lblOPF)
        Me.gbTotal.Controls.Add(Me.txtOrderProcessingFee)
        Me.gbTotal.Controls.Add(Me.lblTax)
        Me.gbTotal.Controls.Add(Me.txtTax)
        Me.gbTotal.Controls.Add(Me.lblSubTotal)
        Me.gbTotal.Controls.Add(Me.txtSubTotal)
        Me.gbTotal.Location = New System.Drawing.Point(444, 445)
        Me.gbTotal.Name = "gbTotal"
        Me.gbTotal.Size = New System.Drawing.Size(270, 130)
        Me.gbTotal.TabIndex = 22
        Me.gbTotal.TabStop = False
        Me.gbTotal.Text = "Total"
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.AutoSize = True
        Me.lblGrandTotal.ForeColor = System.Drawing.Color.White
        Me.lblGrandTotal.Location = New System.Drawing.Point(115, 100)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(34, 13)
        Me.lblGrandTotal.TabIndex = 7
        Me.lblGrandTotal.Text = "Total:"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.Location = New System.Drawing.Point(155, 97)
        Me.txtGrandTotal.MaxLength = 15
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.ReadOnly = True
        Me.txtGrandTotal.Size = New System.Drawing.Size(109, 20)
        Me.txtGrandTotal.TabIndex = 6
        '
        'lblOPF
        '
        Me.lblOPF.AutoSize = True
        Me.lblOPF.ForeColor = System.Drawing.Color.White
        Me.lblOPF.Location = New System.Drawing.Point(37, 74)
        Me.lblOPF.Name = "lblOPF"
        Me.lblOPF.Size = New System.Drawing.Size(112, 13)
        Me.lblOPF.TabIndex = 5
        Me.lblOPF.Text = "Order Processing Fee:"
        '
        'txtOrderProcessingFee
        '
        Me.txtOrderProcessingFee.Location = New System.Drawing.Point(155, 71)
        Me.txtOrderProcessingFee.MaxLength = 15
        Me.txtOrderProcessingFee.Name = "txtOrderProcessingFee"
        Me.txtOrderProcessingFee.Size = New System.Drawing.Size(109, 20)
        Me.txtOrderProcessingFee.TabIndex = 4
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.ForeColor = System.Drawing.Color.White
        Me.lblTax.Location = New System.Drawing.Point(121, 48)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(28, 13)
        Me.lblTax.TabIndex = 3
        Me.lblTax.Text = "Tax:"
        '
        'txtTax
        '
        Me.txtTax.Location = New System.Drawing.Point(155, 45)
        Me.txtTax.MaxLength = 15
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(109, 20)
        Me.txtTax.TabIndex = 2
        '
        'lblSubTotal
        '
        Me.lblSubTotal.AutoSize = True
        Me.lblSubTotal.ForeColor = System.Drawing.Color.White
        Me.lblSubTotal.Location = New System.Drawing.Point(93, 22)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New System.Drawing.Size(56, 13)
        Me.lblSubTotal.TabIndex = 1
        Me.lblSubTotal.Text = "Sub Total:"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Location = New System.Drawing.Point(155, 19)
        Me.txtSubTotal.MaxLength = 15
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(109, 20)
        Me.txtSubTotal.TabIndex = 0
        '
        'cmdSaveOrder
        '
        Me.cmdSaveOrder.BackgroundImage = CType(resources.GetObject("cmdSaveOrder.BackgroundImage"), System.Drawing.Image)
        Me.cmdSaveOrder.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSaveOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveOrder.ForeColor = System.Drawing.Color.White
        Me.cmdSaveOrder.Location = New System.Drawing.Point(635, 584)
        Me.cmdSaveOrder.Name = "cmdSaveOrder"
        Me.cmdSaveOrder.Size = New System.Drawing.Size(79, 29)
        Me.cmdSaveOrder.TabIndex = 23
        Me.cmdSaveOrder.Text = "Save"
        Me.cmdSaveOrder.UseVisualStyleBackColor = True
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Location = New System.Drawing.Point(31, 41)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 24
        Me.lblName.Text = "Name:"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(75, 60)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(287, 20)
        Me.txtLocation.TabIndex = 10
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(75, 34)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(287, 20)
        Me.txtName.TabIndex = 25
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblLocation.Location = New System.Drawing.Point(18, 63)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(51, 13)
        Me.lblLocation.TabIndex = 26
        Me.lblLocation.Text = "Location:"
        '
        'lblCampaign
        '
        Me.lblCampaign.AutoSize = True
        Me.lblCampaign.BackColor = System.Drawing.Color.Transparent
        Me.lblCampaign.Location = New System.Drawing.Point(536, 37)
        Me.lblCampaign.Name = "lblCampaign"
        Me.lblCampaign.Size = New System.Drawing.Size(57, 13)
        Me.lblCampaign.TabIndex = 28
        Me.lblCampaign.Text = "Campaign:"
        '
        'txtCampaign
        '
        Me.txtCampaign.Location = New System.Drawing.Point(599, 34)
        Me.txtCampaign.Name = "txtCampaign"
        Me.txtCampaign.ReadOnly = True
        Me.txtCampaign.Size = New System.Drawing.Size(115, 20)
        Me.txtCampaign.TabIndex = 27
        '
        'gbNotes
        '
        Me.gbNotes.BackColor = System.Drawing.Color.Transparent
        Me.gbNotes.Controls.Add(Me.dgNotes)
        Me.gbNotes.Location = New System.Drawing.Point(21, 445)
        Me.gbNotes.Name = "gbNotes"
        Me.gbNotes.Size = New System.Drawing.Size(417, 77)
        Me.gbNotes.TabIndex = 23
        Me.gbNotes.TabStop = False
        Me.gbNotes.Text = "Notes"
        '
        'dgNotes
        '
        Me.dgNotes.AllowUserToAddRows = False
        Me.dgNotes.AllowUserToResizeColumns = False
        Me.dgNotes.AllowUserToResizeRows = False
        Me.dgNotes.AutoGenerateColumns = False
        Me.dgNotes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNotes.ColumnHeadersVisible = False
        Me.dgNotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClmNoteDataGridViewTextBoxColumn})
        Me.dgNotes.DataSource = Me.TblOrderNotesBindingSource
        Me.dgNotes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgNotes.Location = New System.Drawing.Point(18, 19)
        Me.dgNotes.Name = "dgNotes"
        Me.dgNotes.RowHeadersVisible = False
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgNotes.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNotes.RowTemplate.Height = 50
        Me.dgNotes.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgNotes.Size = New System.Drawing.Size(379, 46)
        Me.dgNotes.TabIndex = 0
        '
        'ClmNoteDataGridViewTextBoxColumn
        '
        Me.ClmNoteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClmNoteDataGridViewTextBoxColumn.DataPropertyName = "clmNote"
        Me.ClmNoteDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.ClmNoteDataGridViewTextBoxColumn.MaxInputLength = 125
        Me.ClmNoteDataGridViewTextBoxColumn.Name = "ClmNoteDataGridViewTextBoxColumn"
        '
        'TblOrderNotesBindingSource
        '
        Me.TblOrderNotesBindingSource.DataMember = "tblOrderNotes"
        Me.TblOrderNotesBindingSource.DataSource = Me.DatafileDataSet
        '
        'DatafileDataSet
        '
        Me.DatafileDataSet.DataSetName = "datafileDataSet"
        Me.DatafileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'lblPg
        '
        Me.lblPg.AutoSize = True
        Me.lblPg.BackColor = System.Drawing.Color.Transparent
        Me.lblPg.Location = New System.Drawing.Point(31, 97)
        Me.lblPg.Name = "lblPg"
        Me.lblPg.Size = New System.Drawing.Size(20, 13)
        Me.lblPg.TabIndex = 29
        Me.lblPg.Text = "Pg"
        '
        'lblProdID
        '
        Me.lblProdID.AutoSize = True
        Me.lblProdID.BackColor = System.Drawing.Color.Transparent
        Me.lblProdID.Location = New System.Drawing.Point(67, 97)
        Me.lblProdID.Name = "lblProdID"
        Me.lblProdID.Size = New System.Drawing.Size(43, 13)
        Me.lblProdID.TabIndex = 30
        Me.lblProdID.Text = "Prod ID"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblDescription.Location = New System.Drawing.Point(230, 97)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(60, 13)
        Me.lblDescription.TabIndex = 31
        Me.lblDescription.Text = "Description"
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPrice.Location = New System.Drawing.Point(427, 97)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(31, 13)
        Me.lblPrice.TabIndex = 32
        Me.lblPrice.Text = "Price"
        '
        'lblLineTotal
        '
        Me.lblLineTotal.AutoSize = True
        Me.lblLineTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblLineTotal.Location = New System.Drawing.Point(559, 97)
        Me.lblLineTotal.Name = "lblLineTotal"
        Me.lblLineTotal.Size = New System.Drawing.Size(31, 13)
        Me.lblLineTotal.TabIndex = 33
        Me.lblLineTotal.Text = "Total"
        '
        'lblQty
        '
        Me.lblQty.AutoSize = True
        Me.lblQty.BackColor = System.Drawing.Color.Transparent
        Me.lblQty.Location = New System.Drawing.Point(501, 97)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(23, 13)
        Me.lblQty.TabIndex = 34
        Me.lblQty.Text = "Qty"
        '
        'frmSalesManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(738, 622)
        Me.Controls.Add(Me.lblQty)
        Me.Controls.Add(Me.lblLineTotal)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblProdID)
        Me.Controls.Add(Me.lblPg)
        Me.Controls.Add(Me.gbNotes)
        Me.Controls.Add(Me.lblCampaign)
        Me.Controls.Add(Me.txtCampaign)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.flpLineItems)
        Me.Controls.Add(Me.cmdSaveOrder)
        Me.Controls.Add(Me.gbTotal)
        Me.MaximizeBox = False
        Me.Name = "frmProductManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Management"
        Me.Controls.SetChildIndex(Me.gbTotal, 0)
        Me.Controls.SetChildIndex(Me.cmdSaveOrder, 0)
        Me.Controls.SetChildIndex(Me.flpLineItems, 0)
        Me.Controls.SetChildIndex(Me.lblName, 0)
        Me.Controls.SetChildIndex(Me.txtLocation, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.lblLocation, 0)
        Me.Controls.SetChildIndex(Me.txtCampaign, 0)
        Me.Controls.SetChildIndex(Me.lblCampaign, 0)
        Me.Controls.SetChildIndex(Me.gbNotes, 0)
        Me.Controls.SetChildIndex(Me.lblPg, 0)
        Me.Controls.SetChildIndex(Me.lblProdID, 0)
        Me.Controls.SetChildIndex(Me.lblDescription, 0)
        Me.Controls.SetChildIndex(Me.lblPrice, 0)
        Me.Controls.SetChildIndex(Me.lblLineTotal, 0)
        Me.Controls.SetChildIndex(Me.lblQty, 0)
        Me.gbTotal.ResumeLayout(False)
        Me.gbTotal.PerformLayout()
        Me.gbNotes.ResumeLayout(False)
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents flpLineItems As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents gbTotal As System.Windows.Forms.GroupBox
    Friend WithEvents lblSubTotal As System.Windows.Forms.Label
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents txtGrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblOPF As System.Windows.Forms.Label
    Friend WithEvents txtOrderProcessingFee As System.Windows.Forms.TextBox
    Friend WithEvents cmdSaveOrder As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblCampaign As System.Windows.Forms.Label
    Friend WithEvents txtCampaign As System.Windows.Forms.TextBox
    Friend WithEvents TblOrderDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderDataTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter
    Friend WithEvents gbNotes As System.Windows.Forms.GroupBox
    Friend WithEvents dgNotes As System.Windows.Forms.DataGridView
    Friend WithEvents TblOrderNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderNotesTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter
    Friend WithEvents ClmNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblOrderTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderTotalTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter
    Friend WithEvents lblPg As System.Windows.Forms.Label
    Friend WithEvents lblProdID As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblLineTotal As System.Windows.Forms.Label
    Friend WithEvents lblQty As System.Windows.Forms.Label
End Class
