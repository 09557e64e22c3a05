<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustManagement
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
        Me.lbCustomers = New System.Windows.Forms.ListBox()
        Me.TblCustomerInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatafileDataSet = New JaldeNo.datafileDataSet()
        Me.TblCustomerInfoTableAdapter = New JaldeNo.datafileDataSetTableAdapters.tblCustomerInfoTableAdapter()
        Me.gbCInfo = New System.Windows.Forms.GroupBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.txtStreet = New System.Windows.Forms.TextBox()
        Me.lblStreet = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.txtPhone1 = New System.Windows.Forms.TextBox()
        Me.lblPhone1 = New System.Windows.Forms.Label()
        Me.txtPhone2 = New System.Windows.Forms.TextBox()
        Me.lblPhone2 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.chkActive = New System.Windows.Forms.CheckBox()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.TblCustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbCustomers
        '
        Me.lbCustomers.DataSource = Me.TblCustomerInfoBindingSource
        Me.lbCustomers.DisplayMember = "clmCustomerName"
        Me.lbCustomers.FormattingEnabled = True
        Me.lbCustomers.Location = New System.Drawing.Point(33, 40)
        Me.lbCustomers.Name = "lbCustomers"
        Me.lbCustomers.Size = New System.Drawing.Size(224, 368)
        Me.lbCustomers.TabIndex = 0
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
        'TblCustomerInfoTableAdapter
        '
        Me.TblCustomerInfoTableAdapter.ClearBeforeFill = True
        '
        'gbCInfo
        '
        Me.gbCInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbCInfo.Controls.Add(Me.lblName)
        Me.gbCInfo.Controls.Add(Me.txtName)
        Me.gbCInfo.Controls.Add(Me.lblLocation)
        Me.gbCInfo.Controls.Add(Me.txtLocation)
        Me.gbCInfo.Controls.Add(Me.lblStreet)
        Me.gbCInfo.Controls.Add(Me.txtStreet)
        Me.gbCInfo.Controls.Add(Me.lblCity)
        Me.gbCInfo.Controls.Add(Me.txtCity)
        Me.gbCInfo.Controls.Add(Me.lblState)
        Me.gbCInfo.Controls.Add(Me.txtState)
        Me.gbCInfo.Controls.Add(Me.lblZip)
        Me.gbCInfo.Controls.Add(Me.txtZip)
        Me.gbCInfo.Controls.Add(Me.lblPhone1)
        Me.gbCInfo.Controls.Add(Me.txtPhone1)
        Me.gbCInfo.Controls.Add(Me.lblPhone2)
        Me.gbCInfo.Controls.Add(Me.txtPhone2)
        Me.gbCInfo.Controls.Add(Me.lblEmail)
        Me.gbCInfo.Controls.Add(Me.txtEmail)
        Me.gbCInfo.Controls.Add(Me.lblNotes)
        Me.gbCInfo.Controls.Add(Me.txtNotes)
        Me.gbCInfo.Controls.Add(Me.chkActive)
        Me.gbCInfo.Location = New System.Drawing.Point(280, 34)
        Me.gbCInfo.Name = "gbCInfo"
        Me.gbCInfo.Size = New System.Drawing.Size(330, 374)
        Me.gbCInfo.TabIndex = 1
        Me.gbCInfo.TabStop = False
        Me.gbCInfo.Text = "Customer Information"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(10, 22)
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "Name:"
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtName.Location = New System.Drawing.Point(70, 19)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(245, 20)
        Me.txtName.TabIndex = 0
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Location = New System.Drawing.Point(10, 48)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Text = "Location:"
        '
        'txtLocation
        '
        Me.txtLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerLocaion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtLocation.Location = New System.Drawing.Point(70, 45)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(245, 20)
        Me.txtLocation.TabIndex = 1
        '
        'lblStreet
        '
        Me.lblStreet.AutoSize = True
        Me.lblStreet.Location = New System.Drawing.Point(10, 74)
        Me.lblStreet.Name = "lblStreet"
        Me.lblStreet.Text = "Street:"
        '
        'txtStreet
        '
        Me.txtStreet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerStreet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtStreet.Location = New System.Drawing.Point(70, 71)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(245, 20)
        Me.txtStreet.TabIndex = 2
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(10, 100)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Text = "City:"
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerCity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCity.Location = New System.Drawing.Point(70, 97)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(245, 20)
        Me.txtCity.TabIndex = 3
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(10, 126)
        Me.lblState.Name = "lblState"
        Me.lblState.Text = "State:"
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtState.Location = New System.Drawing.Point(70, 123)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(245, 20)
        Me.txtState.TabIndex = 4
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.Location = New System.Drawing.Point(10, 152)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Text = "Zip:"
        '
        'txtZip
        '
        Me.txtZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerZip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtZip.Location = New System.Drawing.Point(70, 149)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(245, 20)
        Me.txtZip.TabIndex = 5
        '
        'lblPhone1
        '
        Me.lblPhone1.AutoSize = True
        Me.lblPhone1.Location = New System.Drawing.Point(10, 178)
        Me.lblPhone1.Name = "lblPhone1"
        Me.lblPhone1.Text = "Phone 1:"
        '
        'txtPhone1
        '
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerPhone1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone1.Location = New System.Drawing.Point(70, 175)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(245, 20)
        Me.txtPhone1.TabIndex = 6
        '
        'lblPhone2
        '
        Me.lblPhone2.AutoSize = True
        Me.lblPhone2.Location = New System.Drawing.Point(10, 204)
        Me.lblPhone2.Name = "lblPhone2"
        Me.lblPhone2.Text = "Phone 2:"
        '
        'txtPhone2
        '
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerPhone2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone2.Location = New System.Drawing.Point(70, 201)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(245, 20)
        Me.txtPhone2.TabIndex = 7
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(10, 230)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Text = "Email:"
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerEmail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.Location = New System.Drawing.Point(70, 227)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(245, 20)
        Me.txtEmail.TabIndex = 8
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(10, 256)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCustomerInfoBindingSource, "clmCustomerNotes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNotes.Location = New System.Drawing.Point(70, 253)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(245, 100)
        Me.txtNotes.TabIndex = 9
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblCustomerInfoBindingSource, "clmCustomerActive", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkActive.Location = New System.Drawing.Point(70, 359)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.TabIndex = 10
        Me.chkActive.Text = "Active"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(391, 415)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(69, 21)
        Me.cmdAdd.TabIndex = 2
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(466, 415)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(69, 21)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(541, 415)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(69, 21)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmCustManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(642, 448)
        Me.Controls.Add(Me.lbCustomers)
        Me.Controls.Add(Me.gbCInfo)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.MaximizeBox = False
        Me.Name = "frmCustManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Management"
        Me.Controls.SetChildIndex(Me.lbCustomers, 0)
        Me.Controls.SetChildIndex(Me.gbCInfo, 0)
        Me.Controls.SetChildIndex(Me.cmdAdd, 0)
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        CType(Me.TblCustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatafileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCInfo.ResumeLayout(False)
        Me.gbCInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatafileDataSet As JaldeNo.datafileDataSet
    Friend WithEvents TblCustomerInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomerInfoTableAdapter As JaldeNo.datafileDataSetTableAdapters.tblCustomerInfoTableAdapter
    Friend WithEvents lbCustomers As System.Windows.Forms.ListBox
    Friend WithEvents gbCInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents lblStreet As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents txtPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone1 As System.Windows.Forms.Label
    Friend WithEvents txtPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone2 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
