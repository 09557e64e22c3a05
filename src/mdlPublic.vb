''' <summary>
''' Holds the program's version number, which the splash title and update check use, and a
''' phone-number formatter for text boxes.
''' </summary>
Module mdlPublic

    Public dMyVersion As Double = 1.1

    Public Sub FormatPhone(ByRef txtbx As TextBox)

        Dim newval As String
        Dim oldtext As String

        oldtext = txtbx.Text

        'set new value (update)
        newval = ""

        'only numbers
        For intI As Integer = 0 To oldtext.Length - 1
            ' Only digit characters are kept. Seven digits turn 1234567 into 123-4567, and any
            ' count other than seven or ten leaves the box unchanged.
            If IsNumeric(oldtext(intI)) Then
                newval = newval & oldtext(intI)
            End If
        Next

        'format
        If newval.Length = 7 Then
            newval = newval.Insert(3, "-")
            txtbx.Text = newval
        End If

        If newval.Length = 10 Then
            ' Inserting from right to left keeps the earlier indices valid, so 1234567890 becomes
            ' (123) 456-7890.
            newval = newval.Insert(6, "-")
            newval = newval.Insert(3, ") ")
            newval = newval.Insert(0, "(")
            txtbx.Text = newval
        End If

    End Sub

End Module
