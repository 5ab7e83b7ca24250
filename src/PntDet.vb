' Holds the state and the controls of a Windows Forms window that groups its text boxes, labels,
' check boxes and picture boxes into panels: a direct panel with points A and B, a reverse panel
' with two observation values and points A and B, and arc section, resection and intersection
' panels with their own value boxes and scheme pictures. The constructor runs InitializeComponent
' to build those controls, and Dispose releases the components container before the base form is
' cleaned up. The private fields hold per-form values that any member of this partial class can
' reach.
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PntDet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Message text kept per form instance, held as a String field so it can be reused wherever the
    ''' class reports bad input.
    ''' </summary>
    Private invalidData As String = "Невалидни данни"
    ''' <summary>
    ''' Declared without As, so at class level this field is typed Object whatever Option Infer
    ''' says, and uses of it are late-bound.
    ''' </summary>
    Private defaultError = "Грешка"
    Private ro As Double = 636.6197
    ''' <summary>
    ''' Also typed Object for lack of an As clause, so members of the Angle instance are resolved at
    ''' run time; each form gets its own instance when constructed.
    ''' </summary>
    Private angle = New Angle()
    ''' <summary>
    ''' Starts False for every new form; being an instance field, it keeps its value between calls
    ''' on the same form until code resets it.
    ''' </summary>
    Private errors As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields below are Nothing
    ''' until they are assigned, and any code touching them earlier would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма се намесва и изчиства компонентите.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, not when disposing is
            ' False, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is disposed even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Изисквано от Windows форм дизайнера
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field attaches every handler declared with Handles on it, and
    ''' reassigning it moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents frmDirectPntA As System.Windows.Forms.GroupBox
    Friend WithEvents txtDirectXA As System.Windows.Forms.TextBox
    Friend WithEvents txtDirectYA As System.Windows.Forms.TextBox
    Friend WithEvents lblDirectXA As System.Windows.Forms.Label
    Friend WithEvents lblDirectYA As System.Windows.Forms.Label
    Friend WithEvents frmDirectPntB As System.Windows.Forms.GroupBox
    Friend WithEvents txtDirectXB As System.Windows.Forms.TextBox
    Friend WithEvents txtDirectYB As System.Windows.Forms.TextBox
    Friend WithEvents lblDirectXB As System.Windows.Forms.Label
    Friend WithEvents lblDirectYB As System.Windows.Forms.Label
    Friend WithEvents btnDirectSolve As System.Windows.Forms.Button
    ''' <summary>
    ''' The reverse inputs mirror the direct ones: two observation boxes plus separate boxes for
    ''' points A and B.
    ''' </summary>
    Friend WithEvents frmReverseObs As System.Windows.Forms.GroupBox
    Friend WithEvents txtReverseSAB As System.Windows.Forms.TextBox
    Friend WithEvents txtReverseAAB As System.Windows.Forms.TextBox
    Friend WithEvents lblReverseSAB As System.Windows.Forms.Label
    Friend WithEvents lblReverseAAB As System.Windows.Forms.Label
    Friend WithEvents frmReversePntB As System.Windows.Forms.GroupBox
    Friend WithEvents txtReverseXB As System.Windows.Forms.TextBox
    Friend WithEvents txtReverseYB As System.Windows.Forms.TextBox
    Friend WithEvents lblReverseXB As System.Windows.Forms.Label
    Friend WithEvents lblReverseYB As System.Windows.Forms.Label
    Friend WithEvents frmReversePntA As System.Windows.Forms.GroupBox
    Friend WithEvents txtReverseXA As System.Windows.Forms.TextBox
    Friend WithEvents txtReverseYA As System.Windows.Forms.TextBox
    Friend WithEvents lblReverseXA As System.Windows.Forms.Label
    Friend WithEvents lblReverseYA As System.Windows.Forms.Label
    Friend WithEvents ReverseSolveButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of the arc section, resection and intersection panels follows one pattern: a group of
    ''' value boxes with labels, a group holding a scheme picture, and a check box.
    ''' </summary>
    Friend WithEvents frmArcSectionConst As System.Windows.Forms.GroupBox
    Friend WithEvents txtArcSectionA As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionB As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionA As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionB As System.Windows.Forms.Label
    Friend WithEvents frmArcSectionMp As System.Windows.Forms.GroupBox
    Friend WithEvents txtArcSectionMp As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionMp As System.Windows.Forms.Label
    Friend WithEvents txtArcSectionMx As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionMy As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionMx As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionMy As System.Windows.Forms.Label
    Friend WithEvents ArcSectionShema As System.Windows.Forms.PictureBox
    Friend WithEvents frmArcSectionPbx As System.Windows.Forms.GroupBox
    Friend WithEvents frmResectionPbx As System.Windows.Forms.GroupBox
    Friend WithEvents ResectionShema As System.Windows.Forms.PictureBox
    Friend WithEvents frmResectionMp As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionMp As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionMp As System.Windows.Forms.Label
    Friend WithEvents txtResectionMx As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionMy As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionMx As System.Windows.Forms.Label
    Friend WithEvents lblResectionMy As System.Windows.Forms.Label
    Friend WithEvents frmResectionMB As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionMB As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionMB As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionMB As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionMB As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionMB As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionMP As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionMp As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionMp As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionPbx As System.Windows.Forms.GroupBox
    Friend WithEvents IntersectionShema As System.Windows.Forms.PictureBox
    Friend WithEvents lblGooglePlus As System.Windows.Forms.Label
    ''' <summary>
    ''' These three check boxes are fields of the form only; what checking them changes is decided
    ''' by code outside these declarations.
    ''' </summary>
    Friend WithEvents chkArcSectionMp As System.Windows.Forms.CheckBox
    Friend WithEvents chkResectionMp As System.Windows.Forms.CheckBox
    Friend WithEvents chkIntersectionMp As System.Windows.Forms.CheckBox

End Class
