<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTab As System.Windows.Forms.TabControl
    Friend WithEvents ArcSecTab As System.Windows.Forms.TabPage
    Friend WithEvents InterSecTab As System.Windows.Forms.TabPage
    Friend WithEvents lblArcSectionSBP As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionSAP As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionYB As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionXB As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionYA As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionXA As System.Windows.Forms.Label
    Friend WithEvents txtArcSectionSBP As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionSAP As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionYB As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionXB As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionYA As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionXA As System.Windows.Forms.TextBox
    Friend WithEvents btnArcSectionSolve As System.Windows.Forms.Button
    Friend WithEvents frmArcSectionPntB As System.Windows.Forms.GroupBox
    Friend WithEvents frmArcSectionPntA As System.Windows.Forms.GroupBox
    Friend WithEvents frmArcSectionS As System.Windows.Forms.GroupBox
    Friend WithEvents frmArcSectionPntP As System.Windows.Forms.GroupBox
    Friend WithEvents txtArcSectionXP As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionYP As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionXP As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionYP As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionPntP As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionXP As System.Windows.Forms.TextBox
    Friend WithEvents txtIntersectionYP As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionXP As System.Windows.Forms.Label
    Friend WithEvents lblIntersectionYP As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionB As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIntersectionB2 As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionB1 As System.Windows.Forms.Label
    Friend WithEvents lblIntersectionB2 As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionPntB As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionXB As System.Windows.Forms.TextBox
    Friend WithEvents txtIntersectionYB As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionXB As System.Windows.Forms.Label
    Friend WithEvents lblIntersectionYB As System.Windows.Forms.Label
    Friend WithEvents frmIntersectionPntA As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionXA As System.Windows.Forms.TextBox
    Friend WithEvents txtIntersectionYA As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionXA As System.Windows.Forms.Label
    Friend WithEvents lblIntersectionYA As System.Windows.Forms.Label
    Friend WithEvents btnIntersectionSolve As System.Windows.Forms.Button
    Friend WithEvents ReSecTab As System.Windows.Forms.TabPage
    Friend WithEvents frmResectionPntA As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionXA As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionYA As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionXA As System.Windows.Forms.Label
    Friend WithEvents lblResectionYA As System.Windows.Forms.Label
    Friend WithEvents frmResectionPntP As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionXP As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionYP As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionXP As System.Windows.Forms.Label
    Friend WithEvents lblResectionYP As System.Windows.Forms.Label
    Friend WithEvents frmResectionPntC As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionXC As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionYC As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionXC As System.Windows.Forms.Label
    Friend WithEvents lblResectionYC As System.Windows.Forms.Label
    Friend WithEvents frmResectionPntB As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionXB As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionYB As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionXB As System.Windows.Forms.Label
    Friend WithEvents lblResectionYB As System.Windows.Forms.Label
    Friend WithEvents frmResectionB As System.Windows.Forms.GroupBox
    Friend WithEvents txtResectionB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtResectionB2 As System.Windows.Forms.TextBox
    Friend WithEvents lblResectionB1 As System.Windows.Forms.Label
    Friend WithEvents lblResectionB2 As System.Windows.Forms.Label
    Friend WithEvents btnResectionSolve As System.Windows.Forms.Button
    Friend WithEvents DirTab As System.Windows.Forms.TabPage
    Friend WithEvents RevTab As System.Windows.Forms.TabPage
    Friend WithEvents frmDirectObs As System.Windows.Forms.GroupBox
    Friend WithEvents txtDirectSAB As System.Windows.Forms.TextBox
    Friend WithEvents txtDirectAAB As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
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
    Friend WithEvents btnReverseSolve As System.Windows.Forms.Button
    Friend WithEvents frmArcSectionConst As System.Windows.Forms.GroupBox
    Friend WithEvents txtArcSectionA As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionB As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionA As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionB As System.Windows.Forms.Label
    Friend WithEvents frmArcSectionAccuracyAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents txtArcSectionMp As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionMp As System.Windows.Forms.Label
    Friend WithEvents txtArcSectionMx As System.Windows.Forms.TextBox
    Friend WithEvents txtArcSectionMy As System.Windows.Forms.TextBox
    Friend WithEvents lblArcSectionMx As System.Windows.Forms.Label
    Friend WithEvents lblArcSectionMy As System.Windows.Forms.Label
    Friend WithEvents frmResectionAccuracyAnalysis As System.Windows.Forms.GroupBox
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
    Friend WithEvents frmIntersectionAccuracyAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents txtIntersectionMp As System.Windows.Forms.TextBox
    Friend WithEvents lblIntersectionMp As System.Windows.Forms.Label
    Friend WithEvents lblGooglePlus As System.Windows.Forms.Label
    Friend WithEvents chkArcSectionAccuracyAnalysis As System.Windows.Forms.CheckBox
    Friend WithEvents chkResectionAccuracyAnalysis As System.Windows.Forms.CheckBox
    Friend WithEvents chkIntersectionAccuracyAnalysis As System.Windows.Forms.CheckBox
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents lblHomePage As System.Windows.Forms.Label
End Class
