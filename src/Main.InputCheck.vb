Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the form-level errors flag and colours every editable text box on the current tab whose
    ''' text is not numeric, so all bad inputs are shown at once rather than just the first. Read
    ''' errors only after this runs.
    ''' </summary>
    Private Sub isTextBoxEmpty()
        'This function verifies if the text boxes are empty. Every tab needs a function like this. Ultimately, ITS A BIG FAT DO NOT DO IT. I cannot guarantee any sane way of using this function. You need to be doubly careful if you do.

        errors = False 'Reset errors

        ' Only two levels are scanned: controls placed directly on the tab, then their children,
        ' such as the boxes inside group boxes. A text box sitting directly on the tab, or nested
        ' one level deeper, is never checked.
        For Each ctl As Control In MainTab.SelectedTab.Controls
            For Each Subcontrol As Control In ctl.Controls
                If TypeOf (Subcontrol) Is TextBox Then
                    Dim TxtBox As TextBox = Subcontrol
                    ' Read-only boxes are skipped, so they are neither flagged nor recoloured.
                    If TxtBox.ReadOnly = False Then
                        ' IsNumeric returns False for an empty or all-space string, so a blank
                        ' input counts as an error here.
                        If Not IsNumeric(TxtBox.Text) = True Then
                            errors = True
                            ' The box keeps this colour until the next check finds it valid, even
                            ' if the user edits it in the meantime.
                            TxtBox.BackColor = Color.Aqua
                        Else
                            ' Color.Empty puts the box back to its default background, which
                            ' clears any highlight left by an earlier check.
                            TxtBox.BackColor = Color.Empty
                        End If
                    End If
                End If
            Next
        Next

    End Sub
End Class
