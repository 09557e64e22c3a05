<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesCalc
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
        Me.components = New System.ComponentModel.Container()
        Me.dgEarnings = New System.Windows.Forms.DataGridView()
        Me.ClmCampaignDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClmYearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClmSubTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClmTaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClmTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblEarningsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet()
        Me.dlYear = New System.Windows.Forms.ComboBox()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblYTDSubTotal = New System.Windows.Forms.Label()
        Me.lblYTDTax = New System.Windows.Forms.Label()
        Me.lblYTDTotal = New System.Windows.Forms.Label()
        Me.txtYTDSubTotal = New System.Windows.Forms.TextBox()
        Me.txtYTDTax = New System.Windows.Forms.TextBox()
        Me.txtYTDTotal = New System.Windows.Forms.TextBox()
        Me.txtYTDOrderPF = New System.Windows.Forms.TextBox()
        Me.lblYTDOPF = New System.Windows.Forms.Label()
        Me.TblEarningsTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblEarningsTableAdapter()
        CType(Me.dgEarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEarningsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgEarnings
        '
        Me.dgEarnings.AllowUserToAddRows = False
        Me.dgEarnings.AllowUserToDeleteRows = False
        Me.dgEarnings.AutoGenerateColumns = False
        Me.dgEarnings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEarnings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClmCampaignDataGridViewTextBoxColumn, Me.ClmYearDataGridViewTextBoxColumn, Me.ClmSubTotalDataGridViewTextBoxColumn, Me.ClmTaxDataGridViewTextBoxColumn, Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn, Me.ClmTotalDataGridViewTextBoxColumn})
        Me.dgEarnings.DataSource = Me.TblEarningsBindingSource
        Me.dgEarnings.Location = New System.Drawing.Point(12, 272)
        Me.dgEarnings.Name = "dgEarnings"
        Me.dgEarnings.ReadOnly = True
        Me.dgEarnings.RowHeadersVisible = False
        Me.dgEarnings.Size = New System.Drawing.Size(492, 115)
        Me.dgEarnings.TabIndex = 9
        '
        'ClmCampaignDataGridViewTextBoxColumn
        '
        Me.ClmCampaignDataGridViewTextBoxColumn.DataPropertyName = "clmCampaign"
        Me.ClmCampaignDataGridViewTextBoxColumn.HeaderText = "clmCampaign"
        Me.ClmCampaignDataGridViewTextBoxColumn.Name = "ClmCampaignDataGridViewTextBoxColumn"
        Me.ClmCampaignDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmYearDataGridViewTextBoxColumn
        '
        Me.ClmYearDataGridViewTextBoxColumn.DataPropertyName = "clmYear"
        Me.ClmYearDataGridViewTextBoxColumn.HeaderText = "clmYear"
        Me.ClmYearDataGridViewTextBoxColumn.Name = "ClmYearDataGridViewTextBoxColumn"
        Me.ClmYearDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmSubTotalDataGridViewTextBoxColumn
        '
        Me.ClmSubTotalDataGridViewTextBoxColumn.DataPropertyName = "clmSubTotal"
        Me.ClmSubTotalDataGridViewTextBoxColumn.HeaderText = "clmSubTotal"
        Me.ClmSubTotalDataGridViewTextBoxColumn.Name = "ClmSubTotalDataGridViewTextBoxColumn"
        Me.ClmSubTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmTaxDataGridViewTextBoxColumn
        '
        Me.ClmTaxDataGridViewTextBoxColumn.DataPropertyName = "clmTax"
        Me.ClmTaxDataGridViewTextBoxColumn.HeaderText = "clmTax"
        Me.ClmTaxDataGridViewTextBoxColumn.Name = "ClmTaxDataGridViewTextBoxColumn"
        Me.ClmTaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmOrderProcessingFeeDataGridViewTextBoxColumn
        '
        Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn.DataPropertyName = "clmOrderProcessingFee"
        Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn.HeaderText = "clmOrderProcessingFee"
        Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn.Name = "ClmOrderProcessingFeeDataGridViewTextBoxColumn"
        Me.ClmOrderProcessingFeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmTotalDataGridViewTextBoxColumn
        '
        Me.ClmTotalDataGridViewTextBoxColumn.DataPropertyName = "clmTotal"
        Me.ClmTotalDataGridViewTextBoxColumn.HeaderText = "clmTotal"
        Me.ClmTotalDataGridViewTextBoxColumn.Name = "ClmTotalDataGridViewTextBoxColumn"
        Me.ClmTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TblEarningsBindingSource
        '
        Me.TblEarningsBindingSource.DataMember = "tblEarnings"
        Me.TblEarningsBindingSource.DataSource = Me.DatafileDataSet
        '
        'DatafileDataSet
        '
        Me.DatafileDataSet.DataSetName = "datafileDataSet"
        Me.DatafileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dlYear
        '
        Me.dlYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dlYear.FormattingEnabled = True
        Me.dlYear.Items.AddRange(New Object() {"2007", "2008", "2009", "2010", "2011", "2012", "2013"})
        Me.dlYear.Location = New System.Drawing.Point(233, 31)
        Me.dlYear.Name = "dlYear"
        Me.dlYear.Size = New System.Drawing.Size(70, 21)
        Me.dlYear.TabIndex = 29
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.BackColor = System.Drawing.Color.Transparent
        Me.lblYear.Location = New System.Drawing.Point(195, 34)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(32, 13)
        Me.lblYear.TabIndex = 30
        Me.lblYear.Text = "Year:"
        '
        'lblYTDSubTotal
        '
        Me.lblYTDSubTotal.AutoSize = True
        Me.lblYTDSubTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSubTotal.Location = New System.Drawing.Point(65, 80)
        Me.lblYTDSubTotal.Name = "lblYTDSubTotal"
        Me.lblYTDSubTotal.Size = New System.Drawing.Size(81, 13)
        Me.lblYTDSubTotal.TabIndex = 31
        Me.lblYTDSubTotal.Text = "YTD Sub Total:"
        '
        'lblYTDTax
        '
        Me.lblYTDTax.AutoSize = True
        Me.lblYTDTax.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDTax.Location = New System.Drawing.Point(93, 106)
        Me.lblYTDTax.Name = "lblYTDTax"
        Me.lblYTDTax.Size = New System.Drawing.Size(53, 13)
        Me.lblYTDTax.TabIndex = 32
        Me.lblYTDTax.Text = "YTD Tax:"
        '
        'lblYTDTotal
        '
        Me.lblYTDTotal.AutoSize = True
        Me.lblYTDTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDTotal.Location = New System.Drawing.Point(87, 158)
        Me.lblYTDTotal.Name = "lblYTDTotal"
        Me.lblYTDTotal.Size = New System.Drawing.Size(59, 13)
        Me.lblYTDTotal.TabIndex = 33
        Me.lblYTDTotal.Text = "YTD Total:"
        '
        'txtYTDSubTotal
        '
        Me.txtYTDSubTotal.Location = New System.Drawing.Point(175, 77)
        Me.txtYTDSubTotal.Name = "txtYTDSubTotal"
        Me.txtYTDSubTotal.ReadOnly = True
        Me.txtYTDSubTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtYTDSubTotal.TabIndex = 34
        '
        'txtYTDTax
        '
        Me.txtYTDTax.Location = New System.Drawing.Point(175, 103)
        Me.txtYTDTax.Name = "txtYTDTax"
        Me.txtYTDTax.ReadOnly = True
        Me.txtYTDTax.Size = New System.Drawing.Size(100, 20)
        Me.txtYTDTax.TabIndex = 35
        '
        'txtYTDTotal
        '
        Me.txtYTDTotal.Location = New System.Drawing.Point(175, 155)
        Me.txtYTDTotal.Name = "txtYTDTotal"
        Me.txtYTDTotal.ReadOnly = True
        Me.txtYTDTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtYTDTotal.TabIndex = 36
        '
        'txtYTDOrderPF
        '
        Me.txtYTDOrderPF.Location = New System.Drawing.Point(175, 129)
        Me.txtYTDOrderPF.Name = "txtYTDOrderPF"
        Me.txtYTDOrderPF.ReadOnly = True
        Me.txtYTDOrderPF.Size = New System.Drawing.Size(100, 20)
        Me.txtYTDOrderPF.TabIndex = 39
        '
        'lblYTDOPF
        '
        Me.lblYTDOPF.AutoSize = True
        Me.lblYTDOPF.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDOPF.Location = New System.Drawing.Point(9, 132)
        Me.lblYTDOPF.Name = "lblYTDOPF"
        Me.lblYTDOPF.Size = New System.Drawing.Size(137, 13)
        Me.lblYTDOPF.TabIndex = 38
        Me.lblYTDOPF.Text = "YTD Order Processing Fee:"
        '
        'TblEarningsTableAdapter
        '
        Me.TblEarningsTableAdapter.ClearBeforeFill = True
        '
        'frmSalesCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(322, 195)
        Me.Controls.Add(Me.txtYTDOrderPF)
        Me.Controls.Add(Me.lblYTDOPF)
        Me.Controls.Add(Me.dgEarnings)
        Me.Controls.Add(Me.dlYear)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.txtYTDSubTotal)
        Me.Controls.Add(Me.txtYTDTotal)
        Me.Controls.Add(Me.txtYTDTax)
        Me.Controls.Add(Me.lblYTDTotal)
        Me.Controls.Add(Me.lblYTDTax)
        Me.Controls.Add(Me.lblYTDSubTotal)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sales Calculator"
        Me.Controls.SetChildIndex(Me.lblYTDSubTotal, 0)
        Me.Controls.SetChildIndex(Me.lblYTDTax, 0)
        Me.Controls.SetChildIndex(Me.lblYTDTotal, 0)
        Me.Controls.SetChildIndex(Me.txtYTDTax, 0)
        Me.Controls.SetChildIndex(Me.txtYTDTotal, 0)
        Me.Controls.SetChildIndex(Me.txtYTDSubTotal, 0)
        Me.Controls.SetChildIndex(Me.lblYear, 0)
        Me.Controls.SetChildIndex(Me.dlYear, 0)
        Me.Controls.SetChildIndex(Me.dgEarnings, 0)
        Me.Controls.SetChildIndex(Me.lblYTDOPF, 0)
        Me.Controls.SetChildIndex(Me.txtYTDOrderPF, 0)
        CType(Me.dgEarnings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEarningsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgEarnings As System.Windows.Forms.DataGridView
    Friend WithEvents TblEarningsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents TblEarningsTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblEarningsTableAdapter
    Friend WithEvents dlYear As System.Windows.Forms.ComboBox
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents lblYTDSubTotal As System.Windows.Forms.Label
    Friend WithEvents lblYTDTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDTotal As System.Windows.Forms.Label
    Friend WithEvents txtYTDSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtYTDTax As System.Windows.Forms.TextBox
    Friend WithEvents txtYTDTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtYTDOrderPF As System.Windows.Forms.TextBox
    Friend WithEvents lblYTDOPF As System.Windows.Forms.Label
    Friend WithEvents ClmCampaignDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmYearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmSubTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmTaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmOrderProcessingFeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
