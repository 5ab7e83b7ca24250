' Three checkbox handlers switch accuracy input text boxes between editable and read-only: the
' arc-section box unlocks two fields, the resection and intersection boxes one each. Each handler
' acts only on its own boxes and shares no state with the others. Any exception is shown in a
' message box captioned with defaultError.
Imports System.Math
Partial Public Class PntDet
    Inherits System.Windows.Forms.Form

#Region " Variables"
#End Region

#Region " Controls Declarations "
#End Region

#Region " CheckBoxes"

    ''' <summary>
    ''' Unchecked locks txtArcSectionA and txtArcSectionB so their values can't be edited, and
    ''' checked unlocks them. The text already in them is left unchanged.
    ''' </summary>
    Private Sub chkArcSectionMp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkArcSectionMp.CheckedChanged
        Try
            If Me.chkArcSectionMp.Checked = True Then
                With txtArcSectionA
                    .ReadOnly = False
                    ' Color.Empty clears any explicitly set colour, so the text box falls back to
                    ' its default background for the ReadOnly state just set, which is why both
                    ' branches assign it.
                    .BackColor = Color.Empty
                End With
                With txtArcSectionB
                    .ReadOnly = False
                    .BackColor = Color.Empty
                End With
            Else
                With txtArcSectionA
                    .ReadOnly = True
                    .BackColor = Color.Empty
                End With
                With txtArcSectionB
                    .ReadOnly = True
                    .BackColor = Color.Empty
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles editing of the single resection accuracy field, in the same way as the arc-section
    ''' handler.
    ''' </summary>
    Private Sub chkResectionMp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkResectionMp.CheckedChanged
        Try
            If Me.chkResectionMp.Checked = True Then
                With txtResectionMB
                    .ReadOnly = False
                    .BackColor = Color.Empty
                End With
            Else
                With txtResectionMB
                    .ReadOnly = True
                    .BackColor = Color.Empty
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the intersection accuracy field, txtIntersectionMB.
    ''' </summary>
    Private Sub chkIntersectionMp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntersectionMp.CheckedChanged
        Try
            If Me.chkIntersectionMp.Checked = True Then
                With txtIntersectionMB
                    .ReadOnly = False
                    .BackColor = Color.Empty
                End With
            Else
                With txtIntersectionMB
                    .ReadOnly = True
                    .BackColor = Color.Empty
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try
    End Sub

#End Region

End Class
