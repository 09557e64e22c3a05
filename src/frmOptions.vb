''' <summary>
''' Edits the application's options through text boxes, check boxes and a one-cell notes grid,
''' loading them from My.Settings when the form loads and writing them back on Save, or on closing
''' after a Yes/No prompt. Change handlers on the inputs set a shared dirty flag, and LoadOptions
''' and SaveSettings clear it, so the closing prompt appears only for edits made since the last load
''' or save.
''' </summary>
Public Class frmOptions

    Dim bOptionsChanged As Boolean = False

    Private Sub frmOptions_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bOptionsChanged = True Then
            ' Answering No closes the form without writing anything, so My.Settings keeps its old
            ' values.
            Dim iSave As MsgBoxResult = MsgBox("Settings have changed since last save, save now?", MsgBoxStyle.YesNo, "Save?")
            If iSave = MsgBoxResult.Yes Then
                Call SaveSettings()
            End If
        End If
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadOptions()

    End Sub

    Public Sub LoadOptions()
        'add in the empty row if none exist.
        If dgNotes.Rows.Count <= 0 Then
            ' Adds a single row so that Rows(0) exists for the reads and writes of the note below.
            dgNotes.Rows.Insert(0, 1)
        End If
        ' Makes the one note row as tall as the grid so it fills it.
        dgNotes.RowTemplate.Height = dgNotes.Height
        'read our settings file to get our options.
        txtRepName.Text = My.Settings.sRepName
        txtRepPhone.Text = My.Settings.sRepPhone
        chkDisplayOnReciept.Checked = My.Settings.bDisplayRep
        dgNotes.Rows(0).Cells(0).Value = My.Settings.sDefaultNote
        ' The cell may already be in edit mode (EditOnEnter); its editor then shows the note too.
        dgNotes.RefreshEdit()
        chkAutoLookup.Checked = My.Settings.bAutoLookupDescriptions
        txtTaxRate.Text = My.Settings.dTaxRate.ToString
        txtOPF.Text = My.Settings.dOrderProcessingFee.ToString
        chkCloseOrderOnSave.Checked = My.Settings.bCloseOnSave
        chkPromptBeforeClose.Checked = My.Settings.bPromptOnClose
        chkAddToPrintQue.Checked = My.Settings.bAddToQueOnSave
        ' Filling the controls above fires the change handlers, and resetting here keeps freshly
        ' loaded values from counting as unsaved edits.
        bOptionsChanged = False
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Call SaveSettings()
        ' SaveSettings has already cleared the flag, so this close does not prompt again.
        Me.Close()
    End Sub

    Private Sub SaveSettings()
        ' Commits any cell edit in progress so that Value holds the typed text.
        dgNotes.EndEdit()
        Call FormatPhone(txtRepPhone)
        ' A VB comparison of Nothing with "" is True, so an empty cell stores "" instead of
        ' calling ToString on Nothing.
        If dgNotes.Rows(0).Cells(0).Value = "" Then
            My.Settings.sDefaultNote = ""
        Else
            My.Settings.sDefaultNote = dgNotes.Rows(0).Cells(0).Value.ToString
        End If
        My.Settings.bAutoLookupDescriptions = chkAutoLookup.Checked
        My.Settings.sRepName = txtRepName.Text
        My.Settings.sRepPhone = txtRepPhone.Text
        My.Settings.bDisplayRep = chkDisplayOnReciept.Checked
        My.Settings.bCloseOnSave = chkCloseOrderOnSave.Checked
        My.Settings.bPromptOnClose = chkPromptBeforeClose.Checked
        My.Settings.bAddToQueOnSave = chkAddToPrintQue.Checked
        ' If the tax rate parses but the fee text does not, for example "abc", the new rate is
        ' kept, the fee keeps its old value, and Save below still runs.
        Try
            My.Settings.dTaxRate = Double.Parse(txtTaxRate.Text)
            My.Settings.dOrderProcessingFee = Double.Parse(txtOPF.Text)
        Catch ex As Exception
            MsgBox("The following error occured while trying to save: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
        bOptionsChanged = False
        My.Settings.Save()
    End Sub

    Private Sub txtTaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged, txtRepName.TextChanged, txtRepPhone.TextChanged
        bOptionsChanged = True
    End Sub

    Private Sub txtOPF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOPF.TextChanged
        bOptionsChanged = True
    End Sub

    Private Sub chkAutoLookup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoLookup.CheckedChanged, chkDisplayOnReciept.CheckedChanged, chkCloseOrderOnSave.CheckedChanged, chkPromptBeforeClose.CheckedChanged, chkAddToPrintQue.CheckedChanged
        bOptionsChanged = True
    End Sub

    ''' <summary>
    ''' Marks the form as changed as soon as editing starts, even if the note ends unchanged.
    ''' </summary>
    Private Sub dgNotes_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgNotes.CellBeginEdit
        bOptionsChanged = True
    End Sub

    Private Sub txtRepPhone_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRepPhone.Leave
        Call FormatPhone(txtRepPhone)
    End Sub
End Class
