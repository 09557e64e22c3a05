<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPreviewOrder
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.gvItemsPreview = New System.Windows.Forms.DataGridView
        Me.TblOrderDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet
        Me.dgNotes = New System.Windows.Forms.DataGridView
        Me.ClmNoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblOrderNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblGrandTotal = New System.Windows.Forms.Label
        Me.txtGrandTotal = New System.Windows.Forms.TextBox
        Me.TblOrderTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblOPF = New System.Windows.Forms.Label
        Me.txtOrderProcessingFee = New System.Windows.Forms.TextBox
        Me.lblTax = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.lblSubTotal = New System.Windows.Forms.Label
        Me.txtSubTotal = New System.Windows.Forms.TextBox
        Me.TblOrderNotesTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter
        Me.TblOrderTotalTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter
        Me.TblOrderDataTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter
        Me.lblCampaign = New System.Windows.Forms.Label
        Me.txtCampaign = New System.Windows.Forms.TextBox
        Me.lblLocation = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.ClmGUIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmProductPageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmProductDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmProductCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmQuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmTaxableDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.gvItemsPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvItemsPreview
        '
        Me.gvItemsPreview.AllowUserToAddRows = False
        Me.gvItemsPreview.AllowUserToDeleteRows = False
        Me.gvItemsPreview.AllowUserToResizeColumns = False
        Me.gvItemsPreview.AllowUserToResizeRows = False
        Me.gvItemsPreview.AutoGenerateColumns = False
        Me.gvItemsPreview.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.gvItemsPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvItemsPreview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClmGUIDDataGridViewTextBoxColumn, Me.ClmOrderIDGPKDataGridViewTextBoxColumn, Me.ClmProductPageDataGridViewTextBoxColumn, Me.ClmProductIDDataGridViewTextBoxColumn, Me.ClmProductDescriptionDataGridViewTextBoxColumn, Me.ClmProductCostDataGridViewTextBoxColumn, Me.ClmQuantityDataGridViewTextBoxColumn, Me.ClmTotalDataGridViewTextBoxColumn, Me.ClmTaxableDataGridViewCheckBoxColumn})
        Me.gvItemsPreview.DataSource = Me.TblOrderDataBindingSource
        Me.gvItemsPreview.Location = New System.Drawing.Point(3, 55)
        Me.gvItemsPreview.MultiSelect = False
        Me.gvItemsPreview.Name = "gvItemsPreview"
        Me.gvItemsPreview.ReadOnly = True
        Me.gvItemsPreview.RowHeadersVisible = False
        Me.gvItemsPreview.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvItemsPreview.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gvItemsPreview.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.gvItemsPreview.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gvItemsPreview.Size = New System.Drawing.Size(642, 222)
        Me.gvItemsPreview.TabIndex = 0
        '
        'TblOrderDataBindingSource
        '
        Me.TblOrderDataBindingSource.DataMember = "tblOrderData"
        Me.TblOrderDataBindingSource.DataSource = Me.DatafileDataSet
        '
        'DatafileDataSet
        '
        Me.DatafileDataSet.DataSetName = "datafileDataSet"
        Me.DatafileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.dgNotes.Location = New System.Drawing.Point(3, 292)
        Me.dgNotes.Name = "dgNotes"
        Me.dgNotes.RowHeadersVisible = False
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgNotes.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNotes.RowTemplate.Height = 50
        Me.dgNotes.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgNotes.Size = New System.Drawing.Size(306, 77)
        Me.dgNotes.TabIndex = 1
        '
        'ClmNoteDataGridViewTextBoxColumn
        '
        Me.ClmNoteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClmNoteDataGridViewTextBoxColumn.DataPropertyName = "clmNote"
        Me.ClmNoteDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.ClmNoteDataGridViewTextBoxColumn.MaxInputLength = 125
        Me.ClmNoteDataGridViewTextBoxColumn.Name = "ClmNoteDataGridViewTextBoxColumn"
        Me.ClmNoteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TblOrderNotesBindingSource
        '
        Me.TblOrderNotesBindingSource.DataMember = "tblOrderNotes"
        Me.TblOrderNotesBindingSource.DataSource = Me.DatafileDataSet
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.AutoSize = True
        Me.lblGrandTotal.ForeColor = System.Drawing.Color.White
        Me.lblGrandTotal.Location = New System.Drawing.Point(496, 364)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(34, 13)
        Me.lblGrandTotal.TabIndex = 15
        Me.lblGrandTotal.Text = "Total:"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOrderTotalBindingSource, "clmTotal", True))
        Me.txtGrandTotal.Location = New System.Drawing.Point(536, 361)
        Me.txtGrandTotal.MaxLength = 15
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.ReadOnly = True
        Me.txtGrandTotal.Size = New System.Drawing.Size(109, 20)
        Me.txtGrandTotal.TabIndex = 14
        '
        'TblOrderTotalBindingSource
        '
        Me.TblOrderTotalBindingSource.DataMember = "tblOrderTotal"
        Me.TblOrderTotalBindingSource.DataSource = Me.DatafileDataSet
        '
        'lblOPF
        '
        Me.lblOPF.AutoSize = True
        Me.lblOPF.ForeColor = System.Drawing.Color.White
        Me.lblOPF.Location = New System.Drawing.Point(418, 338)
        Me.lblOPF.Name = "lblOPF"
        Me.lblOPF.Size = New System.Drawing.Size(112, 13)
        Me.lblOPF.TabIndex = 13
        Me.lblOPF.Text = "Order Processing Fee:"
        '
        'txtOrderProcessingFee
        '
        Me.txtOrderProcessingFee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOrderTotalBindingSource, "clmOrderProcessingFee", True))
        Me.txtOrderProcessingFee.Location = New System.Drawing.Point(536, 335)
        Me.txtOrderProcessingFee.MaxLength = 15
        Me.txtOrderProcessingFee.Name = "txtOrderProcessingFee"
        Me.txtOrderProcessingFee.ReadOnly = True
        Me.txtOrderProcessingFee.Size = New System.Drawing.Size(109, 20)
        Me.txtOrderProcessingFee.TabIndex = 12
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.ForeColor = System.Drawing.Color.White
        Me.lblTax.Location = New System.Drawing.Point(502, 312)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(28, 13)
        Me.lblTax.TabIndex = 11
        Me.lblTax.Text = "Tax:"
        '
        'txtTax
        '
        Me.txtTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOrderTotalBindingSource, "clmTax", True))
        Me.txtTax.Location = New System.Drawing.Point(536, 309)
        Me.txtTax.MaxLength = 15
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(109, 20)
        Me.txtTax.TabIndex = 10
        '
        'lblSubTotal
        '
        Me.lblSubTotal.AutoSize = True
        Me.lblSubTotal.ForeColor = System.Drawing.Color.White
        Me.lblSubTotal.Location = New System.Drawing.Point(474, 286)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New System.Drawing.Size(56, 13)
        Me.lblSubTotal.TabIndex = 9
        Me.lblSubTotal.Text = "Sub Total:"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOrderTotalBindingSource, "clmSubTotal", True))
        Me.txtSubTotal.Location = New System.Drawing.Point(536, 283)
        Me.txtSubTotal.MaxLength = 15
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(109, 20)
        Me.txtSubTotal.TabIndex = 8
        '
        'TblOrderNotesTableAdapter
        '
        Me.TblOrderNotesTableAdapter.ClearBeforeFill = True
        '
        'TblOrderTotalTableAdapter
        '
        Me.TblOrderTotalTableAdapter.ClearBeforeFill = True
        '
        'TblOrderDataTableAdapter
        '
        Me.TblOrderDataTableAdapter.ClearBeforeFill = True
        '
        'lblCampaign
        '
        Me.lblCampaign.AutoSize = True
        Me.lblCampaign.BackColor = System.Drawing.Color.Transparent
        Me.lblCampaign.Location = New System.Drawing.Point(467, 6)
        Me.lblCampaign.Name = "lblCampaign"
        Me.lblCampaign.Size = New System.Drawing.Size(57, 13)
        Me.lblCampaign.TabIndex = 34
        Me.lblCampaign.Text = "Campaign:"
        '
        'txtCampaign
        '
        Me.txtCampaign.Location = New System.Drawing.Point(530, 3)
        Me.txtCampaign.Name = "txtCampaign"
        Me.txtCampaign.ReadOnly = True
        Me.txtCampaign.Size = New System.Drawing.Size(115, 20)
        Me.txtCampaign.TabIndex = 33
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.BackColor = System.Drawing.Color.Transparent
        Me.lblLocation.Location = New System.Drawing.Point(11, 32)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(51, 13)
        Me.lblLocation.TabIndex = 32
        Me.lblLocation.Text = "Location:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(68, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(287, 20)
        Me.txtName.TabIndex = 31
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(68, 29)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(287, 20)
        Me.txtLocation.TabIndex = 29
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Location = New System.Drawing.Point(24, 6)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 30
        Me.lblName.Text = "Name:"
        '
        'ClmGUIDDataGridViewTextBoxColumn
        '
        Me.ClmGUIDDataGridViewTextBoxColumn.DataPropertyName = "clmGUID"
        Me.ClmGUIDDataGridViewTextBoxColumn.HeaderText = "clmGUID"
        Me.ClmGUIDDataGridViewTextBoxColumn.Name = "ClmGUIDDataGridViewTextBoxColumn"
        Me.ClmGUIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmGUIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmGUIDDataGridViewTextBoxColumn.Visible = False
        Me.ClmGUIDDataGridViewTextBoxColumn.Width = 75
        '
        'ClmOrderIDGPKDataGridViewTextBoxColumn
        '
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.DataPropertyName = "clmOrderIDGPK"
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.HeaderText = "clmOrderIDGPK"
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.Name = "ClmOrderIDGPKDataGridViewTextBoxColumn"
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.Visible = False
        Me.ClmOrderIDGPKDataGridViewTextBoxColumn.Width = 107
        '
        'ClmProductPageDataGridViewTextBoxColumn
        '
        Me.ClmProductPageDataGridViewTextBoxColumn.DataPropertyName = "clmProductPage"
        Me.ClmProductPageDataGridViewTextBoxColumn.FillWeight = 40.0!
        Me.ClmProductPageDataGridViewTextBoxColumn.HeaderText = "Pg"
        Me.ClmProductPageDataGridViewTextBoxColumn.Name = "ClmProductPageDataGridViewTextBoxColumn"
        Me.ClmProductPageDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmProductPageDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmProductPageDataGridViewTextBoxColumn.Width = 40
        '
        'ClmProductIDDataGridViewTextBoxColumn
        '
        Me.ClmProductIDDataGridViewTextBoxColumn.DataPropertyName = "clmProductID"
        Me.ClmProductIDDataGridViewTextBoxColumn.FillWeight = 75.0!
        Me.ClmProductIDDataGridViewTextBoxColumn.HeaderText = "Prod ID"
        Me.ClmProductIDDataGridViewTextBoxColumn.Name = "ClmProductIDDataGridViewTextBoxColumn"
        Me.ClmProductIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmProductIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmProductIDDataGridViewTextBoxColumn.Width = 75
        '
        'ClmProductDescriptionDataGridViewTextBoxColumn
        '
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.DataPropertyName = "clmProductDescription"
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.Name = "ClmProductDescriptionDataGridViewTextBoxColumn"
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmProductDescriptionDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ClmProductCostDataGridViewTextBoxColumn
        '
        Me.ClmProductCostDataGridViewTextBoxColumn.DataPropertyName = "clmProductCost"
        Me.ClmProductCostDataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.ClmProductCostDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.ClmProductCostDataGridViewTextBoxColumn.Name = "ClmProductCostDataGridViewTextBoxColumn"
        Me.ClmProductCostDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmProductCostDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmProductCostDataGridViewTextBoxColumn.Width = 70
        '
        'ClmQuantityDataGridViewTextBoxColumn
        '
        Me.ClmQuantityDataGridViewTextBoxColumn.DataPropertyName = "clmQuantity"
        Me.ClmQuantityDataGridViewTextBoxColumn.FillWeight = 25.0!
        Me.ClmQuantityDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.ClmQuantityDataGridViewTextBoxColumn.Name = "ClmQuantityDataGridViewTextBoxColumn"
        Me.ClmQuantityDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmQuantityDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmQuantityDataGridViewTextBoxColumn.Width = 25
        '
        'ClmTotalDataGridViewTextBoxColumn
        '
        Me.ClmTotalDataGridViewTextBoxColumn.DataPropertyName = "clmTotal"
        Me.ClmTotalDataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.ClmTotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.ClmTotalDataGridViewTextBoxColumn.Name = "ClmTotalDataGridViewTextBoxColumn"
        Me.ClmTotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmTotalDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClmTotalDataGridViewTextBoxColumn.Width = 70
        '
        'ClmTaxableDataGridViewCheckBoxColumn
        '
        Me.ClmTaxableDataGridViewCheckBoxColumn.DataPropertyName = "clmTaxable"
        Me.ClmTaxableDataGridViewCheckBoxColumn.FillWeight = 50.0!
        Me.ClmTaxableDataGridViewCheckBoxColumn.HeaderText = "Tax"
        Me.ClmTaxableDataGridViewCheckBoxColumn.Name = "ClmTaxableDataGridViewCheckBoxColumn"
        Me.ClmTaxableDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ClmTaxableDataGridViewCheckBoxColumn.Width = 50
        '
        'ucPreviewOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblCampaign)
        Me.Controls.Add(Me.txtCampaign)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblGrandTotal)
        Me.Controls.Add(Me.txtGrandTotal)
        Me.Controls.Add(Me.lblOPF)
        Me.Controls.Add(Me.txtOrderProcessingFee)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.lblSubTotal)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.dgNotes)
        Me.Controls.Add(Me.gvItemsPreview)
        Me.Name = "ucPreviewOrder"
        Me.Size = New System.Drawing.Size(654, 390)
        CType(Me.gvItemsPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblOrderNotesTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderNotesTableAdapter
    Friend WithEvents TblOrderTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents TblOrderTotalTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderTotalTableAdapter
    Friend WithEvents TblOrderNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOrderDataTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblOrderDataTableAdapter
    Friend WithEvents gvItemsPreview As System.Windows.Forms.DataGridView
    Friend WithEvents dgNotes As System.Windows.Forms.DataGridView
    Friend WithEvents ClmNoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents txtGrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblOPF As System.Windows.Forms.Label
    Friend WithEvents txtOrderProcessingFee As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents lblSubTotal As System.Windows.Forms.Label
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblCampaign As System.Windows.Forms.Label
    Friend WithEvents txtCampaign As System.Windows.Forms.TextBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents ClmGUIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmOrderIDGPKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmProductPageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmProductDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmProductCostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmQuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmTaxableDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
