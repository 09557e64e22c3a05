<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.chkAutoLookup = New System.Windows.Forms.CheckBox
        Me.gbIntelligentOptions = New System.Windows.Forms.GroupBox
        Me.gbOrders = New System.Windows.Forms.GroupBox
        Me.txtOPF = New System.Windows.Forms.TextBox
        Me.lblOrderPF = New System.Windows.Forms.Label
        Me.lblTaxRate = New System.Windows.Forms.Label
        Me.txtTaxRate = New System.Windows.Forms.TextBox
        Me.gbNotes = New System.Windows.Forms.GroupBox
        Me.dgNotes = New System.Windows.Forms.DataGridView
        Me.clmDefaultNote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdSave = New System.Windows.Forms.Button
        Me.gbMyInfo = New System.Windows.Forms.GroupBox
        Me.chkDisplayOnReciept = New System.Windows.Forms.CheckBox
        Me.txtRepPhone = New System.Windows.Forms.TextBox
        Me.lblRepName = New System.Windows.Forms.Label
        Me.lblRepPhone = New System.Windows.Forms.Label
        Me.txtRepName = New System.Windows.Forms.TextBox
        Me.gbSaveOptions = New System.Windows.Forms.GroupBox
        Me.chkCloseOrderOnSave = New System.Windows.Forms.CheckBox
        Me.chkPromptBeforeClose = New System.Windows.Forms.CheckBox
        Me.chkAddToPrintQue = New System.Windows.Forms.CheckBox
        Me.gbIntelligentOptions.SuspendLayout()
        Me.gbOrders.SuspendLayout()
        Me.gbNotes.SuspendLayout()
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMyInfo.SuspendLayout()
        Me.gbSaveOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkAutoLookup
        '
        Me.chkAutoLookup.AutoSize = True
        Me.chkAutoLookup.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoLookup.Location = New System.Drawing.Point(20, 19)
        Me.chkAutoLookup.Name = "chkAutoLookup"
        Me.chkAutoLookup.Size = New System.Drawing.Size(173, 17)
        Me.chkAutoLookup.TabIndex = 9
        Me.chkAutoLookup.Text = "Automatically look up products."
        Me.chkAutoLookup.UseVisualStyleBackColor = False
        '
        'gbIntelligentOptions
        '
        Me.gbIntelligentOptions.BackColor = System.Drawing.Color.Transparent
        Me.gbIntelligentOptions.Controls.Add(Me.chkAutoLookup)
        Me.gbIntelligentOptions.Location = New System.Drawing.Point(12, 225)
        Me.gbIntelligentOptions.Name = "gbIntelligentOptions"
        Me.gbIntelligentOptions.Size = New System.Drawing.Size(333, 48)
        Me.gbIntelligentOptions.TabIndex = 10
        Me.gbIntelligentOptions.TabStop = False
        Me.gbIntelligentOptions.Text = "Intelligent Options"
        '
        'gbOrders
        '
        Me.gbOrders.BackColor = System.Drawing.Color.Transparent
        Me.gbOrders.Controls.Add(Me.txtOPF)
        Me.gbOrders.Controls.Add(Me.lblOrderPF)
        Me.gbOrders.Controls.Add(Me.lblTaxRate)
        Me.gbOrders.Controls.Add(Me.txtTaxRate)
        Me.gbOrders.Location = New System.Drawing.Point(12, 34)
        Me.gbOrders.Name = "gbOrders"
        Me.gbOrders.Size = New System.Drawing.Size(214, 77)
        Me.gbOrders.TabIndex = 11
        Me.gbOrders.TabStop = False
        Me.gbOrders.Text = "Order Related"
        '
        'txtOPF
        '
        Me.txtOPF.Location = New System.Drawing.Point(135, 45)
        Me.txtOPF.Name = "txtOPF"
        Me.txtOPF.Size = New System.Drawing.Size(58, 20)
        Me.txtOPF.TabIndex = 14
        '
        'lblOrderPF
        '
        Me.lblOrderPF.AutoSize = True
        Me.lblOrderPF.Location = New System.Drawing.Point(17, 48)
        Me.lblOrderPF.Name = "lblOrderPF"
        Me.lblOrderPF.Size = New System.Drawing.Size(112, 13)
        Me.lblOrderPF.TabIndex = 13
        Me.lblOrderPF.Text = "Order Processing Fee:"
        '
        'lblTaxRate
        '
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.Location = New System.Drawing.Point(75, 22)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(54, 13)
        Me.lblTaxRate.TabIndex = 12
        Me.lblTaxRate.Text = "Tax Rate:"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Location = New System.Drawing.Point(135, 19)
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(58, 20)
        Me.txtTaxRate.TabIndex = 12
        '
        'gbNotes
        '
        Me.gbNotes.BackColor = System.Drawing.Color.Transparent
        Me.gbNotes.Controls.Add(Me.dgNotes)
        Me.gbNotes.Location = New System.Drawing.Point(232, 34)
        Me.gbNotes.Name = "gbNotes"
        Me.gbNotes.Size = New System.Drawing.Size(333, 77)
        Me.gbNotes.TabIndex = 24
        Me.gbNotes.TabStop = False
        Me.gbNotes.Text = "Default Note"
        '
        'dgNotes
        '
        Me.dgNotes.AllowUserToAddRows = False
        Me.dgNotes.AllowUserToResizeColumns = False
        Me.dgNotes.AllowUserToResizeRows = False
        Me.dgNotes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNotes.ColumnHeadersVisible = False
        Me.dgNotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmDefaultNote})
        Me.dgNotes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgNotes.Location = New System.Drawing.Point(18, 19)
        Me.dgNotes.Name = "dgNotes"
        Me.dgNotes.RowHeadersVisible = False
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.dgNotes.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgNotes.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNotes.RowTemplate.Height = 50
        Me.dgNotes.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgNotes.Size = New System.Drawing.Size(299, 49)
        Me.dgNotes.TabIndex = 0
        '
        'clmDefaultNote
        '
        Me.clmDefaultNote.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmDefaultNote.HeaderText = "Default Note"
        Me.clmDefaultNote.MaxInputLength = 125
        Me.clmDefaultNote.Name = "clmDefaultNote"
        '
        'cmdSave
        '
        Me.cmdSave.BackgroundImage = CType(resources.GetObject("cmdSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.White
        Me.cmdSave.Location = New System.Drawing.Point(486, 244)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(79, 29)
        Me.cmdSave.TabIndex = 25
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'gbMyInfo
        '
        Me.gbMyInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbMyInfo.Controls.Add(Me.chkDisplayOnReciept)
        Me.gbMyInfo.Controls.Add(Me.txtRepPhone)
        Me.gbMyInfo.Controls.Add(Me.lblRepName)
        Me.gbMyInfo.Controls.Add(Me.lblRepPhone)
        Me.gbMyInfo.Controls.Add(Me.txtRepName)
        Me.gbMyInfo.Location = New System.Drawing.Point(12, 117)
        Me.gbMyInfo.Name = "gbMyInfo"
        Me.gbMyInfo.Size = New System.Drawing.Size(333, 102)
        Me.gbMyInfo.TabIndex = 25
        Me.gbMyInfo.TabStop = False
        Me.gbMyInfo.Text = "My Information"
        '
        'chkDisplayOnReciept
        '
        Me.chkDisplayOnReciept.AutoSize = True
        Me.chkDisplayOnReciept.BackColor = System.Drawing.Color.Transparent
        Me.chkDisplayOnReciept.Location = New System.Drawing.Point(199, 56)
        Me.chkDisplayOnReciept.Name = "chkDisplayOnReciept"
        Me.chkDisplayOnReciept.Size = New System.Drawing.Size(117, 17)
        Me.chkDisplayOnReciept.TabIndex = 10
        Me.chkDisplayOnReciept.Text = "Display On Receipt"
        Me.chkDisplayOnReciept.UseVisualStyleBackColor = False
        '
        'txtRepPhone
        '
        Me.txtRepPhone.Location = New System.Drawing.Point(61, 54)
        Me.txtRepPhone.MaxLength = 15
        Me.txtRepPhone.Name = "txtRepPhone"
        Me.txtRepPhone.Size = New System.Drawing.Size(121, 20)
        Me.txtRepPhone.TabIndex = 18
        '
        'lblRepName
        '
        Me.lblRepName.AutoSize = True
        Me.lblRepName.Location = New System.Drawing.Point(17, 31)
        Me.lblRepName.Name = "lblRepName"
        Me.lblRepName.Size = New System.Drawing.Size(38, 13)
        Me.lblRepName.TabIndex = 15
        Me.lblRepName.Text = "Name:"
        '
        'lblRepPhone
        '
        Me.lblRepPhone.AutoSize = True
        Me.lblRepPhone.Location = New System.Drawing.Point(14, 57)
        Me.lblRepPhone.Name = "lblRepPhone"
        Me.lblRepPhone.Size = New System.Drawing.Size(41, 13)
        Me.lblRepPhone.TabIndex = 17
        Me.lblRepPhone.Text = "Phone:"
        '
        'txtRepName
        '
        Me.txtRepName.Location = New System.Drawing.Point(61, 28)
        Me.txtRepName.MaxLength = 40
        Me.txtRepName.Name = "txtRepName"
        Me.txtRepName.Size = New System.Drawing.Size(255, 20)
        Me.txtRepName.TabIndex = 16
        '
        'gbSaveOptions
        '
        Me.gbSaveOptions.BackColor = System.Drawing.Color.Transparent
        Me.gbSaveOptions.Controls.Add(Me.chkAddToPrintQue)
        Me.gbSaveOptions.Controls.Add(Me.chkPromptBeforeClose)
        Me.gbSaveOptions.Controls.Add(Me.chkCloseOrderOnSave)
        Me.gbSaveOptions.Location = New System.Drawing.Point(351, 117)
        Me.gbSaveOptions.Name = "gbSaveOptions"
        Me.gbSaveOptions.Size = New System.Drawing.Size(214, 102)
        Me.gbSaveOptions.TabIndex = 26
        Me.gbSaveOptions.TabStop = False
        Me.gbSaveOptions.Text = "Save Options"
        '
        'chkCloseOrderOnSave
        '
        Me.chkCloseOrderOnSave.AutoSize = True
        Me.chkCloseOrderOnSave.BackColor = System.Drawing.Color.Transparent
        Me.chkCloseOrderOnSave.Location = New System.Drawing.Point(20, 22)
        Me.chkCloseOrderOnSave.Name = "chkCloseOrderOnSave"
        Me.chkCloseOrderOnSave.Size = New System.Drawing.Size(120, 17)
        Me.chkCloseOrderOnSave.TabIndex = 9
        Me.chkCloseOrderOnSave.Text = "Close order on save"
        Me.chkCloseOrderOnSave.UseVisualStyleBackColor = False
        '
        'chkPromptBeforeClose
        '
        Me.chkPromptBeforeClose.AutoSize = True
        Me.chkPromptBeforeClose.BackColor = System.Drawing.Color.Transparent
        Me.chkPromptBeforeClose.Location = New System.Drawing.Point(20, 45)
        Me.chkPromptBeforeClose.Name = "chkPromptBeforeClose"
        Me.chkPromptBeforeClose.Size = New System.Drawing.Size(128, 17)
        Me.chkPromptBeforeClose.TabIndex = 10
        Me.chkPromptBeforeClose.Text = "Prompt before closing"
        Me.chkPromptBeforeClose.UseVisualStyleBackColor = False
        '
        'chkAddToPrintQue
        '
        Me.chkAddToPrintQue.AutoSize = True
        Me.chkAddToPrintQue.BackColor = System.Drawing.Color.Transparent
        Me.chkAddToPrintQue.Location = New System.Drawing.Point(20, 68)
        Me.chkAddToPrintQue.Name = "chkAddToPrintQue"
        Me.chkAddToPrintQue.Size = New System.Drawing.Size(142, 17)
        Me.chkAddToPrintQue.TabIndex = 11
        Me.chkAddToPrintQue.Text = "Add to print que on save"
        Me.chkAddToPrintQue.UseVisualStyleBackColor = False
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(584, 290)
        Me.Controls.Add(Me.gbNotes)
        Me.Controls.Add(Me.gbOrders)
        Me.Controls.Add(Me.gbMyInfo)
        Me.Controls.Add(Me.gbSaveOptions)
        Me.Controls.Add(Me.gbIntelligentOptions)
        Me.Controls.Add(Me.cmdSave)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.gbIntelligentOptions, 0)
        Me.Controls.SetChildIndex(Me.gbSaveOptions, 0)
        Me.Controls.SetChildIndex(Me.gbMyInfo, 0)
        Me.Controls.SetChildIndex(Me.gbOrders, 0)
        Me.Controls.SetChildIndex(Me.gbNotes, 0)
        Me.gbIntelligentOptions.ResumeLayout(False)
        Me.gbIntelligentOptions.PerformLayout()
        Me.gbOrders.ResumeLayout(False)
        Me.gbOrders.PerformLayout()
        Me.gbNotes.ResumeLayout(False)
        CType(Me.dgNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMyInfo.ResumeLayout(False)
        Me.gbMyInfo.PerformLayout()
        Me.gbSaveOptions.ResumeLayout(False)
        Me.gbSaveOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkAutoLookup As System.Windows.Forms.CheckBox
    Friend WithEvents gbIntelligentOptions As System.Windows.Forms.GroupBox
    Friend WithEvents gbOrders As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrderPF As System.Windows.Forms.Label
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtOPF As System.Windows.Forms.TextBox
    Friend WithEvents gbNotes As System.Windows.Forms.GroupBox
    Friend WithEvents dgNotes As System.Windows.Forms.DataGridView
    Friend WithEvents clmDefaultNote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents gbMyInfo As System.Windows.Forms.GroupBox
    Friend WithEvents chkDisplayOnReciept As System.Windows.Forms.CheckBox
    Friend WithEvents txtRepPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblRepName As System.Windows.Forms.Label
    Friend WithEvents lblRepPhone As System.Windows.Forms.Label
    Friend WithEvents txtRepName As System.Windows.Forms.TextBox
    Friend WithEvents gbSaveOptions As System.Windows.Forms.GroupBox
    Friend WithEvents chkCloseOrderOnSave As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddToPrintQue As System.Windows.Forms.CheckBox
    Friend WithEvents chkPromptBeforeClose As System.Windows.Forms.CheckBox
End Class
