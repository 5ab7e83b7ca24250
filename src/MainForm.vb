' Main form: it holds the program's settings in cfg and lets a checkbox lock or unlock each
' accuracy-analysis input. A button opens the Options dialog, whose Apply writes back into cfg and
' retitles this form's three accuracy frames. On load, cfg gets default values and the frame
' titles are built from the unit chosen by cfg.aaDimension. Two labels hand resource strings to
' the shell. Every handler wraps its work in Try and shows any exception's message in a warning
' box instead of letting it escape.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '------------------------------------------------
    ' Структура на настройките

    Structure Configuration
        ''' <summary>
        ''' Each field stores the SelectedIndex of the matching combo box in Options, so its value
        ''' is also a list position.
        ''' </summary>
        Public cDecimalPlaces As Int32      ' Брой цифри след десетичната запетая при координатите
        Public aaDecimalPlaces As Int32     ' Брой цифри след десетичната запетая при точността
        Public aaDimension As Int32         ' Мерна единица на точността (mm,cm,dm,m)
    End Structure : Public cfg As Configuration

    '------------------------------------------------
    ' Мерни единици

    '------------------------------------------------
    ' Състояние на checkbox-a за оценка на точността

    Private Sub getAAAState() Handles chkArcSectionAccuracyAnalysis.CheckedChanged
        Try
            With txtArcSectionA
                ' Ticking the box makes both inputs editable, and clearing it locks them again, so
                ' A and B can be typed only while the box is ticked.
                .ReadOnly = Not (chkArcSectionAccuracyAnalysis.Checked)
                ' Color.Empty drops any explicit colour, so the box falls back to its default
                ' look, which for a TextBox follows the new ReadOnly state.
                .BackColor = Color.Empty
            End With
            With txtArcSectionB
                .ReadOnly = Not (chkArcSectionAccuracyAnalysis.Checked)
                .BackColor = Color.Empty
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    Private Sub getRAAState() Handles chkResectionAccuracyAnalysis.CheckedChanged
        Try
            With txtResectionMB
                ' Same rule as getAAAState, applied to the single input of the resection analysis.
                .ReadOnly = Not (chkResectionAccuracyAnalysis.Checked)
                .BackColor = Color.Empty
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    Private Sub getIAAState() Handles chkIntersectionAccuracyAnalysis.CheckedChanged
        Try
            With txtIntersectionMB
                .ReadOnly = Not (chkIntersectionAccuracyAnalysis.Checked)
                .BackColor = Color.Empty
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    '------------------------------------------------
    ' Настройки на програмата

    Private Sub showOptionsForm() Handles btnOptions.Click
        Try
            ' ShowDialog blocks until Options closes; its Apply writes cfg and the frame titles
            ' here directly, so nothing is read back afterwards.
            Options.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    '------------------------------------------------
    ' Действия по зареждането на главната форма

    Private Sub mainLoad() Handles MyBase.Load
        Try

            ' настройки

            cfg.cDecimalPlaces = 3      ' число след десетичната запетая при координатите
            ' The defaults are also the combo positions Options shows first: 3 coordinate digits
            ' selects index 3, and 2 accuracy digits selects index 2.
            cfg.aaDecimalPlaces = 2     ' число след десетичната запетая точността
            ' Zero selects the first entry of dimensions for the titles below.
            cfg.aaDimension = 0         ' мерна единица на точността

            ' accuracyAnalysis is used as a format string with the chosen unit as its only
            ' argument; Options.apply rebuilds the same three titles, so both places must change
            ' together.
            frmArcSectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, dimensions(cfg.aaDimension))
            frmIntersectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, dimensions(cfg.aaDimension))
            frmResectionAccuracyAnalysis.Text = String.Format(My.Resources.accuracyAnalysis, dimensions(cfg.aaDimension))

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

    '------------------------------------------------
    ' "Google+"

    Private Sub googlePlus() Handles lblGooglePlus.Click

        Try
            ' The resource string goes to the shell, which opens it with its registered handler;
            ' if that fails, the error is shown rather than thrown.
            Process.Start(My.Resources.googlePlus)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try

    End Sub

    '------------------------------------------------
    ' Домашна страница

    Private Sub homePage() Handles lblHomePage.Click

        Try
            Process.Start(My.Resources.homePage)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try

    End Sub

End Class
