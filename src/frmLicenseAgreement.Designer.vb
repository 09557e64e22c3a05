<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicenseAgreement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicenseAgreement))
        Me.rtbLicenseAgreement = New System.Windows.Forms.RichTextBox
        Me.chkAgree = New System.Windows.Forms.CheckBox
        Me.cmdExitStart = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rtbLicenseAgreement
        '
        Me.rtbLicenseAgreement.Location = New System.Drawing.Point(9, 34)
        Me.rtbLicenseAgreement.Name = "rtbLicenseAgreement"
        Me.rtbLicenseAgreement.ReadOnly = True
        Me.rtbLicenseAgreement.Size = New System.Drawing.Size(660, 330)
        Me.rtbLicenseAgreement.TabIndex = 9
        Me.rtbLicenseAgreement.Text = resources.GetString("rtbLicenseAgreement.Text")
        '
        'chkAgree
        '
        Me.chkAgree.AutoSize = True
        Me.chkAgree.BackColor = System.Drawing.Color.Transparent
        Me.chkAgree.Location = New System.Drawing.Point(12, 376)
        Me.chkAgree.Name = "chkAgree"
        Me.chkAgree.Size = New System.Drawing.Size(217, 17)
        Me.chkAgree.TabIndex = 10
        Me.chkAgree.Text = "I Agree To The Software License Above"
        Me.chkAgree.UseVisualStyleBackColor = False
        '
        'cmdExitStart
        '
        Me.cmdExitStart.BackgroundImage = CType(resources.GetObject("cmdExitStart.BackgroundImage"), System.Drawing.Image)
        Me.cmdExitStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExitStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitStart.ForeColor = System.Drawing.Color.White
        Me.cmdExitStart.Location = New System.Drawing.Point(600, 373)
        Me.cmdExitStart.Name = "cmdExitStart"
        Me.cmdExitStart.Size = New System.Drawing.Size(69, 21)
        Me.cmdExitStart.TabIndex = 30
        Me.cmdExitStart.Text = "Exit"
        Me.cmdExitStart.UseVisualStyleBackColor = True
        '
        'frmLicenseAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(682, 405)
        Me.Controls.Add(Me.cmdExitStart)
        Me.Controls.Add(Me.chkAgree)
        Me.Controls.Add(Me.rtbLicenseAgreement)
        Me.Name = "frmLicenseAgreement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DordeTor ValleVik V.2009 License Agreement"
        Me.Controls.SetChildIndex(Me.rtbLicenseAgreement, 0)
        Me.Controls.SetChildIndex(Me.chkAgree, 0)
        Me.Controls.SetChildIndex(Me.cmdExitStart, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtbLicenseAgreement As System.Windows.Forms.RichTextBox
    Friend WithEvents chkAgree As System.Windows.Forms.CheckBox
    Friend WithEvents cmdExitStart As System.Windows.Forms.Button
End Class
