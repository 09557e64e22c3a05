<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
        Me.pctSplash = New System.Windows.Forms.PictureBox
        CType(Me.pctSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrSplash
        '
        Me.tmrSplash.Enabled = True
        Me.tmrSplash.Interval = 1000
        '
        'pctSplash
        '
        Me.pctSplash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctSplash.Image = CType(resources.GetObject("pctSplash.Image"), System.Drawing.Image)
        Me.pctSplash.Location = New System.Drawing.Point(0, 28)
        Me.pctSplash.Name = "pctSplash"
        Me.pctSplash.Size = New System.Drawing.Size(600, 336)
        Me.pctSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctSplash.TabIndex = 9
        Me.pctSplash.TabStop = False
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(600, 364)
        Me.ControlBox = False
        Me.Controls.Add(Me.pctSplash)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DordeTor - ValleVik V.2009 Loading..."
        Me.Controls.SetChildIndex(Me.pctSplash, 0)
        CType(Me.pctSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrSplash As System.Windows.Forms.Timer
    Friend WithEvents pctSplash As System.Windows.Forms.PictureBox
End Class
