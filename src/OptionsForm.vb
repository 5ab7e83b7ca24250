' Options dialog: three combo boxes edit Main's cfg. Loading copies cfg into the combos, any
' change enables Apply, and Apply copies the indexes back into Main.cfg, retitles Main's accuracy
' frames, then disables itself until the next change.
Partial Public Class Options

    '------------------------------------------------
    ' Затваряне на формата

    Private Sub closeForm() Handles btnClose.Click
        Try
            ' Closing keeps only what Apply already wrote; selections not applied are not copied
            ' to cfg.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    '------------------------------------------------
    ' Прилагане настройките

    Private Sub apply() Handles btnApply.Click
        Try
            With Main
                ' SelectedIndex is stored unchanged, so list order carries the meaning: index n of
                ' a digit list means n digits, and index n of cboAADimension is position n in
                ' dimensions.
                .cfg.cDecimalPlaces = cboCDecimalPlaces.SelectedIndex
                .cfg.aaDecimalPlaces = cboAADecimalPlaces.SelectedIndex
                .cfg.aaDimension = cboAADimension.SelectedIndex
            End With

            ' This is the same title formula as Main.mainLoad, rerun so the new unit appears at
            ' once without reopening Main.
            Main.frmArcSectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, Main.dimensions(Main.cfg.aaDimension))
            Main.frmIntersectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, Main.dimensions(Main.cfg.aaDimension))
            Main.frmResectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, Main.dimensions(Main.cfg.aaDimension))

            ' Apply stays disabled until getSelectedIndex sees the next change, which marks the
            ' current choices as applied.
            btnApply.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    '------------------------------------------------
    ' Начални настройки

    Private Sub optionsLoad() Handles MyBase.Load
        Try
            ' Setting SelectedIndex raises SelectedIndexChanged when the value differs, which runs
            ' getSelectedIndex and can leave Apply enabled straight after loading.
            cboCDecimalPlaces.SelectedIndex = Main.cfg.cDecimalPlaces
            cboAADecimalPlaces.SelectedIndex = Main.cfg.aaDecimalPlaces
            cboAADimension.SelectedIndex = Main.cfg.aaDimension
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    Private Sub getSelectedIndex() Handles cboCDecimalPlaces.SelectedIndexChanged, _
                                            cboAADecimalPlaces.SelectedIndexChanged, _
                                            cboAADimension.SelectedIndexChanged

        Try
            btnApply.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try

    End Sub

End Class
