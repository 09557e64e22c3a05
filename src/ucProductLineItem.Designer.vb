<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProductLineItem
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
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.txtProdID = New System.Windows.Forms.TextBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tmrCheckBrowserComplete = New System.Windows.Forms.Timer(Me.components)
        Me.txtQuantity = New System.Windows.Forms.TextBox
        Me.lblX = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.lblEqual = New System.Windows.Forms.Label
        Me.pbProgress = New System.Windows.Forms.ProgressBar
        Me.txtPage = New System.Windows.Forms.TextBox
        Me.chkTax = New System.Windows.Forms.CheckBox
        Me.bsProducts = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet1 = New JaldeNo.datafileDataSet
        Me.TblProductsTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblProductsTableAdapter
        CType(Me.bsProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(392, 3)
        Me.txtPrice.MaxLength = 10
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(57, 20)
        Me.txtPrice.TabIndex = 3
        '
        'txtProdID
        '
        Me.txtProdID.Location = New System.Drawing.Point(38, 3)
        Me.txtProdID.MaxLength = 25
        Me.txtProdID.Name = "txtProdID"
        Me.txtProdID.Size = New System.Drawing.Size(51, 20)
        Me.txtProdID.TabIndex = 1
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(95, 3)
        Me.txtDescription.MaxLength = 125
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(291, 20)
        Me.txtDescription.TabIndex = 2
        '
        'tmrCheckBrowserComplete
        '
        Me.tmrCheckBrowserComplete.Interval = 250
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(475, 3)
        Me.txtQuantity.MaxLength = 2
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(27, 20)
        Me.txtQuantity.TabIndex = 4
        Me.txtQuantity.Text = "1"
        Me.txtQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Location = New System.Drawing.Point(455, 6)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(14, 13)
        Me.lblX.TabIndex = 27
        Me.lblX.Text = "X"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(528, 3)
        Me.txtTotal.MaxLength = 2
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(51, 20)
        Me.txtTotal.TabIndex = 5
        '
        'lblEqual
        '
        Me.lblEqual.AutoSize = True
        Me.lblEqual.Location = New System.Drawing.Point(508, 6)
        Me.lblEqual.Name = "lblEqual"
        Me.lblEqual.Size = New System.Drawing.Size(13, 13)
        Me.lblEqual.TabIndex = 29
        Me.lblEqual.Text = "="
        '
        'pbProgress
        '
        Me.pbProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbProgress.Location = New System.Drawing.Point(635, 3)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(30, 20)
        Me.pbProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbProgress.TabIndex = 30
        Me.pbProgress.Visible = False
        '
        'txtPage
        '
        Me.txtPage.Location = New System.Drawing.Point(3, 3)
        Me.txtPage.MaxLength = 3
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Size = New System.Drawing.Size(29, 20)
        Me.txtPage.TabIndex = 31
        '
        'chkTax
        '
        Me.chkTax.AutoSize = True
        Me.chkTax.Checked = True
        Me.chkTax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTax.Location = New System.Drawing.Point(585, 5)
        Me.chkTax.Name = "chkTax"
        Me.chkTax.Size = New System.Drawing.Size(44, 17)
        Me.chkTax.TabIndex = 32
        Me.chkTax.Text = "Tax"
        Me.chkTax.UseVisualStyleBackColor = True
        '
        'bsProducts
        '
        Me.bsProducts.DataMember = "tblProducts"
        Me.bsProducts.DataSource = Me.DatafileDataSet1
        '
        'DatafileDataSet1
        '
        Me.DatafileDataSet1.DataSetName = "datafileDataSet"
        Me.DatafileDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblProductsTableAdapter
        '
        Me.TblProductsTableAdapter.ClearBeforeFill = True
        '
        'ucProductLineItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.chkTax)
        Me.Controls.Add(Me.txtPage)
        Me.Controls.Add(Me.pbProgress)
        Me.Controls.Add(Me.lblEqual)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtProdID)
        Me.Controls.Add(Me.txtDescription)
        Me.Name = "ucProductLineItem"
        Me.Size = New System.Drawing.Size(669, 27)
        CType(Me.bsProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtProdID As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tmrCheckBrowserComplete As System.Windows.Forms.Timer
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblEqual As System.Windows.Forms.Label
    Friend WithEvents pbProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents DatafileDataSet1 As JaldeNo.datafileDataSet
    Friend WithEvents bsProducts As System.Windows.Forms.BindingSource
    Friend WithEvents TblProductsTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblProductsTableAdapter
    Friend WithEvents txtPage As System.Windows.Forms.TextBox
    Friend WithEvents chkTax As System.Windows.Forms.CheckBox

End Class
