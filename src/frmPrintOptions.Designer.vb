<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintOptions))
        Me.cmdAccept = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblPrinter = New System.Windows.Forms.Label
        Me.lblPaperType = New System.Windows.Forms.Label
        Me.dlPrinter = New System.Windows.Forms.ComboBox
        Me.dlPaperType = New System.Windows.Forms.ComboBox
        Me.prntNames = New System.Drawing.Printing.PrintDocument
        Me.prntDialog = New System.Windows.Forms.PrintDialog
        Me.SuspendLayout()
        '
        'cmdAccept
        '
        Me.cmdAccept.BackgroundImage = CType(resources.GetObject("cmdAccept.BackgroundImage"), System.Drawing.Image)
        Me.cmdAccept.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdAccept.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccept.ForeColor = System.Drawing.Color.White
        Me.cmdAccept.Location = New System.Drawing.Point(422, 109)
        Me.cmdAccept.Name = "cmdAccept"
        Me.cmdAccept.Size = New System.Drawing.Size(69, 21)
        Me.cmdAccept.TabIndex = 30
        Me.cmdAccept.Text = "Accept"
        Me.cmdAccept.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackgroundImage = CType(resources.GetObject("cmdCancel.BackgroundImage"), System.Drawing.Image)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.White
        Me.cmdCancel.Location = New System.Drawing.Point(347, 109)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(69, 21)
        Me.cmdCancel.TabIndex = 31
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblPrinter
        '
        Me.lblPrinter.AutoSize = True
        Me.lblPrinter.BackColor = System.Drawing.Color.Transparent
        Me.lblPrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrinter.Location = New System.Drawing.Point(52, 45)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(55, 18)
        Me.lblPrinter.TabIndex = 32
        Me.lblPrinter.Text = "Printer:"
        '
        'lblPaperType
        '
        Me.lblPaperType.AutoSize = True
        Me.lblPaperType.BackColor = System.Drawing.Color.Transparent
        Me.lblPaperType.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaperType.Location = New System.Drawing.Point(23, 72)
        Me.lblPaperType.Name = "lblPaperType"
        Me.lblPaperType.Size = New System.Drawing.Size(84, 18)
        Me.lblPaperType.TabIndex = 33
        Me.lblPaperType.Text = "Paper Size:"
        '
        'dlPrinter
        '
        Me.dlPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dlPrinter.FormattingEnabled = True
        Me.dlPrinter.Location = New System.Drawing.Point(113, 46)
        Me.dlPrinter.Name = "dlPrinter"
        Me.dlPrinter.Size = New System.Drawing.Size(378, 21)
        Me.dlPrinter.TabIndex = 34
        '
        'dlPaperType
        '
        Me.dlPaperType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dlPaperType.FormattingEnabled = True
        Me.dlPaperType.Items.AddRange(New Object() {"3x5 Index Cards", "8.5x11 Plain White Paper"})
        Me.dlPaperType.Location = New System.Drawing.Point(113, 69)
        Me.dlPaperType.Name = "dlPaperType"
        Me.dlPaperType.Size = New System.Drawing.Size(174, 21)
        Me.dlPaperType.TabIndex = 35
        '
        'prntDialog
        '
        Me.prntDialog.UseEXDialog = True
        '
        'frmPrintOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(503, 140)
        Me.Controls.Add(Me.dlPaperType)
        Me.Controls.Add(Me.lblPaperType)
        Me.Controls.Add(Me.lblPrinter)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.dlPrinter)
        Me.Controls.Add(Me.cmdAccept)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Printer..."
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.cmdAccept, 0)
        Me.Controls.SetChildIndex(Me.dlPrinter, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblPrinter, 0)
        Me.Controls.SetChildIndex(Me.lblPaperType, 0)
        Me.Controls.SetChildIndex(Me.dlPaperType, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAccept As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblPrinter As System.Windows.Forms.Label
    Friend WithEvents lblPaperType As System.Windows.Forms.Label
    Friend WithEvents dlPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents dlPaperType As System.Windows.Forms.ComboBox
    Friend WithEvents prntNames As System.Drawing.Printing.PrintDocument
    Friend WithEvents prntDialog As System.Windows.Forms.PrintDialog
End Class
