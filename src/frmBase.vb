''' <summary>
''' Draws a custom window frame: a title bar picture box holds the icon and the minimize, maximize
''' and close buttons, and left, right and bottom bars edge the form. Load places the buttons on the
''' title bar, shows each one only if the matching form property allows it, and then runs the resize
''' handler. That handler lines the buttons up from the right edge and stretches the bars to the
''' form's current size. Dragging the title bar moves the form using offsets saved on mouse down,
''' and form-level flags carry this state between the mouse handlers.
''' </summary>
Public Class frmBase
    ' Exit Requested?
    Dim bExitRequested As Boolean = False

#Region "Private Event Functions"
    ' Form Load
    Private Sub frmBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Parenting the icon and buttons to the title bar makes their positions relative to it, so
        ' they draw on top of the title bar instead of being hidden behind it.
        pctIcon.Image = Me.Icon.ToBitmap
        pctIcon.Parent = pctboxTitleBar
        pctMinimize.Parent = pctboxTitleBar
        pctMaximize.Parent = pctboxTitleBar
        pctClose.Parent = pctboxTitleBar

        ' A button is hidden whenever the form has the matching minimize, maximize or control box
        ' turned off.
        pctMinimize.Visible = Me.MinimizeBox
        pctMaximize.Visible = Me.MaximizeBox
        pctClose.Visible = Me.ControlBox

        ' The bars are raised in the z-order so they cover any other controls that reach the
        ' form's edges.
        pctLeftBar.BringToFront()
        pctRightBar.BringToFront()
        pctBottomBar.BringToFront()

        ' Lays the bars and buttons out again at the form's final size, once any scaling to the
        ' screen's font has moved them.
        frmBase_Resize(Me, EventArgs.Empty)

    End Sub

    ' Button Click Functions
    ' Minimize
    Private Sub pctMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctMinimize.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub
    ' Maximize
    Private Sub pctMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctMaximize.Click
        ' The same button switches between maximized and normal, depending on the current state.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub
    ' Close
    Private Sub pctClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctClose.Click
        ' The flag is set before closing so that the close button's MouseLeave handler stops
        ' swapping its image while the form is closing.
        bExitRequested = True
        Me.Close()

    End Sub

    Private Sub frmBase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        pctboxTitleBar.Width = Me.Width

        ' Buttons are placed right to left with a 5 pixel margin and 3 pixel gaps. For example,
        ' with a width of 800 and 30-pixel buttons, close sits at 765, maximize at 732 and
        ' minimize at 699.
        pctClose.Left = Me.Width - pctClose.Width - 5
        pctMaximize.Left = pctClose.Left - pctMaximize.Width - 3
        pctMinimize.Left = pctMaximize.Left - pctMinimize.Width - 3

        ' dynamically resize left bar
        pctLeftBar.Left = 0
        ' Both side bars start just below the title bar and run to the bottom of the form.
        pctLeftBar.Top = pctboxTitleBar.Top + pctboxTitleBar.Height
        pctLeftBar.Height = Me.Height - (pctboxTitleBar.Top + pctboxTitleBar.Height)

        ' dynamically resize right bar
        pctRightBar.Left = Me.Width - pctRightBar.Width
        pctRightBar.Top = pctboxTitleBar.Top + pctboxTitleBar.Height
        pctRightBar.Height = Me.Height - (pctboxTitleBar.Top + pctboxTitleBar.Height)

        ' dynamically resize bottom bar
        pctBottomBar.Width = Me.Width
        ' This keeps the bottom bar flush with the form's bottom edge.
        pctBottomBar.Top = Me.Height - pctBottomBar.Height

        ' dynamically resize toolstrip
        tsHolder.Left = 0
        tsHolder.Top = 0
        tsHolder.Width = Me.Width

        ' The bars are raised again after the toolstrip has been moved, so they stay above it.
        pctLeftBar.BringToFront()
        pctRightBar.BringToFront()
        pctBottomBar.BringToFront()

    End Sub

    ' Form design functions
    ' Titlebar - Double Click
    Private Sub pctboxTitleBar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctboxTitleBar.DoubleClick

        ' Double-click maximizing follows MaximizeBox, just as the maximize button's visibility
        ' does.
        If Me.MaximizeBox = False Then
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    'Form Movement
    Dim bFormMove As Boolean = False
    Dim xInitial As Integer = 0
    Dim yInitial As Integer = 0
    Dim xOffset As Integer = 0
    Dim yOffset As Integer = 0

    'Titlebar - Mouse Down
    Private Sub pctboxTitleBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctboxTitleBar.MouseDown
        ' Dragging starts only in the normal state. The cursor's offset from the form's top-left
        ' corner is kept so the form does not jump. For example, with the form at (100,50) and the
        ' mouse at (130,60), the offsets are 30 and 10.
        If Me.WindowState = FormWindowState.Normal Then
            xInitial = Windows.Forms.Control.MousePosition.X
            yInitial = Windows.Forms.Control.MousePosition.Y
            xOffset = Windows.Forms.Control.MousePosition.X - Me.Left
            yOffset = Windows.Forms.Control.MousePosition.Y - Me.Top
            bFormMove = True
        End If

    End Sub

    'Titlebar - Mouse Move
    Private Sub pctboxTitleBar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctboxTitleBar.MouseMove

        ' The form follows the cursor minus the saved offset. Continuing the example, a mouse at
        ' (200,90) puts the form at (170,80).
        If bFormMove = True And Me.WindowState = FormWindowState.Normal Then
            Me.Left = MousePosition.X - xOffset
            Me.Top = MousePosition.Y - yOffset
        End If

    End Sub
    ' Titlebar - Mouse Up
    Private Sub pctboxTitleBar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctboxTitleBar.MouseUp

        ' Releasing the mouse ends the drag, so later moves over the title bar no longer shift the
        ' form.
        bFormMove = False

    End Sub

    ' Titlebar - Paint
    Private Sub pctboxTitleBar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctboxTitleBar.Paint

        ' The caption is redrawn in white at x 29, y 2 on every paint, with a new font that is
        ' disposed straight afterwards.
        Dim oFont As Font = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Regular)
        e.Graphics.DrawString(Text, oFont, Brushes.White, 29, 2)
        oFont.Dispose()

    End Sub

    ' Minimize Button Functions
    ' Mouse Down
    Private Sub pctMinimize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctMinimize.MouseDown
        ShrinkImage(pctMinimize)
    End Sub
    ' Mouse Enter
    Private Sub pctMinimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctMinimize.MouseEnter
        ' Hovering shows image 4, and MouseLeave restores image 5.
        pctMinimize.Image = ilControlButtons.Images(4)
    End Sub
    ' Mouse Leave
    Private Sub pctMinimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctMinimize.MouseLeave
        pctMinimize.Image = ilControlButtons.Images(5)
    End Sub

    ' Maximize Button Functions
    ' Mouse Down
    Private Sub pctMaximize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctMaximize.MouseDown
        ShrinkImage(pctMaximize)
    End Sub
    ' Mouse Enter
    Private Sub pctMaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctMaximize.MouseEnter
        ' Hovering shows image 2, and MouseLeave restores image 3.
        pctMaximize.Image = ilControlButtons.Images(2)
    End Sub
    ' Mouse Leave
    Private Sub pctMaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctMaximize.MouseLeave
        pctMaximize.Image = ilControlButtons.Images(3)
    End Sub

    ' Close Button Functions
    ' Mouse Down
    Private Sub pctClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctClose.MouseDown
        ShrinkImage(pctClose)
    End Sub
    ' Mouse Enter
    Private Sub pctClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctClose.MouseEnter
        ' Hovering shows image 0, and MouseLeave restores image 1 unless closing has begun.
        pctClose.Image = ilControlButtons.Images(0)
    End Sub
    ' Mouse Leave
    Private Sub pctClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctClose.MouseLeave
        If bExitRequested = True Then Exit Sub

        pctClose.Image = ilControlButtons.Images(1)
    End Sub
#End Region

#Region "Misc Functions"
    ''' <summary>
    ''' The box moves 2 pixels in and becomes 4 pixels smaller, so it shrinks evenly around its
    ''' centre. GrowImage undoes this exactly.
    ''' </summary>
    Private Sub ShrinkImage(ByRef img As PictureBox)
        img.Left += 2
        img.Top += 2
        img.Width -= 4
        img.Height -= 4
    End Sub
    Private Sub GrowImage(ByRef img As PictureBox)
        img.Left -= 2
        img.Top -= 2
        img.Width += 4
        img.Height += 4
    End Sub
#End Region

    ' Button Click Union Functions
    ' Mouse Up
    Private Sub pctMinimize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctMinimize.MouseUp
        ' Each MouseUp undoes the matching MouseDown shrink. A press without a release leaves the
        ' button smaller.
        GrowImage(pctMinimize)
    End Sub
    Private Sub pctMaximize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctMaximize.MouseUp
        GrowImage(pctMaximize)
    End Sub
    Private Sub pctClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctClose.MouseUp
        GrowImage(pctClose)
    End Sub

End Class
