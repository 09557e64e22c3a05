<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintQue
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintQue))
        Me.dgOrders = New System.Windows.Forms.DataGridView
        Me.ClmGUIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmOrderPKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClmDateAndTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmCampaign = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblPrintQueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet
        Me.TblPrintQueTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblPrintQueTableAdapter
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdRemoveSelected = New System.Windows.Forms.Button
        Me.cmdClearQue = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.prntDocument = New System.Drawing.Printing.PrintDocument
        Me.UcPreviewOrder1 = New JaldeNo.ucPreviewOrder
        CType(Me.dgOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPrintQueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgOrders
        '
        Me.dgOrders.AllowUserToAddRows = False
        Me.dgOrders.AllowUserToDeleteRows = False
        Me.dgOrders.AllowUserToResizeColumns = False
        Me.dgOrders.AllowUserToResizeRows = False
        Me.dgOrders.AutoGenerateColumns = False
        Me.dgOrders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgOrders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClmGUIDDataGridViewTextBoxColumn, Me.ClmOrderPKDataGridViewTextBoxColumn, Me.ClmDescriptionDataGridViewTextBoxColumn, Me.ClmDateAndTimeDataGridViewTextBoxColumn, Me.clmName, Me.clmLocation, Me.clmCampaign})
        Me.dgOrders.DataSource = Me.TblPrintQueBindingSource
        Me.dgOrders.Location = New System.Drawing.Point(12, 34)
        Me.dgOrders.MultiSelect = False
        Me.dgOrders.Name = "dgOrders"
        Me.dgOrders.ReadOnly = True
        Me.dgOrders.RowHeadersVisible = False
        Me.dgOrders.Size = New System.Drawing.Size(279, 430)
        Me.dgOrders.TabIndex = 9
        '
        'ClmGUIDDataGridViewTextBoxColumn
        '
        Me.ClmGUIDDataGridViewTextBoxColumn.DataPropertyName = "clmGUID"
        Me.ClmGUIDDataGridViewTextBoxColumn.HeaderText = "clmGUID"
        Me.ClmGUIDDataGridViewTextBoxColumn.Name = "ClmGUIDDataGridViewTextBoxColumn"
        Me.ClmGUIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmGUIDDataGridViewTextBoxColumn.Visible = False
        '
        'ClmOrderPKDataGridViewTextBoxColumn
        '
        Me.ClmOrderPKDataGridViewTextBoxColumn.DataPropertyName = "clmOrderPK"
        Me.ClmOrderPKDataGridViewTextBoxColumn.HeaderText = "clmOrderPK"
        Me.ClmOrderPKDataGridViewTextBoxColumn.Name = "ClmOrderPKDataGridViewTextBoxColumn"
        Me.ClmOrderPKDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmOrderPKDataGridViewTextBoxColumn.Visible = False
        '
        'ClmDescriptionDataGridViewTextBoxColumn
        '
        Me.ClmDescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClmDescriptionDataGridViewTextBoxColumn.DataPropertyName = "clmDescription"
        Me.ClmDescriptionDataGridViewTextBoxColumn.HeaderText = "Order Description"
        Me.ClmDescriptionDataGridViewTextBoxColumn.MaxInputLength = 150
        Me.ClmDescriptionDataGridViewTextBoxColumn.Name = "ClmDescriptionDataGridViewTextBoxColumn"
        Me.ClmDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClmDateAndTimeDataGridViewTextBoxColumn
        '
        Me.ClmDateAndTimeDataGridViewTextBoxColumn.DataPropertyName = "clmDateAndTime"
        Me.ClmDateAndTimeDataGridViewTextBoxColumn.HeaderText = "clmDateAndTime"
        Me.ClmDateAndTimeDataGridViewTextBoxColumn.Name = "ClmDateAndTimeDataGridViewTextBoxColumn"
        Me.ClmDateAndTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClmDateAndTimeDataGridViewTextBoxColumn.Visible = False
        '
        'clmName
        '
        Me.clmName.DataPropertyName = "clmName"
        Me.clmName.HeaderText = "clmName"
        Me.clmName.Name = "clmName"
        Me.clmName.ReadOnly = True
        Me.clmName.Visible = False
        '
        'clmLocation
        '
        Me.clmLocation.DataPropertyName = "clmLocation"
        Me.clmLocation.HeaderText = "clmLocation"
        Me.clmLocation.Name = "clmLocation"
        Me.clmLocation.ReadOnly = True
        Me.clmLocation.Visible = False
        '
        'clmCampaign
        '
        Me.clmCampaign.DataPropertyName = "clmCampaign"
        Me.clmCampaign.HeaderText = "clmCampaign"
        Me.clmCampaign.Name = "clmCampaign"
        Me.clmCampaign.ReadOnly = True
        Me.clmCampaign.Visible = False
        '
        'TblPrintQueBindingSource
        '
        Me.TblPrintQueBindingSource.DataMember = "tblPrintQue"
        Me.TblPrintQueBindingSource.DataSource = Me.DatafileDataSet
        '
        'DatafileDataSet
        '
        Me.DatafileDataSet.DataSetName = "datafileDataSet"
        Me.DatafileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPrintQueTableAdapter
        '
        Me.TblPrintQueTableAdapter.ClearBeforeFill = True
        '
        'cmdPrint
        '
        Me.cmdPrint.BackgroundImage = CType(resources.GetObject("cmdPrint.BackgroundImage"), System.Drawing.Image)
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.White
        Me.cmdPrint.Location = New System.Drawing.Point(354, 435)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(144, 29)
        Me.cmdPrint.TabIndex = 24
        Me.cmdPrint.Text = "Print All"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdRemoveSelected
        '
        Me.cmdRemoveSelected.BackgroundImage = CType(resources.GetObject("cmdRemoveSelected.BackgroundImage"), System.Drawing.Image)
        Me.cmdRemoveSelected.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRemoveSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveSelected.ForeColor = System.Drawing.Color.White
        Me.cmdRemoveSelected.Location = New System.Drawing.Point(504, 435)
        Me.cmdRemoveSelected.Name = "cmdRemoveSelected"
        Me.cmdRemoveSelected.Size = New System.Drawing.Size(144, 29)
        Me.cmdRemoveSelected.TabIndex = 25
        Me.cmdRemoveSelected.Text = "Remove Selected"
        Me.cmdRemoveSelected.UseVisualStyleBackColor = True
        '
        'cmdClearQue
        '
        Me.cmdClearQue.BackgroundImage = CType(resources.GetObject("cmdClearQue.BackgroundImage"), System.Drawing.Image)
        Me.cmdClearQue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClearQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearQue.ForeColor = System.Drawing.Color.White
        Me.cmdClearQue.Location = New System.Drawing.Point(654, 435)
        Me.cmdClearQue.Name = "cmdClearQue"
        Me.cmdClearQue.Size = New System.Drawing.Size(144, 29)
        Me.cmdClearQue.TabIndex = 26
        Me.cmdClearQue.Text = "Clear All"
        Me.cmdClearQue.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.BackgroundImage = CType(resources.GetObject("cmdClose.BackgroundImage"), System.Drawing.Image)
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.White
        Me.cmdClose.Location = New System.Drawing.Point(804, 435)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(144, 29)
        Me.cmdClose.TabIndex = 27
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'prntDocument
        '
        Me.prntDocument.DocumentName = "ValleVik Receipts"
        '
        'UcPreviewOrder1
        '
        Me.UcPreviewOrder1.BackColor = System.Drawing.Color.Transparent
        Me.UcPreviewOrder1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPreviewOrder1.Location = New System.Drawing.Point(294, 34)
        Me.UcPreviewOrder1.Name = "UcPreviewOrder1"
        Me.UcPreviewOrder1.Size = New System.Drawing.Size(654, 391)
        Me.UcPreviewOrder1.TabIndex = 28
        '
        'frmPrintQue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(960, 473)
        Me.Controls.Add(Me.UcPreviewOrder1)
        Me.Controls.Add(Me.dgOrders)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdRemoveSelected)
        Me.Controls.Add(Me.cmdClearQue)
        Me.Controls.Add(Me.cmdPrint)
        Me.MaximizeBox = False
        Me.Name = "frmPrintQue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Que"
        Me.Controls.SetChildIndex(Me.cmdPrint, 0)
        Me.Controls.SetChildIndex(Me.cmdClearQue, 0)
        Me.Controls.SetChildIndex(Me.cmdRemoveSelected, 0)
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.dgOrders, 0)
        Me.Controls.SetChildIndex(Me.UcPreviewOrder1, 0)
        CType(Me.dgOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPrintQueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgOrders As System.Windows.Forms.DataGridView
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents TblPrintQueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPrintQueTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblPrintQueTableAdapter
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdRemoveSelected As System.Windows.Forms.Button
    Friend WithEvents cmdClearQue As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents prntDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents UcPreviewOrder1 As JaldeNo.ucPreviewOrder
    Friend WithEvents ClmGUIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmOrderPKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClmDateAndTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmCampaign As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
