<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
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
        Me.pbUpdateStatus = New System.Windows.Forms.ProgressBar
        Me.lblCheckUpdates = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pbUpdateStatus
        '
        Me.pbUpdateStatus.Location = New System.Drawing.Point(12, 34)
        Me.pbUpdateStatus.Name = "pbUpdateStatus"
        Me.pbUpdateStatus.Size = New System.Drawing.Size(258, 34)
        Me.pbUpdateStatus.TabIndex = 9
        '
        'lblCheckUpdates
        '
        Me.lblCheckUpdates.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckUpdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckUpdates.Location = New System.Drawing.Point(12, 71)
        Me.lblCheckUpdates.Name = "lblCheckUpdates"
        Me.lblCheckUpdates.Size = New System.Drawing.Size(258, 23)
        Me.lblCheckUpdates.TabIndex = 10
        Me.lblCheckUpdates.Text = "Checking for updates..."
        Me.lblCheckUpdates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(288, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbUpdateStatus)
        Me.Controls.Add(Me.lblCheckUpdates)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Updating..."
        Me.Controls.SetChildIndex(Me.lblCheckUpdates, 0)
        Me.Controls.SetChildIndex(Me.pbUpdateStatus, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbUpdateStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCheckUpdates As System.Windows.Forms.Label
End Class
