' Validates input on the currently selected tab. Each editable text box nested one container below
' the tab page must hold a numeric value. Failing boxes turn aqua, and the errors field records
' whether any box failed.
Partial Public Class PntDet
    Inherits System.Windows.Forms.Form

#Region "Form Related"


    Private Sub isTextBoxEmpty()
        ' Cleared first so that a failure from an earlier check does not carry over.
        errors = False

        For Each ctl As Control In MainTab.SelectedTab.Controls
            ' Only controls inside the tab's direct children are checked, so a text box placed
            ' directly on the tab page is skipped.
            For Each childControl As Control In ctl.Controls

                If TypeOf childControl Is TextBox Then
                    Dim txtBox As TextBox = CType(childControl, TextBox)
                    If txtBox.ReadOnly = False Then
                        If txtBox.Text = "" Or Not IsNumeric(txtBox.Text) Then
                            txtBox.BackColor = Color.Aqua
                            errors = True
                        Else
                            ' Clears any earlier highlight once the value passes.
                            txtBox.BackColor = Color.Empty
                        End If
                    End If
                End If
            Next
        Next
    End Sub

#End Region


End Class
