<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMenu))
        Me.cmdCustomerManagement = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdOrderManagement = New System.Windows.Forms.Button
        Me.cmdPrintQue = New System.Windows.Forms.Button
        Me.cmdOptions = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdSalesCalc = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCustomerManagement
        '
        Me.cmdCustomerManagement.BackgroundImage = CType(resources.GetObject("cmdCustomerManagement.BackgroundImage"), System.Drawing.Image)
        Me.cmdCustomerManagement.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCustomerManagement.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCustomerManagement.ForeColor = System.Drawing.Color.White
        Me.cmdCustomerManagement.Location = New System.Drawing.Point(150, 34)
        Me.cmdCustomerManagement.Name = "cmdCustomerManagement"
        Me.cmdCustomerManagement.Size = New System.Drawing.Size(151, 59)
        Me.cmdCustomerManagement.TabIndex = 21
        Me.cmdCustomerManagement.Text = "Customer Management"
        Me.cmdCustomerManagement.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.BackgroundImage = CType(resources.GetObject("cmdExit.BackgroundImage"), System.Drawing.Image)
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(379, 164)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(239, 28)
        Me.cmdExit.TabIndex = 22
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 71)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'cmdOrderManagement
        '
        Me.cmdOrderManagement.BackgroundImage = CType(resources.GetObject("cmdOrderManagement.BackgroundImage"), System.Drawing.Image)
        Me.cmdOrderManagement.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOrderManagement.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOrderManagement.ForeColor = System.Drawing.Color.White
        Me.cmdOrderManagement.Location = New System.Drawing.Point(307, 34)
        Me.cmdOrderManagement.Name = "cmdOrderManagement"
        Me.cmdOrderManagement.Size = New System.Drawing.Size(151, 59)
        Me.cmdOrderManagement.TabIndex = 24
        Me.cmdOrderManagement.Text = "Order Management"
        Me.cmdOrderManagement.UseVisualStyleBackColor = True
        '
        'cmdPrintQue
        '
        Me.cmdPrintQue.BackgroundImage = CType(resources.GetObject("cmdPrintQue.BackgroundImage"), System.Drawing.Image)
        Me.cmdPrintQue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrintQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintQue.ForeColor = System.Drawing.Color.White
        Me.cmdPrintQue.Location = New System.Drawing.Point(150, 99)
        Me.cmdPrintQue.Name = "cmdPrintQue"
        Me.cmdPrintQue.Size = New System.Drawing.Size(151, 59)
        Me.cmdPrintQue.TabIndex = 25
        Me.cmdPrintQue.Text = "Print Que"
        Me.cmdPrintQue.UseVisualStyleBackColor = True
        '
        'cmdOptions
        '
        Me.cmdOptions.BackgroundImage = CType(resources.GetObject("cmdOptions.BackgroundImage"), System.Drawing.Image)
        Me.cmdOptions.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOptions.ForeColor = System.Drawing.Color.White
        Me.cmdOptions.Location = New System.Drawing.Point(464, 34)
        Me.cmdOptions.Name = "cmdOptions"
        Me.cmdOptions.Size = New System.Drawing.Size(151, 59)
        Me.cmdOptions.TabIndex = 26
        Me.cmdOptions.Text = "Options"
        Me.cmdOptions.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.BackgroundImage = CType(resources.GetObject("cmdHelp.BackgroundImage"), System.Drawing.Image)
        Me.cmdHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.White
        Me.cmdHelp.Location = New System.Drawing.Point(307, 99)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(151, 59)
        Me.cmdHelp.TabIndex = 27
        Me.cmdHelp.Text = "Help"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdSalesCalc
        '
        Me.cmdSalesCalc.BackgroundImage = CType(resources.GetObject("cmdSalesCalc.BackgroundImage"), System.Drawing.Image)
        Me.cmdSalesCalc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSalesCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalesCalc.ForeColor = System.Drawing.Color.White
        Me.cmdSalesCalc.Location = New System.Drawing.Point(464, 99)
        Me.cmdSalesCalc.Name = "cmdSalesCalc"
        Me.cmdSalesCalc.Size = New System.Drawing.Size(151, 59)
        Me.cmdSalesCalc.TabIndex = 28
        Me.cmdSalesCalc.Text = "Sales Calculator"
        Me.cmdSalesCalc.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackgroundImage = CType(resources.GetObject("cmdUpdate.BackgroundImage"), System.Drawing.Image)
        Me.cmdUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.White
        Me.cmdUpdate.Location = New System.Drawing.Point(150, 164)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(223, 28)
        Me.cmdUpdate.TabIndex = 29
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'frmMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(630, 207)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdSalesCalc)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdOptions)
        Me.Controls.Add(Me.cmdPrintQue)
        Me.Controls.Add(Me.cmdOrderManagement)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdCustomerManagement)
        Me.Controls.Add(Me.cmdExit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        Me.Controls.SetChildIndex(Me.cmdExit, 0)
        Me.Controls.SetChildIndex(Me.cmdCustomerManagement, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.cmdOrderManagement, 0)
        Me.Controls.SetChildIndex(Me.cmdPrintQue, 0)
        Me.Controls.SetChildIndex(Me.cmdOptions, 0)
        Me.Controls.SetChildIndex(Me.cmdHelp, 0)
        Me.Controls.SetChildIndex(Me.cmdSalesCalc, 0)
        Me.Controls.SetChildIndex(Me.cmdUpdate, 0)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCustomerManagement As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOrderManagement As System.Windows.Forms.Button
    Friend WithEvents cmdPrintQue As System.Windows.Forms.Button
    Friend WithEvents cmdOptions As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdSalesCalc As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
End Class
