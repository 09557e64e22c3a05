<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBase
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBase))
        Me.pctboxTitleBar = New System.Windows.Forms.PictureBox()
        Me.pctIcon = New System.Windows.Forms.PictureBox()
        Me.pctClose = New System.Windows.Forms.PictureBox()
        Me.pctMaximize = New System.Windows.Forms.PictureBox()
        Me.pctMinimize = New System.Windows.Forms.PictureBox()
        Me.pctLeftBar = New System.Windows.Forms.PictureBox()
        Me.pctRightBar = New System.Windows.Forms.PictureBox()
        Me.pctBottomBar = New System.Windows.Forms.PictureBox()
        Me.tsHolder = New System.Windows.Forms.ToolStrip()
        Me.ilControlButtons = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.pctboxTitleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLeftBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctRightBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBottomBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctboxTitleBar
        '
        Me.pctboxTitleBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pctboxTitleBar.BackgroundImage = CType(resources.GetObject("pctboxTitleBar.BackgroundImage"), System.Drawing.Image)
        Me.pctboxTitleBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctboxTitleBar.Location = New System.Drawing.Point(0, 0)
        Me.pctboxTitleBar.Name = "pctboxTitleBar"
        Me.pctboxTitleBar.Size = New System.Drawing.Size(674, 28)
        Me.pctboxTitleBar.TabIndex = 0
        Me.pctboxTitleBar.TabStop = False
        '
        'pctIcon
        '
        Me.pctIcon.BackColor = System.Drawing.Color.Transparent
        Me.pctIcon.Location = New System.Drawing.Point(3, 2)
        Me.pctIcon.Name = "pctIcon"
        Me.pctIcon.Size = New System.Drawing.Size(22, 22)
        Me.pctIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctIcon.TabIndex = 1
        Me.pctIcon.TabStop = False
        '
        'pctClose
        '
        Me.pctClose.BackColor = System.Drawing.Color.Transparent
        Me.pctClose.Image = CType(resources.GetObject("pctClose.Image"), System.Drawing.Image)
        Me.pctClose.Location = New System.Drawing.Point(646, 1)
        Me.pctClose.Name = "pctClose"
        Me.pctClose.Size = New System.Drawing.Size(24, 24)
        Me.pctClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctClose.TabIndex = 2
        Me.pctClose.TabStop = False
        '
        'pctMaximize
        '
        Me.pctMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pctMaximize.Image = CType(resources.GetObject("pctMaximize.Image"), System.Drawing.Image)
        Me.pctMaximize.Location = New System.Drawing.Point(619, 1)
        Me.pctMaximize.Name = "pctMaximize"
        Me.pctMaximize.Size = New System.Drawing.Size(24, 24)
        Me.pctMaximize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctMaximize.TabIndex = 3
        Me.pctMaximize.TabStop = False
        '
        'pctMinimize
        '
        Me.pctMinimize.BackColor = System.Drawing.Color.Transparent
        Me.pctMinimize.Image = CType(resources.GetObject("pctMinimize.Image"), System.Drawing.Image)
        Me.pctMinimize.Location = New System.Drawing.Point(593, 1)
        Me.pctMinimize.Name = "pctMinimize"
        Me.pctMinimize.Size = New System.Drawing.Size(24, 24)
        Me.pctMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctMinimize.TabIndex = 4
        Me.pctMinimize.TabStop = False
        '
        'pctLeftBar
        '
        Me.pctLeftBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pctLeftBar.BackgroundImage = CType(resources.GetObject("pctLeftBar.BackgroundImage"), System.Drawing.Image)
        Me.pctLeftBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctLeftBar.Location = New System.Drawing.Point(0, 28)
        Me.pctLeftBar.Name = "pctLeftBar"
        Me.pctLeftBar.Size = New System.Drawing.Size(3, 370)
        Me.pctLeftBar.TabIndex = 5
        Me.pctLeftBar.TabStop = False
        '
        'pctRightBar
        '
        Me.pctRightBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pctRightBar.BackgroundImage = CType(resources.GetObject("pctRightBar.BackgroundImage"), System.Drawing.Image)
        Me.pctRightBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctRightBar.Location = New System.Drawing.Point(670, 28)
        Me.pctRightBar.Name = "pctRightBar"
        Me.pctRightBar.Size = New System.Drawing.Size(3, 370)
        Me.pctRightBar.TabIndex = 6
        Me.pctRightBar.TabStop = False
        '
        'pctBottomBar
        '
        Me.pctBottomBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pctBottomBar.BackgroundImage = CType(resources.GetObject("pctBottomBar.BackgroundImage"), System.Drawing.Image)
        Me.pctBottomBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctBottomBar.Location = New System.Drawing.Point(0, 396)
        Me.pctBottomBar.Name = "pctBottomBar"
        Me.pctBottomBar.Size = New System.Drawing.Size(671, 3)
        Me.pctBottomBar.TabIndex = 7
        Me.pctBottomBar.TabStop = False
        '
        'tsHolder
        '
        Me.tsHolder.AutoSize = False
        Me.tsHolder.Location = New System.Drawing.Point(0, 0)
        Me.tsHolder.Name = "tsHolder"
        Me.tsHolder.Size = New System.Drawing.Size(673, 28)
        Me.tsHolder.TabIndex = 8
        Me.tsHolder.Text = "ToolStrip1"
        '
        'ilControlButtons
        '
        Me.ilControlButtons.ImageStream = CType(resources.GetObject("ilControlButtons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilControlButtons.TransparentColor = System.Drawing.Color.Transparent
        Me.ilControlButtons.Images.SetKeyName(0, "control_button_close_click.jpg")
        Me.ilControlButtons.Images.SetKeyName(1, "control_button_close_normal.jpg")
        Me.ilControlButtons.Images.SetKeyName(2, "control_button_maximize_click.jpg")
        Me.ilControlButtons.Images.SetKeyName(3, "control_button_maximize_normal.jpg")
        Me.ilControlButtons.Images.SetKeyName(4, "control_button_minimize_click.jpg")
        Me.ilControlButtons.Images.SetKeyName(5, "control_button_minimize_normal.jpg")
        '
        'frmBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(673, 399)
        Me.Controls.Add(Me.pctMinimize)
        Me.Controls.Add(Me.pctBottomBar)
        Me.Controls.Add(Me.pctRightBar)
        Me.Controls.Add(Me.pctLeftBar)
        Me.Controls.Add(Me.pctMaximize)
        Me.Controls.Add(Me.pctClose)
        Me.Controls.Add(Me.pctIcon)
        Me.Controls.Add(Me.pctboxTitleBar)
        Me.Controls.Add(Me.tsHolder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBase"
        Me.Text = "Base Form (Overload)"
        CType(Me.pctboxTitleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLeftBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctRightBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBottomBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctboxTitleBar As System.Windows.Forms.PictureBox
    Friend WithEvents pctIcon As System.Windows.Forms.PictureBox
    Friend WithEvents pctClose As System.Windows.Forms.PictureBox
    Friend WithEvents pctMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents pctMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeftBar As System.Windows.Forms.PictureBox
    Friend WithEvents pctBottomBar As System.Windows.Forms.PictureBox
    Friend WithEvents pctRightBar As System.Windows.Forms.PictureBox
    Friend WithEvents tsHolder As System.Windows.Forms.ToolStrip
    Friend WithEvents ilControlButtons As System.Windows.Forms.ImageList
End Class
