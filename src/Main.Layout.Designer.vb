Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MainTab = New System.Windows.Forms.TabControl
        Me.InterSecTab = New System.Windows.Forms.TabPage
        Me.frmIntersectionMB = New System.Windows.Forms.GroupBox
        Me.chkIntersectionAccuracyAnalysis = New System.Windows.Forms.CheckBox
        Me.txtIntersectionMB = New System.Windows.Forms.TextBox
        Me.lblIntersectionMB = New System.Windows.Forms.Label
        Me.frmIntersectionAccuracyAnalysis = New System.Windows.Forms.GroupBox
        Me.txtIntersectionMp = New System.Windows.Forms.TextBox
        Me.lblIntersectionMp = New System.Windows.Forms.Label
        Me.btnIntersectionSolve = New System.Windows.Forms.Button
        Me.frmIntersectionPntP = New System.Windows.Forms.GroupBox
        Me.txtIntersectionXP = New System.Windows.Forms.TextBox
        Me.txtIntersectionYP = New System.Windows.Forms.TextBox
        Me.lblIntersectionXP = New System.Windows.Forms.Label
        Me.lblIntersectionYP = New System.Windows.Forms.Label
        Me.frmIntersectionB = New System.Windows.Forms.GroupBox
        Me.txtIntersectionB1 = New System.Windows.Forms.TextBox
        Me.txtIntersectionB2 = New System.Windows.Forms.TextBox
        Me.lblIntersectionB1 = New System.Windows.Forms.Label
        Me.lblIntersectionB2 = New System.Windows.Forms.Label
        Me.frmIntersectionPntB = New System.Windows.Forms.GroupBox
        Me.txtIntersectionXB = New System.Windows.Forms.TextBox
        Me.txtIntersectionYB = New System.Windows.Forms.TextBox
        Me.lblIntersectionXB = New System.Windows.Forms.Label
        Me.lblIntersectionYB = New System.Windows.Forms.Label
        Me.frmIntersectionPntA = New System.Windows.Forms.GroupBox
        Me.txtIntersectionXA = New System.Windows.Forms.TextBox
        Me.txtIntersectionYA = New System.Windows.Forms.TextBox
        Me.lblIntersectionXA = New System.Windows.Forms.Label
        Me.lblIntersectionYA = New System.Windows.Forms.Label
        Me.ReSecTab = New System.Windows.Forms.TabPage
        Me.frmResectionMB = New System.Windows.Forms.GroupBox
        Me.chkResectionAccuracyAnalysis = New System.Windows.Forms.CheckBox
        Me.txtResectionMB = New System.Windows.Forms.TextBox
        Me.lblResectionMB = New System.Windows.Forms.Label
        Me.frmResectionAccuracyAnalysis = New System.Windows.Forms.GroupBox
        Me.txtResectionMp = New System.Windows.Forms.TextBox
        Me.lblResectionMp = New System.Windows.Forms.Label
        Me.txtResectionMx = New System.Windows.Forms.TextBox
        Me.txtResectionMy = New System.Windows.Forms.TextBox
        Me.lblResectionMx = New System.Windows.Forms.Label
        Me.lblResectionMy = New System.Windows.Forms.Label
        Me.btnResectionSolve = New System.Windows.Forms.Button
        Me.frmResectionPntP = New System.Windows.Forms.GroupBox
        Me.txtResectionXP = New System.Windows.Forms.TextBox
        Me.txtResectionYP = New System.Windows.Forms.TextBox
        Me.lblResectionXP = New System.Windows.Forms.Label
        Me.lblResectionYP = New System.Windows.Forms.Label
        Me.frmResectionPntC = New System.Windows.Forms.GroupBox
        Me.txtResectionXC = New System.Windows.Forms.TextBox
        Me.txtResectionYC = New System.Windows.Forms.TextBox
        Me.lblResectionXC = New System.Windows.Forms.Label
        Me.lblResectionYC = New System.Windows.Forms.Label
        Me.frmResectionPntB = New System.Windows.Forms.GroupBox
        Me.txtResectionXB = New System.Windows.Forms.TextBox
        Me.txtResectionYB = New System.Windows.Forms.TextBox
        Me.lblResectionXB = New System.Windows.Forms.Label
        Me.lblResectionYB = New System.Windows.Forms.Label
        Me.frmResectionB = New System.Windows.Forms.GroupBox
        Me.txtResectionB1 = New System.Windows.Forms.TextBox
        Me.txtResectionB2 = New System.Windows.Forms.TextBox
        Me.lblResectionB1 = New System.Windows.Forms.Label
        Me.lblResectionB2 = New System.Windows.Forms.Label
        Me.frmResectionPntA = New System.Windows.Forms.GroupBox
        Me.txtResectionXA = New System.Windows.Forms.TextBox
        Me.txtResectionYA = New System.Windows.Forms.TextBox
        Me.lblResectionXA = New System.Windows.Forms.Label
        Me.lblResectionYA = New System.Windows.Forms.Label
        Me.ArcSecTab = New System.Windows.Forms.TabPage
        Me.frmArcSectionAccuracyAnalysis = New System.Windows.Forms.GroupBox
        Me.txtArcSectionMp = New System.Windows.Forms.TextBox
        Me.lblArcSectionMp = New System.Windows.Forms.Label
        Me.txtArcSectionMx = New System.Windows.Forms.TextBox
        Me.txtArcSectionMy = New System.Windows.Forms.TextBox
        Me.lblArcSectionMx = New System.Windows.Forms.Label
        Me.lblArcSectionMy = New System.Windows.Forms.Label
        Me.frmArcSectionConst = New System.Windows.Forms.GroupBox
        Me.chkArcSectionAccuracyAnalysis = New System.Windows.Forms.CheckBox
        Me.txtArcSectionA = New System.Windows.Forms.TextBox
        Me.txtArcSectionB = New System.Windows.Forms.TextBox
        Me.lblArcSectionA = New System.Windows.Forms.Label
        Me.lblArcSectionB = New System.Windows.Forms.Label
        Me.frmArcSectionPntP = New System.Windows.Forms.GroupBox
        Me.txtArcSectionXP = New System.Windows.Forms.TextBox
        Me.txtArcSectionYP = New System.Windows.Forms.TextBox
        Me.lblArcSectionXP = New System.Windows.Forms.Label
        Me.lblArcSectionYP = New System.Windows.Forms.Label
        Me.frmArcSectionS = New System.Windows.Forms.GroupBox
        Me.txtArcSectionSAP = New System.Windows.Forms.TextBox
        Me.txtArcSectionSBP = New System.Windows.Forms.TextBox
        Me.lblArcSectionSAP = New System.Windows.Forms.Label
        Me.lblArcSectionSBP = New System.Windows.Forms.Label
        Me.frmArcSectionPntB = New System.Windows.Forms.GroupBox
        Me.txtArcSectionXB = New System.Windows.Forms.TextBox
        Me.txtArcSectionYB = New System.Windows.Forms.TextBox
        Me.lblArcSectionXB = New System.Windows.Forms.Label
        Me.lblArcSectionYB = New System.Windows.Forms.Label
        Me.btnArcSectionSolve = New System.Windows.Forms.Button
        Me.frmArcSectionPntA = New System.Windows.Forms.GroupBox
        Me.txtArcSectionXA = New System.Windows.Forms.TextBox
        Me.txtArcSectionYA = New System.Windows.Forms.TextBox
        Me.lblArcSectionXA = New System.Windows.Forms.Label
        Me.lblArcSectionYA = New System.Windows.Forms.Label
        Me.DirTab = New System.Windows.Forms.TabPage
        Me.btnDirectSolve = New System.Windows.Forms.Button
        Me.frmDirectPntB = New System.Windows.Forms.GroupBox
        Me.txtDirectXB = New System.Windows.Forms.TextBox
        Me.txtDirectYB = New System.Windows.Forms.TextBox
        Me.lblDirectXB = New System.Windows.Forms.Label
        Me.lblDirectYB = New System.Windows.Forms.Label
        Me.frmDirectObs = New System.Windows.Forms.GroupBox
        Me.txtDirectSAB = New System.Windows.Forms.TextBox
        Me.txtDirectAAB = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.frmDirectPntA = New System.Windows.Forms.GroupBox
        Me.txtDirectXA = New System.Windows.Forms.TextBox
        Me.txtDirectYA = New System.Windows.Forms.TextBox
        Me.lblDirectXA = New System.Windows.Forms.Label
        Me.lblDirectYA = New System.Windows.Forms.Label
        Me.RevTab = New System.Windows.Forms.TabPage
        Me.btnReverseSolve = New System.Windows.Forms.Button
        Me.frmReverseObs = New System.Windows.Forms.GroupBox
        Me.txtReverseSAB = New System.Windows.Forms.TextBox
        Me.txtReverseAAB = New System.Windows.Forms.TextBox
        Me.lblReverseSAB = New System.Windows.Forms.Label
        Me.lblReverseAAB = New System.Windows.Forms.Label
        Me.frmReversePntB = New System.Windows.Forms.GroupBox
        Me.txtReverseXB = New System.Windows.Forms.TextBox
        Me.txtReverseYB = New System.Windows.Forms.TextBox
        Me.lblReverseXB = New System.Windows.Forms.Label
        Me.lblReverseYB = New System.Windows.Forms.Label
        Me.frmReversePntA = New System.Windows.Forms.GroupBox
        Me.txtReverseXA = New System.Windows.Forms.TextBox
        Me.txtReverseYA = New System.Windows.Forms.TextBox
        Me.lblReverseXA = New System.Windows.Forms.Label
        Me.lblReverseYA = New System.Windows.Forms.Label
        Me.lblGooglePlus = New System.Windows.Forms.Label
        Me.btnOptions = New System.Windows.Forms.Button
        Me.lblHomePage = New System.Windows.Forms.Label
        Me.MainTab.SuspendLayout()
        Me.InterSecTab.SuspendLayout()
        Me.frmIntersectionMB.SuspendLayout()
        Me.frmIntersectionAccuracyAnalysis.SuspendLayout()
        Me.frmIntersectionPntP.SuspendLayout()
        Me.frmIntersectionB.SuspendLayout()
        Me.frmIntersectionPntB.SuspendLayout()
        Me.frmIntersectionPntA.SuspendLayout()
        Me.ReSecTab.SuspendLayout()
        Me.frmResectionMB.SuspendLayout()
        Me.frmResectionAccuracyAnalysis.SuspendLayout()
        Me.frmResectionPntP.SuspendLayout()
        Me.frmResectionPntC.SuspendLayout()
        Me.frmResectionPntB.SuspendLayout()
        Me.frmResectionB.SuspendLayout()
        Me.frmResectionPntA.SuspendLayout()
        Me.ArcSecTab.SuspendLayout()
        Me.frmArcSectionAccuracyAnalysis.SuspendLayout()
        Me.frmArcSectionConst.SuspendLayout()
        Me.frmArcSectionPntP.SuspendLayout()
        Me.frmArcSectionS.SuspendLayout()
        Me.frmArcSectionPntB.SuspendLayout()
        Me.frmArcSectionPntA.SuspendLayout()
        Me.DirTab.SuspendLayout()
        Me.frmDirectPntB.SuspendLayout()
        Me.frmDirectObs.SuspendLayout()
        Me.frmDirectPntA.SuspendLayout()
        Me.RevTab.SuspendLayout()
        Me.frmReverseObs.SuspendLayout()
        Me.frmReversePntB.SuspendLayout()
        Me.frmReversePntA.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTab
        '
        Me.MainTab.Controls.Add(Me.InterSecTab)
        Me.MainTab.Controls.Add(Me.ReSecTab)
        Me.MainTab.Controls.Add(Me.ArcSecTab)
        Me.MainTab.Controls.Add(Me.DirTab)
        Me.MainTab.Controls.Add(Me.RevTab)
        Me.MainTab.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MainTab.Location = New System.Drawing.Point(12, 10)
        Me.MainTab.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.MainTab.Name = "MainTab"
        Me.MainTab.SelectedIndex = 0
        Me.MainTab.Size = New System.Drawing.Size(723, 490)
        Me.MainTab.TabIndex = 0
        Me.MainTab.TabStop = False
        '
        'InterSecTab
        '
        Me.InterSecTab.Controls.Add(Me.frmIntersectionMB)
        Me.InterSecTab.Controls.Add(Me.frmIntersectionAccuracyAnalysis)
        Me.InterSecTab.Controls.Add(Me.btnIntersectionSolve)
        Me.InterSecTab.Controls.Add(Me.frmIntersectionPntP)
        Me.InterSecTab.Controls.Add(Me.frmIntersectionB)
        Me.InterSecTab.Controls.Add(Me.frmIntersectionPntB)
        Me.InterSecTab.Controls.Add(Me.frmIntersectionPntA)
        Me.InterSecTab.Location = New System.Drawing.Point(4, 22)
        Me.InterSecTab.Name = "InterSecTab"
        Me.InterSecTab.Padding = New System.Windows.Forms.Padding(3)
        Me.InterSecTab.Size = New System.Drawing.Size(715, 464)
        Me.InterSecTab.TabIndex = 1
        Me.InterSecTab.Text = "Права засечка"
        Me.InterSecTab.UseVisualStyleBackColor = True
        '
        'frmIntersectionMB
        '
        Me.frmIntersectionMB.Controls.Add(Me.chkIntersectionAccuracyAnalysis)
        Me.frmIntersectionMB.Controls.Add(Me.txtIntersectionMB)
        Me.frmIntersectionMB.Controls.Add(Me.lblIntersectionMB)
        Me.frmIntersectionMB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionMB.Location = New System.Drawing.Point(7, 249)
        Me.frmIntersectionMB.Name = "frmIntersectionMB"
        Me.frmIntersectionMB.Size = New System.Drawing.Size(233, 50)
        Me.frmIntersectionMB.TabIndex = 3
        Me.frmIntersectionMB.TabStop = False
        Me.frmIntersectionMB.Text = "Точност [cc]"
        '
        'chkIntersectionAccuracyAnalysis
        '
        Me.chkIntersectionAccuracyAnalysis.AutoSize = True
        Me.chkIntersectionAccuracyAnalysis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIntersectionAccuracyAnalysis.Location = New System.Drawing.Point(210, 22)
        Me.chkIntersectionAccuracyAnalysis.Name = "chkIntersectionAccuracyAnalysis"
        Me.chkIntersectionAccuracyAnalysis.Size = New System.Drawing.Size(15, 14)
        Me.chkIntersectionAccuracyAnalysis.TabIndex = 0
        Me.chkIntersectionAccuracyAnalysis.TabStop = False
        Me.chkIntersectionAccuracyAnalysis.UseVisualStyleBackColor = True
        '
        'txtIntersectionMB
        '
        Me.txtIntersectionMB.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionMB.MaxLength = 20
        Me.txtIntersectionMB.Name = "txtIntersectionMB"
        Me.txtIntersectionMB.ReadOnly = True
        Me.txtIntersectionMB.Size = New System.Drawing.Size(142, 21)
        Me.txtIntersectionMB.TabIndex = 6
        '
        'lblIntersectionMB
        '
        Me.lblIntersectionMB.AutoSize = True
        Me.lblIntersectionMB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionMB.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionMB.Name = "lblIntersectionMB"
        Me.lblIntersectionMB.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionMB.TabIndex = 6
        Me.lblIntersectionMB.Text = "mB ="
        '
        'frmIntersectionAccuracyAnalysis
        '
        Me.frmIntersectionAccuracyAnalysis.Controls.Add(Me.txtIntersectionMp)
        Me.frmIntersectionAccuracyAnalysis.Controls.Add(Me.lblIntersectionMp)
        Me.frmIntersectionAccuracyAnalysis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionAccuracyAnalysis.Location = New System.Drawing.Point(488, 6)
        Me.frmIntersectionAccuracyAnalysis.Name = "frmIntersectionAccuracyAnalysis"
        Me.frmIntersectionAccuracyAnalysis.Size = New System.Drawing.Size(219, 105)
        Me.frmIntersectionAccuracyAnalysis.TabIndex = 5
        Me.frmIntersectionAccuracyAnalysis.TabStop = False
        Me.frmIntersectionAccuracyAnalysis.Text = "Оценка на точността [{0}]"
        '
        'txtIntersectionMp
        '
        Me.txtIntersectionMp.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionMp.MaxLength = 20
        Me.txtIntersectionMp.Name = "txtIntersectionMp"
        Me.txtIntersectionMp.ReadOnly = True
        Me.txtIntersectionMp.Size = New System.Drawing.Size(139, 21)
        Me.txtIntersectionMp.TabIndex = 9
        '
        'lblIntersectionMp
        '
        Me.lblIntersectionMp.AutoSize = True
        Me.lblIntersectionMp.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionMp.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionMp.Name = "lblIntersectionMp"
        Me.lblIntersectionMp.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionMp.TabIndex = 8
        Me.lblIntersectionMp.Text = "mp ="
        '
        'btnIntersectionSolve
        '
        Me.btnIntersectionSolve.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIntersectionSolve.Location = New System.Drawing.Point(135, 305)
        Me.btnIntersectionSolve.Name = "btnIntersectionSolve"
        Me.btnIntersectionSolve.Size = New System.Drawing.Size(105, 25)
        Me.btnIntersectionSolve.TabIndex = 10
        Me.btnIntersectionSolve.Text = "Изчисления"
        Me.btnIntersectionSolve.UseVisualStyleBackColor = True
        '
        'frmIntersectionPntP
        '
        Me.frmIntersectionPntP.BackColor = System.Drawing.Color.Transparent
        Me.frmIntersectionPntP.Controls.Add(Me.txtIntersectionXP)
        Me.frmIntersectionPntP.Controls.Add(Me.txtIntersectionYP)
        Me.frmIntersectionPntP.Controls.Add(Me.lblIntersectionXP)
        Me.frmIntersectionPntP.Controls.Add(Me.lblIntersectionYP)
        Me.frmIntersectionPntP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionPntP.Location = New System.Drawing.Point(247, 6)
        Me.frmIntersectionPntP.Name = "frmIntersectionPntP"
        Me.frmIntersectionPntP.Size = New System.Drawing.Size(233, 105)
        Me.frmIntersectionPntP.TabIndex = 4
        Me.frmIntersectionPntP.TabStop = False
        Me.frmIntersectionPntP.Text = "Точка P"
        '
        'txtIntersectionXP
        '
        Me.txtIntersectionXP.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionXP.MaxLength = 20
        Me.txtIntersectionXP.Name = "txtIntersectionXP"
        Me.txtIntersectionXP.ReadOnly = True
        Me.txtIntersectionXP.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionXP.TabIndex = 7
        '
        'txtIntersectionYP
        '
        Me.txtIntersectionYP.Location = New System.Drawing.Point(62, 45)
        Me.txtIntersectionYP.MaxLength = 20
        Me.txtIntersectionYP.Name = "txtIntersectionYP"
        Me.txtIntersectionYP.ReadOnly = True
        Me.txtIntersectionYP.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionYP.TabIndex = 8
        '
        'lblIntersectionXP
        '
        Me.lblIntersectionXP.AutoSize = True
        Me.lblIntersectionXP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionXP.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionXP.Name = "lblIntersectionXP"
        Me.lblIntersectionXP.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionXP.TabIndex = 8
        Me.lblIntersectionXP.Text = "XP ="
        '
        'lblIntersectionYP
        '
        Me.lblIntersectionYP.AutoSize = True
        Me.lblIntersectionYP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionYP.Location = New System.Drawing.Point(20, 48)
        Me.lblIntersectionYP.Name = "lblIntersectionYP"
        Me.lblIntersectionYP.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionYP.TabIndex = 9
        Me.lblIntersectionYP.Text = "YP ="
        '
        'frmIntersectionB
        '
        Me.frmIntersectionB.Controls.Add(Me.txtIntersectionB1)
        Me.frmIntersectionB.Controls.Add(Me.txtIntersectionB2)
        Me.frmIntersectionB.Controls.Add(Me.lblIntersectionB1)
        Me.frmIntersectionB.Controls.Add(Me.lblIntersectionB2)
        Me.frmIntersectionB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionB.Location = New System.Drawing.Point(7, 168)
        Me.frmIntersectionB.Name = "frmIntersectionB"
        Me.frmIntersectionB.Size = New System.Drawing.Size(233, 75)
        Me.frmIntersectionB.TabIndex = 2
        Me.frmIntersectionB.TabStop = False
        Me.frmIntersectionB.Text = "Измерени ъгли [g]"
        '
        'txtIntersectionB1
        '
        Me.txtIntersectionB1.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionB1.MaxLength = 20
        Me.txtIntersectionB1.Name = "txtIntersectionB1"
        Me.txtIntersectionB1.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionB1.TabIndex = 4
        '
        'txtIntersectionB2
        '
        Me.txtIntersectionB2.Location = New System.Drawing.Point(62, 45)
        Me.txtIntersectionB2.MaxLength = 20
        Me.txtIntersectionB2.Name = "txtIntersectionB2"
        Me.txtIntersectionB2.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionB2.TabIndex = 5
        '
        'lblIntersectionB1
        '
        Me.lblIntersectionB1.AutoSize = True
        Me.lblIntersectionB1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionB1.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionB1.Name = "lblIntersectionB1"
        Me.lblIntersectionB1.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionB1.TabIndex = 10
        Me.lblIntersectionB1.Text = "B1 ="
        '
        'lblIntersectionB2
        '
        Me.lblIntersectionB2.AutoSize = True
        Me.lblIntersectionB2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionB2.Location = New System.Drawing.Point(20, 48)
        Me.lblIntersectionB2.Name = "lblIntersectionB2"
        Me.lblIntersectionB2.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionB2.TabIndex = 11
        Me.lblIntersectionB2.Text = "B2 ="
        '
        'frmIntersectionPntB
        '
        Me.frmIntersectionPntB.Controls.Add(Me.txtIntersectionXB)
        Me.frmIntersectionPntB.Controls.Add(Me.txtIntersectionYB)
        Me.frmIntersectionPntB.Controls.Add(Me.lblIntersectionXB)
        Me.frmIntersectionPntB.Controls.Add(Me.lblIntersectionYB)
        Me.frmIntersectionPntB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionPntB.Location = New System.Drawing.Point(7, 87)
        Me.frmIntersectionPntB.Name = "frmIntersectionPntB"
        Me.frmIntersectionPntB.Size = New System.Drawing.Size(233, 75)
        Me.frmIntersectionPntB.TabIndex = 1
        Me.frmIntersectionPntB.TabStop = False
        Me.frmIntersectionPntB.Text = "Точка B"
        '
        'txtIntersectionXB
        '
        Me.txtIntersectionXB.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionXB.MaxLength = 20
        Me.txtIntersectionXB.Name = "txtIntersectionXB"
        Me.txtIntersectionXB.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionXB.TabIndex = 2
        '
        'txtIntersectionYB
        '
        Me.txtIntersectionYB.Location = New System.Drawing.Point(62, 45)
        Me.txtIntersectionYB.MaxLength = 20
        Me.txtIntersectionYB.Name = "txtIntersectionYB"
        Me.txtIntersectionYB.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionYB.TabIndex = 3
        '
        'lblIntersectionXB
        '
        Me.lblIntersectionXB.AutoSize = True
        Me.lblIntersectionXB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionXB.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionXB.Name = "lblIntersectionXB"
        Me.lblIntersectionXB.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionXB.TabIndex = 8
        Me.lblIntersectionXB.Text = "XB ="
        '
        'lblIntersectionYB
        '
        Me.lblIntersectionYB.AutoSize = True
        Me.lblIntersectionYB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionYB.Location = New System.Drawing.Point(20, 48)
        Me.lblIntersectionYB.Name = "lblIntersectionYB"
        Me.lblIntersectionYB.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionYB.TabIndex = 9
        Me.lblIntersectionYB.Text = "YB ="
        '
        'frmIntersectionPntA
        '
        Me.frmIntersectionPntA.Controls.Add(Me.txtIntersectionXA)
        Me.frmIntersectionPntA.Controls.Add(Me.txtIntersectionYA)
        Me.frmIntersectionPntA.Controls.Add(Me.lblIntersectionXA)
        Me.frmIntersectionPntA.Controls.Add(Me.lblIntersectionYA)
        Me.frmIntersectionPntA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIntersectionPntA.Location = New System.Drawing.Point(7, 6)
        Me.frmIntersectionPntA.Name = "frmIntersectionPntA"
        Me.frmIntersectionPntA.Size = New System.Drawing.Size(233, 75)
        Me.frmIntersectionPntA.TabIndex = 0
        Me.frmIntersectionPntA.TabStop = False
        Me.frmIntersectionPntA.Text = "Точка A"
        '
        'txtIntersectionXA
        '
        Me.txtIntersectionXA.Location = New System.Drawing.Point(62, 19)
        Me.txtIntersectionXA.MaxLength = 20
        Me.txtIntersectionXA.Name = "txtIntersectionXA"
        Me.txtIntersectionXA.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionXA.TabIndex = 0
        Me.txtIntersectionXA.Tag = ""
        '
        'txtIntersectionYA
        '
        Me.txtIntersectionYA.Location = New System.Drawing.Point(62, 45)
        Me.txtIntersectionYA.MaxLength = 20
        Me.txtIntersectionYA.Name = "txtIntersectionYA"
        Me.txtIntersectionYA.Size = New System.Drawing.Size(163, 21)
        Me.txtIntersectionYA.TabIndex = 1
        '
        'lblIntersectionXA
        '
        Me.lblIntersectionXA.AutoSize = True
        Me.lblIntersectionXA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionXA.Location = New System.Drawing.Point(20, 22)
        Me.lblIntersectionXA.Name = "lblIntersectionXA"
        Me.lblIntersectionXA.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionXA.TabIndex = 6
        Me.lblIntersectionXA.Text = "XA ="
        '
        'lblIntersectionYA
        '
        Me.lblIntersectionYA.AutoSize = True
        Me.lblIntersectionYA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblIntersectionYA.Location = New System.Drawing.Point(20, 48)
        Me.lblIntersectionYA.Name = "lblIntersectionYA"
        Me.lblIntersectionYA.Size = New System.Drawing.Size(35, 14)
        Me.lblIntersectionYA.TabIndex = 7
        Me.lblIntersectionYA.Text = "YA ="
        '
        'ReSecTab
        '
        Me.ReSecTab.Controls.Add(Me.frmResectionMB)
        Me.ReSecTab.Controls.Add(Me.frmResectionAccuracyAnalysis)
        Me.ReSecTab.Controls.Add(Me.btnResectionSolve)
        Me.ReSecTab.Controls.Add(Me.frmResectionPntP)
        Me.ReSecTab.Controls.Add(Me.frmResectionPntC)
        Me.ReSecTab.Controls.Add(Me.frmResectionPntB)
        Me.ReSecTab.Controls.Add(Me.frmResectionB)
        Me.ReSecTab.Controls.Add(Me.frmResectionPntA)
        Me.ReSecTab.Location = New System.Drawing.Point(4, 22)
        Me.ReSecTab.Name = "ReSecTab"
        Me.ReSecTab.Size = New System.Drawing.Size(715, 464)
        Me.ReSecTab.TabIndex = 2
        Me.ReSecTab.Text = "Обратна засечка"
        Me.ReSecTab.UseVisualStyleBackColor = True
        '
        'frmResectionMB
        '
        Me.frmResectionMB.Controls.Add(Me.chkResectionAccuracyAnalysis)
        Me.frmResectionMB.Controls.Add(Me.txtResectionMB)
        Me.frmResectionMB.Controls.Add(Me.lblResectionMB)
        Me.frmResectionMB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionMB.Location = New System.Drawing.Point(7, 330)
        Me.frmResectionMB.Name = "frmResectionMB"
        Me.frmResectionMB.Size = New System.Drawing.Size(233, 50)
        Me.frmResectionMB.TabIndex = 4
        Me.frmResectionMB.TabStop = False
        Me.frmResectionMB.Text = "Точност [cc]"
        '
        'chkResectionAccuracyAnalysis
        '
        Me.chkResectionAccuracyAnalysis.AutoSize = True
        Me.chkResectionAccuracyAnalysis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkResectionAccuracyAnalysis.Location = New System.Drawing.Point(210, 22)
        Me.chkResectionAccuracyAnalysis.Name = "chkResectionAccuracyAnalysis"
        Me.chkResectionAccuracyAnalysis.Size = New System.Drawing.Size(15, 14)
        Me.chkResectionAccuracyAnalysis.TabIndex = 0
        Me.chkResectionAccuracyAnalysis.TabStop = False
        Me.chkResectionAccuracyAnalysis.UseVisualStyleBackColor = True
        '
        'txtResectionMB
        '
        Me.txtResectionMB.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionMB.MaxLength = 20
        Me.txtResectionMB.Name = "txtResectionMB"
        Me.txtResectionMB.ReadOnly = True
        Me.txtResectionMB.Size = New System.Drawing.Size(142, 21)
        Me.txtResectionMB.TabIndex = 8
        '
        'lblResectionMB
        '
        Me.lblResectionMB.AutoSize = True
        Me.lblResectionMB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionMB.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionMB.Name = "lblResectionMB"
        Me.lblResectionMB.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionMB.TabIndex = 6
        Me.lblResectionMB.Text = "mB ="
        '
        'frmResectionAccuracyAnalysis
        '
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.txtResectionMp)
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.lblResectionMp)
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.txtResectionMx)
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.txtResectionMy)
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.lblResectionMx)
        Me.frmResectionAccuracyAnalysis.Controls.Add(Me.lblResectionMy)
        Me.frmResectionAccuracyAnalysis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionAccuracyAnalysis.Location = New System.Drawing.Point(488, 6)
        Me.frmResectionAccuracyAnalysis.Name = "frmResectionAccuracyAnalysis"
        Me.frmResectionAccuracyAnalysis.Size = New System.Drawing.Size(219, 105)
        Me.frmResectionAccuracyAnalysis.TabIndex = 6
        Me.frmResectionAccuracyAnalysis.TabStop = False
        Me.frmResectionAccuracyAnalysis.Text = "Оценка на точността [{0}]"
        '
        'txtResectionMp
        '
        Me.txtResectionMp.Location = New System.Drawing.Point(62, 71)
        Me.txtResectionMp.MaxLength = 20
        Me.txtResectionMp.Name = "txtResectionMp"
        Me.txtResectionMp.ReadOnly = True
        Me.txtResectionMp.Size = New System.Drawing.Size(139, 21)
        Me.txtResectionMp.TabIndex = 13
        '
        'lblResectionMp
        '
        Me.lblResectionMp.AutoSize = True
        Me.lblResectionMp.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionMp.Location = New System.Drawing.Point(20, 74)
        Me.lblResectionMp.Name = "lblResectionMp"
        Me.lblResectionMp.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionMp.TabIndex = 10
        Me.lblResectionMp.Text = "mp ="
        '
        'txtResectionMx
        '
        Me.txtResectionMx.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionMx.MaxLength = 20
        Me.txtResectionMx.Name = "txtResectionMx"
        Me.txtResectionMx.ReadOnly = True
        Me.txtResectionMx.Size = New System.Drawing.Size(139, 21)
        Me.txtResectionMx.TabIndex = 11
        '
        'txtResectionMy
        '
        Me.txtResectionMy.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionMy.MaxLength = 20
        Me.txtResectionMy.Name = "txtResectionMy"
        Me.txtResectionMy.ReadOnly = True
        Me.txtResectionMy.Size = New System.Drawing.Size(139, 21)
        Me.txtResectionMy.TabIndex = 12
        '
        'lblResectionMx
        '
        Me.lblResectionMx.AutoSize = True
        Me.lblResectionMx.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionMx.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionMx.Name = "lblResectionMx"
        Me.lblResectionMx.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionMx.TabIndex = 8
        Me.lblResectionMx.Text = "mx ="
        '
        'lblResectionMy
        '
        Me.lblResectionMy.AutoSize = True
        Me.lblResectionMy.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionMy.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionMy.Name = "lblResectionMy"
        Me.lblResectionMy.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionMy.TabIndex = 9
        Me.lblResectionMy.Text = "my ="
        '
        'btnResectionSolve
        '
        Me.btnResectionSolve.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResectionSolve.Location = New System.Drawing.Point(135, 386)
        Me.btnResectionSolve.Name = "btnResectionSolve"
        Me.btnResectionSolve.Size = New System.Drawing.Size(105, 25)
        Me.btnResectionSolve.TabIndex = 14
        Me.btnResectionSolve.Text = "Изчисления"
        Me.btnResectionSolve.UseVisualStyleBackColor = True
        '
        'frmResectionPntP
        '
        Me.frmResectionPntP.Controls.Add(Me.txtResectionXP)
        Me.frmResectionPntP.Controls.Add(Me.txtResectionYP)
        Me.frmResectionPntP.Controls.Add(Me.lblResectionXP)
        Me.frmResectionPntP.Controls.Add(Me.lblResectionYP)
        Me.frmResectionPntP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionPntP.Location = New System.Drawing.Point(247, 6)
        Me.frmResectionPntP.Name = "frmResectionPntP"
        Me.frmResectionPntP.Size = New System.Drawing.Size(233, 105)
        Me.frmResectionPntP.TabIndex = 5
        Me.frmResectionPntP.TabStop = False
        Me.frmResectionPntP.Text = "Точка P"
        '
        'txtResectionXP
        '
        Me.txtResectionXP.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionXP.MaxLength = 20
        Me.txtResectionXP.Name = "txtResectionXP"
        Me.txtResectionXP.ReadOnly = True
        Me.txtResectionXP.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionXP.TabIndex = 9
        '
        'txtResectionYP
        '
        Me.txtResectionYP.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionYP.MaxLength = 20
        Me.txtResectionYP.Name = "txtResectionYP"
        Me.txtResectionYP.ReadOnly = True
        Me.txtResectionYP.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionYP.TabIndex = 10
        '
        'lblResectionXP
        '
        Me.lblResectionXP.AutoSize = True
        Me.lblResectionXP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionXP.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionXP.Name = "lblResectionXP"
        Me.lblResectionXP.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionXP.TabIndex = 6
        Me.lblResectionXP.Text = "XP ="
        '
        'lblResectionYP
        '
        Me.lblResectionYP.AutoSize = True
        Me.lblResectionYP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionYP.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionYP.Name = "lblResectionYP"
        Me.lblResectionYP.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionYP.TabIndex = 7
        Me.lblResectionYP.Text = "YP ="
        '
        'frmResectionPntC
        '
        Me.frmResectionPntC.Controls.Add(Me.txtResectionXC)
        Me.frmResectionPntC.Controls.Add(Me.txtResectionYC)
        Me.frmResectionPntC.Controls.Add(Me.lblResectionXC)
        Me.frmResectionPntC.Controls.Add(Me.lblResectionYC)
        Me.frmResectionPntC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionPntC.Location = New System.Drawing.Point(7, 168)
        Me.frmResectionPntC.Name = "frmResectionPntC"
        Me.frmResectionPntC.Size = New System.Drawing.Size(233, 75)
        Me.frmResectionPntC.TabIndex = 2
        Me.frmResectionPntC.TabStop = False
        Me.frmResectionPntC.Text = "Точка C"
        '
        'txtResectionXC
        '
        Me.txtResectionXC.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionXC.MaxLength = 20
        Me.txtResectionXC.Name = "txtResectionXC"
        Me.txtResectionXC.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionXC.TabIndex = 4
        '
        'txtResectionYC
        '
        Me.txtResectionYC.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionYC.MaxLength = 20
        Me.txtResectionYC.Name = "txtResectionYC"
        Me.txtResectionYC.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionYC.TabIndex = 5
        '
        'lblResectionXC
        '
        Me.lblResectionXC.AutoSize = True
        Me.lblResectionXC.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionXC.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionXC.Name = "lblResectionXC"
        Me.lblResectionXC.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionXC.TabIndex = 6
        Me.lblResectionXC.Text = "XC ="
        '
        'lblResectionYC
        '
        Me.lblResectionYC.AutoSize = True
        Me.lblResectionYC.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionYC.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionYC.Name = "lblResectionYC"
        Me.lblResectionYC.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionYC.TabIndex = 7
        Me.lblResectionYC.Text = "YC ="
        '
        'frmResectionPntB
        '
        Me.frmResectionPntB.Controls.Add(Me.txtResectionXB)
        Me.frmResectionPntB.Controls.Add(Me.txtResectionYB)
        Me.frmResectionPntB.Controls.Add(Me.lblResectionXB)
        Me.frmResectionPntB.Controls.Add(Me.lblResectionYB)
        Me.frmResectionPntB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionPntB.Location = New System.Drawing.Point(7, 87)
        Me.frmResectionPntB.Name = "frmResectionPntB"
        Me.frmResectionPntB.Size = New System.Drawing.Size(233, 75)
        Me.frmResectionPntB.TabIndex = 1
        Me.frmResectionPntB.TabStop = False
        Me.frmResectionPntB.Text = "Точка B"
        '
        'txtResectionXB
        '
        Me.txtResectionXB.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionXB.MaxLength = 20
        Me.txtResectionXB.Name = "txtResectionXB"
        Me.txtResectionXB.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionXB.TabIndex = 2
        '
        'txtResectionYB
        '
        Me.txtResectionYB.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionYB.MaxLength = 20
        Me.txtResectionYB.Name = "txtResectionYB"
        Me.txtResectionYB.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionYB.TabIndex = 3
        '
        'lblResectionXB
        '
        Me.lblResectionXB.AutoSize = True
        Me.lblResectionXB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionXB.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionXB.Name = "lblResectionXB"
        Me.lblResectionXB.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionXB.TabIndex = 6
        Me.lblResectionXB.Text = "XB ="
        '
        'lblResectionYB
        '
        Me.lblResectionYB.AutoSize = True
        Me.lblResectionYB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionYB.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionYB.Name = "lblResectionYB"
        Me.lblResectionYB.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionYB.TabIndex = 7
        Me.lblResectionYB.Text = "YB ="
        '
        'frmResectionB
        '
        Me.frmResectionB.Controls.Add(Me.txtResectionB1)
        Me.frmResectionB.Controls.Add(Me.txtResectionB2)
        Me.frmResectionB.Controls.Add(Me.lblResectionB1)
        Me.frmResectionB.Controls.Add(Me.lblResectionB2)
        Me.frmResectionB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionB.Location = New System.Drawing.Point(7, 249)
        Me.frmResectionB.Name = "frmResectionB"
        Me.frmResectionB.Size = New System.Drawing.Size(233, 75)
        Me.frmResectionB.TabIndex = 3
        Me.frmResectionB.TabStop = False
        Me.frmResectionB.Text = "Измерени ъгли [g]"
        '
        'txtResectionB1
        '
        Me.txtResectionB1.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionB1.MaxLength = 20
        Me.txtResectionB1.Name = "txtResectionB1"
        Me.txtResectionB1.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionB1.TabIndex = 6
        '
        'txtResectionB2
        '
        Me.txtResectionB2.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionB2.MaxLength = 20
        Me.txtResectionB2.Name = "txtResectionB2"
        Me.txtResectionB2.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionB2.TabIndex = 7
        '
        'lblResectionB1
        '
        Me.lblResectionB1.AutoSize = True
        Me.lblResectionB1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionB1.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionB1.Name = "lblResectionB1"
        Me.lblResectionB1.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionB1.TabIndex = 6
        Me.lblResectionB1.Text = "B1 ="
        '
        'lblResectionB2
        '
        Me.lblResectionB2.AutoSize = True
        Me.lblResectionB2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionB2.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionB2.Name = "lblResectionB2"
        Me.lblResectionB2.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionB2.TabIndex = 7
        Me.lblResectionB2.Text = "B2 ="
        '
        'frmResectionPntA
        '
        Me.frmResectionPntA.Controls.Add(Me.txtResectionXA)
        Me.frmResectionPntA.Controls.Add(Me.txtResectionYA)
        Me.frmResectionPntA.Controls.Add(Me.lblResectionXA)
        Me.frmResectionPntA.Controls.Add(Me.lblResectionYA)
        Me.frmResectionPntA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmResectionPntA.Location = New System.Drawing.Point(7, 6)
        Me.frmResectionPntA.Name = "frmResectionPntA"
        Me.frmResectionPntA.Size = New System.Drawing.Size(233, 75)
        Me.frmResectionPntA.TabIndex = 0
        Me.frmResectionPntA.TabStop = False
        Me.frmResectionPntA.Text = "Точка A"
        '
        'txtResectionXA
        '
        Me.txtResectionXA.Location = New System.Drawing.Point(62, 19)
        Me.txtResectionXA.MaxLength = 20
        Me.txtResectionXA.Name = "txtResectionXA"
        Me.txtResectionXA.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionXA.TabIndex = 0
        '
        'txtResectionYA
        '
        Me.txtResectionYA.Location = New System.Drawing.Point(62, 45)
        Me.txtResectionYA.MaxLength = 20
        Me.txtResectionYA.Name = "txtResectionYA"
        Me.txtResectionYA.Size = New System.Drawing.Size(163, 21)
        Me.txtResectionYA.TabIndex = 1
        '
        'lblResectionXA
        '
        Me.lblResectionXA.AutoSize = True
        Me.lblResectionXA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionXA.Location = New System.Drawing.Point(20, 22)
        Me.lblResectionXA.Name = "lblResectionXA"
        Me.lblResectionXA.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionXA.TabIndex = 6
        Me.lblResectionXA.Text = "XA ="
        '
        'lblResectionYA
        '
        Me.lblResectionYA.AutoSize = True
        Me.lblResectionYA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResectionYA.Location = New System.Drawing.Point(20, 48)
        Me.lblResectionYA.Name = "lblResectionYA"
        Me.lblResectionYA.Size = New System.Drawing.Size(35, 14)
        Me.lblResectionYA.TabIndex = 7
        Me.lblResectionYA.Text = "YA ="
        '
        'ArcSecTab
        '
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionAccuracyAnalysis)
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionConst)
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionPntP)
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionS)
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionPntB)
        Me.ArcSecTab.Controls.Add(Me.btnArcSectionSolve)
        Me.ArcSecTab.Controls.Add(Me.frmArcSectionPntA)
        Me.ArcSecTab.Location = New System.Drawing.Point(4, 22)
        Me.ArcSecTab.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.ArcSecTab.Name = "ArcSecTab"
        Me.ArcSecTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ArcSecTab.Size = New System.Drawing.Size(715, 464)
        Me.ArcSecTab.TabIndex = 0
        Me.ArcSecTab.Text = "Линейна засечка"
        Me.ArcSecTab.UseVisualStyleBackColor = True
        '
        'frmArcSectionAccuracyAnalysis
        '
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.txtArcSectionMp)
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.lblArcSectionMp)
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.txtArcSectionMx)
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.txtArcSectionMy)
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.lblArcSectionMx)
        Me.frmArcSectionAccuracyAnalysis.Controls.Add(Me.lblArcSectionMy)
        Me.frmArcSectionAccuracyAnalysis.Location = New System.Drawing.Point(488, 6)
        Me.frmArcSectionAccuracyAnalysis.Name = "frmArcSectionAccuracyAnalysis"
        Me.frmArcSectionAccuracyAnalysis.Size = New System.Drawing.Size(219, 105)
        Me.frmArcSectionAccuracyAnalysis.TabIndex = 5
        Me.frmArcSectionAccuracyAnalysis.TabStop = False
        Me.frmArcSectionAccuracyAnalysis.Text = "Оценка на точността [{0}]"
        '
        'txtArcSectionMp
        '
        Me.txtArcSectionMp.BackColor = System.Drawing.SystemColors.Control
        Me.txtArcSectionMp.Location = New System.Drawing.Point(62, 71)
        Me.txtArcSectionMp.MaxLength = 20
        Me.txtArcSectionMp.Name = "txtArcSectionMp"
        Me.txtArcSectionMp.ReadOnly = True
        Me.txtArcSectionMp.Size = New System.Drawing.Size(139, 21)
        Me.txtArcSectionMp.TabIndex = 12
        '
        'lblArcSectionMp
        '
        Me.lblArcSectionMp.AutoSize = True
        Me.lblArcSectionMp.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionMp.Location = New System.Drawing.Point(20, 74)
        Me.lblArcSectionMp.Name = "lblArcSectionMp"
        Me.lblArcSectionMp.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionMp.TabIndex = 10
        Me.lblArcSectionMp.Text = "mp ="
        '
        'txtArcSectionMx
        '
        Me.txtArcSectionMx.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionMx.MaxLength = 20
        Me.txtArcSectionMx.Name = "txtArcSectionMx"
        Me.txtArcSectionMx.ReadOnly = True
        Me.txtArcSectionMx.Size = New System.Drawing.Size(139, 21)
        Me.txtArcSectionMx.TabIndex = 10
        '
        'txtArcSectionMy
        '
        Me.txtArcSectionMy.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionMy.MaxLength = 20
        Me.txtArcSectionMy.Name = "txtArcSectionMy"
        Me.txtArcSectionMy.ReadOnly = True
        Me.txtArcSectionMy.Size = New System.Drawing.Size(139, 21)
        Me.txtArcSectionMy.TabIndex = 11
        '
        'lblArcSectionMx
        '
        Me.lblArcSectionMx.AutoSize = True
        Me.lblArcSectionMx.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionMx.Location = New System.Drawing.Point(20, 22)
        Me.lblArcSectionMx.Name = "lblArcSectionMx"
        Me.lblArcSectionMx.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionMx.TabIndex = 8
        Me.lblArcSectionMx.Text = "mx ="
        '
        'lblArcSectionMy
        '
        Me.lblArcSectionMy.AutoSize = True
        Me.lblArcSectionMy.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionMy.Location = New System.Drawing.Point(20, 48)
        Me.lblArcSectionMy.Name = "lblArcSectionMy"
        Me.lblArcSectionMy.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionMy.TabIndex = 9
        Me.lblArcSectionMy.Text = "my ="
        '
        'frmArcSectionConst
        '
        Me.frmArcSectionConst.Controls.Add(Me.chkArcSectionAccuracyAnalysis)
        Me.frmArcSectionConst.Controls.Add(Me.txtArcSectionA)
        Me.frmArcSectionConst.Controls.Add(Me.txtArcSectionB)
        Me.frmArcSectionConst.Controls.Add(Me.lblArcSectionA)
        Me.frmArcSectionConst.Controls.Add(Me.lblArcSectionB)
        Me.frmArcSectionConst.Location = New System.Drawing.Point(7, 249)
        Me.frmArcSectionConst.Name = "frmArcSectionConst"
        Me.frmArcSectionConst.Size = New System.Drawing.Size(233, 75)
        Me.frmArcSectionConst.TabIndex = 3
        Me.frmArcSectionConst.TabStop = False
        Me.frmArcSectionConst.Text = "Точност на далекомера"
        '
        'chkArcSectionAccuracyAnalysis
        '
        Me.chkArcSectionAccuracyAnalysis.AutoSize = True
        Me.chkArcSectionAccuracyAnalysis.Location = New System.Drawing.Point(210, 22)
        Me.chkArcSectionAccuracyAnalysis.Name = "chkArcSectionAccuracyAnalysis"
        Me.chkArcSectionAccuracyAnalysis.Size = New System.Drawing.Size(15, 14)
        Me.chkArcSectionAccuracyAnalysis.TabIndex = 0
        Me.chkArcSectionAccuracyAnalysis.TabStop = False
        Me.chkArcSectionAccuracyAnalysis.UseVisualStyleBackColor = True
        '
        'txtArcSectionA
        '
        Me.txtArcSectionA.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionA.MaxLength = 20
        Me.txtArcSectionA.Name = "txtArcSectionA"
        Me.txtArcSectionA.ReadOnly = True
        Me.txtArcSectionA.Size = New System.Drawing.Size(141, 21)
        Me.txtArcSectionA.TabIndex = 6
        '
        'txtArcSectionB
        '
        Me.txtArcSectionB.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionB.MaxLength = 20
        Me.txtArcSectionB.Name = "txtArcSectionB"
        Me.txtArcSectionB.ReadOnly = True
        Me.txtArcSectionB.Size = New System.Drawing.Size(141, 21)
        Me.txtArcSectionB.TabIndex = 7
        '
        'lblArcSectionA
        '
        Me.lblArcSectionA.AutoSize = True
        Me.lblArcSectionA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionA.Location = New System.Drawing.Point(27, 22)
        Me.lblArcSectionA.Name = "lblArcSectionA"
        Me.lblArcSectionA.Size = New System.Drawing.Size(28, 14)
        Me.lblArcSectionA.TabIndex = 8
        Me.lblArcSectionA.Text = "a ="
        '
        'lblArcSectionB
        '
        Me.lblArcSectionB.AutoSize = True
        Me.lblArcSectionB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionB.Location = New System.Drawing.Point(27, 48)
        Me.lblArcSectionB.Name = "lblArcSectionB"
        Me.lblArcSectionB.Size = New System.Drawing.Size(28, 14)
        Me.lblArcSectionB.TabIndex = 9
        Me.lblArcSectionB.Text = "b ="
        '
        'frmArcSectionPntP
        '
        Me.frmArcSectionPntP.BackColor = System.Drawing.Color.Transparent
        Me.frmArcSectionPntP.Controls.Add(Me.txtArcSectionXP)
        Me.frmArcSectionPntP.Controls.Add(Me.txtArcSectionYP)
        Me.frmArcSectionPntP.Controls.Add(Me.lblArcSectionXP)
        Me.frmArcSectionPntP.Controls.Add(Me.lblArcSectionYP)
        Me.frmArcSectionPntP.Location = New System.Drawing.Point(247, 6)
        Me.frmArcSectionPntP.Name = "frmArcSectionPntP"
        Me.frmArcSectionPntP.Size = New System.Drawing.Size(233, 105)
        Me.frmArcSectionPntP.TabIndex = 4
        Me.frmArcSectionPntP.TabStop = False
        Me.frmArcSectionPntP.Text = "Точка P"
        '
        'txtArcSectionXP
        '
        Me.txtArcSectionXP.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionXP.MaxLength = 20
        Me.txtArcSectionXP.Name = "txtArcSectionXP"
        Me.txtArcSectionXP.ReadOnly = True
        Me.txtArcSectionXP.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionXP.TabIndex = 8
        '
        'txtArcSectionYP
        '
        Me.txtArcSectionYP.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionYP.MaxLength = 20
        Me.txtArcSectionYP.Name = "txtArcSectionYP"
        Me.txtArcSectionYP.ReadOnly = True
        Me.txtArcSectionYP.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionYP.TabIndex = 9
        '
        'lblArcSectionXP
        '
        Me.lblArcSectionXP.AutoSize = True
        Me.lblArcSectionXP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionXP.Location = New System.Drawing.Point(20, 22)
        Me.lblArcSectionXP.Name = "lblArcSectionXP"
        Me.lblArcSectionXP.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionXP.TabIndex = 8
        Me.lblArcSectionXP.Text = "XP ="
        '
        'lblArcSectionYP
        '
        Me.lblArcSectionYP.AutoSize = True
        Me.lblArcSectionYP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionYP.Location = New System.Drawing.Point(20, 48)
        Me.lblArcSectionYP.Name = "lblArcSectionYP"
        Me.lblArcSectionYP.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionYP.TabIndex = 9
        Me.lblArcSectionYP.Text = "YP ="
        '
        'frmArcSectionS
        '
        Me.frmArcSectionS.Controls.Add(Me.txtArcSectionSAP)
        Me.frmArcSectionS.Controls.Add(Me.txtArcSectionSBP)
        Me.frmArcSectionS.Controls.Add(Me.lblArcSectionSAP)
        Me.frmArcSectionS.Controls.Add(Me.lblArcSectionSBP)
        Me.frmArcSectionS.Location = New System.Drawing.Point(7, 168)
        Me.frmArcSectionS.Name = "frmArcSectionS"
        Me.frmArcSectionS.Size = New System.Drawing.Size(233, 75)
        Me.frmArcSectionS.TabIndex = 2
        Me.frmArcSectionS.TabStop = False
        Me.frmArcSectionS.Text = "Разстояния [m]"
        '
        'txtArcSectionSAP
        '
        Me.txtArcSectionSAP.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionSAP.MaxLength = 20
        Me.txtArcSectionSAP.Name = "txtArcSectionSAP"
        Me.txtArcSectionSAP.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionSAP.TabIndex = 4
        '
        'txtArcSectionSBP
        '
        Me.txtArcSectionSBP.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionSBP.MaxLength = 20
        Me.txtArcSectionSBP.Name = "txtArcSectionSBP"
        Me.txtArcSectionSBP.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionSBP.TabIndex = 5
        '
        'lblArcSectionSAP
        '
        Me.lblArcSectionSAP.AutoSize = True
        Me.lblArcSectionSAP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionSAP.Location = New System.Drawing.Point(13, 22)
        Me.lblArcSectionSAP.Name = "lblArcSectionSAP"
        Me.lblArcSectionSAP.Size = New System.Drawing.Size(42, 14)
        Me.lblArcSectionSAP.TabIndex = 10
        Me.lblArcSectionSAP.Text = "SAP ="
        '
        'lblArcSectionSBP
        '
        Me.lblArcSectionSBP.AutoSize = True
        Me.lblArcSectionSBP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionSBP.Location = New System.Drawing.Point(13, 48)
        Me.lblArcSectionSBP.Name = "lblArcSectionSBP"
        Me.lblArcSectionSBP.Size = New System.Drawing.Size(42, 14)
        Me.lblArcSectionSBP.TabIndex = 11
        Me.lblArcSectionSBP.Text = "SBP ="
        '
        'frmArcSectionPntB
        '
        Me.frmArcSectionPntB.Controls.Add(Me.txtArcSectionXB)
        Me.frmArcSectionPntB.Controls.Add(Me.txtArcSectionYB)
        Me.frmArcSectionPntB.Controls.Add(Me.lblArcSectionXB)
        Me.frmArcSectionPntB.Controls.Add(Me.lblArcSectionYB)
        Me.frmArcSectionPntB.Location = New System.Drawing.Point(7, 87)
        Me.frmArcSectionPntB.Name = "frmArcSectionPntB"
        Me.frmArcSectionPntB.Size = New System.Drawing.Size(233, 75)
        Me.frmArcSectionPntB.TabIndex = 1
        Me.frmArcSectionPntB.TabStop = False
        Me.frmArcSectionPntB.Text = "Точка B"
        '
        'txtArcSectionXB
        '
        Me.txtArcSectionXB.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionXB.MaxLength = 20
        Me.txtArcSectionXB.Name = "txtArcSectionXB"
        Me.txtArcSectionXB.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionXB.TabIndex = 2
        '
        'txtArcSectionYB
        '
        Me.txtArcSectionYB.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionYB.MaxLength = 20
        Me.txtArcSectionYB.Name = "txtArcSectionYB"
        Me.txtArcSectionYB.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionYB.TabIndex = 3
        '
        'lblArcSectionXB
        '
        Me.lblArcSectionXB.AutoSize = True
        Me.lblArcSectionXB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionXB.Location = New System.Drawing.Point(20, 22)
        Me.lblArcSectionXB.Name = "lblArcSectionXB"
        Me.lblArcSectionXB.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionXB.TabIndex = 8
        Me.lblArcSectionXB.Text = "XB ="
        '
        'lblArcSectionYB
        '
        Me.lblArcSectionYB.AutoSize = True
        Me.lblArcSectionYB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionYB.Location = New System.Drawing.Point(20, 48)
        Me.lblArcSectionYB.Name = "lblArcSectionYB"
        Me.lblArcSectionYB.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionYB.TabIndex = 9
        Me.lblArcSectionYB.Text = "YB ="
        '
        'btnArcSectionSolve
        '
        Me.btnArcSectionSolve.Location = New System.Drawing.Point(135, 330)
        Me.btnArcSectionSolve.Name = "btnArcSectionSolve"
        Me.btnArcSectionSolve.Size = New System.Drawing.Size(105, 25)
        Me.btnArcSectionSolve.TabIndex = 13
        Me.btnArcSectionSolve.Text = "Изчисления"
        Me.btnArcSectionSolve.UseVisualStyleBackColor = True
        '
        'frmArcSectionPntA
        '
        Me.frmArcSectionPntA.Controls.Add(Me.txtArcSectionXA)
        Me.frmArcSectionPntA.Controls.Add(Me.txtArcSectionYA)
        Me.frmArcSectionPntA.Controls.Add(Me.lblArcSectionXA)
        Me.frmArcSectionPntA.Controls.Add(Me.lblArcSectionYA)
        Me.frmArcSectionPntA.Location = New System.Drawing.Point(7, 6)
        Me.frmArcSectionPntA.Name = "frmArcSectionPntA"
        Me.frmArcSectionPntA.Size = New System.Drawing.Size(233, 75)
        Me.frmArcSectionPntA.TabIndex = 0
        Me.frmArcSectionPntA.TabStop = False
        Me.frmArcSectionPntA.Text = "Точка A"
        '
        'txtArcSectionXA
        '
        Me.txtArcSectionXA.Location = New System.Drawing.Point(62, 19)
        Me.txtArcSectionXA.MaxLength = 20
        Me.txtArcSectionXA.Name = "txtArcSectionXA"
        Me.txtArcSectionXA.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionXA.TabIndex = 0
        '
        'txtArcSectionYA
        '
        Me.txtArcSectionYA.Location = New System.Drawing.Point(62, 45)
        Me.txtArcSectionYA.MaxLength = 20
        Me.txtArcSectionYA.Name = "txtArcSectionYA"
        Me.txtArcSectionYA.Size = New System.Drawing.Size(163, 21)
        Me.txtArcSectionYA.TabIndex = 1
        '
        'lblArcSectionXA
        '
        Me.lblArcSectionXA.AutoSize = True
        Me.lblArcSectionXA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionXA.Location = New System.Drawing.Point(20, 22)
        Me.lblArcSectionXA.Name = "lblArcSectionXA"
        Me.lblArcSectionXA.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionXA.TabIndex = 6
        Me.lblArcSectionXA.Text = "XA ="
        '
        'lblArcSectionYA
        '
        Me.lblArcSectionYA.AutoSize = True
        Me.lblArcSectionYA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcSectionYA.Location = New System.Drawing.Point(20, 48)
        Me.lblArcSectionYA.Name = "lblArcSectionYA"
        Me.lblArcSectionYA.Size = New System.Drawing.Size(35, 14)
        Me.lblArcSectionYA.TabIndex = 7
        Me.lblArcSectionYA.Text = "YA ="
        '
        'DirTab
        '
        Me.DirTab.Controls.Add(Me.btnDirectSolve)
        Me.DirTab.Controls.Add(Me.frmDirectPntB)
        Me.DirTab.Controls.Add(Me.frmDirectObs)
        Me.DirTab.Controls.Add(Me.frmDirectPntA)
        Me.DirTab.Location = New System.Drawing.Point(4, 22)
        Me.DirTab.Name = "DirTab"
        Me.DirTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DirTab.Size = New System.Drawing.Size(715, 464)
        Me.DirTab.TabIndex = 3
        Me.DirTab.Text = "Първа основна задача"
        Me.DirTab.UseVisualStyleBackColor = True
        '
        'btnDirectSolve
        '
        Me.btnDirectSolve.Location = New System.Drawing.Point(135, 249)
        Me.btnDirectSolve.Name = "btnDirectSolve"
        Me.btnDirectSolve.Size = New System.Drawing.Size(105, 25)
        Me.btnDirectSolve.TabIndex = 6
        Me.btnDirectSolve.Text = "Изчисления"
        Me.btnDirectSolve.UseVisualStyleBackColor = True
        '
        'frmDirectPntB
        '
        Me.frmDirectPntB.Controls.Add(Me.txtDirectXB)
        Me.frmDirectPntB.Controls.Add(Me.txtDirectYB)
        Me.frmDirectPntB.Controls.Add(Me.lblDirectXB)
        Me.frmDirectPntB.Controls.Add(Me.lblDirectYB)
        Me.frmDirectPntB.Location = New System.Drawing.Point(7, 168)
        Me.frmDirectPntB.Name = "frmDirectPntB"
        Me.frmDirectPntB.Size = New System.Drawing.Size(233, 75)
        Me.frmDirectPntB.TabIndex = 2
        Me.frmDirectPntB.TabStop = False
        Me.frmDirectPntB.Text = "Точка B"
        '
        'txtDirectXB
        '
        Me.txtDirectXB.Location = New System.Drawing.Point(62, 19)
        Me.txtDirectXB.MaxLength = 20
        Me.txtDirectXB.Name = "txtDirectXB"
        Me.txtDirectXB.ReadOnly = True
        Me.txtDirectXB.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectXB.TabIndex = 4
        '
        'txtDirectYB
        '
        Me.txtDirectYB.Location = New System.Drawing.Point(62, 45)
        Me.txtDirectYB.MaxLength = 20
        Me.txtDirectYB.Name = "txtDirectYB"
        Me.txtDirectYB.ReadOnly = True
        Me.txtDirectYB.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectYB.TabIndex = 5
        '
        'lblDirectXB
        '
        Me.lblDirectXB.AutoSize = True
        Me.lblDirectXB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectXB.Location = New System.Drawing.Point(20, 22)
        Me.lblDirectXB.Name = "lblDirectXB"
        Me.lblDirectXB.Size = New System.Drawing.Size(35, 14)
        Me.lblDirectXB.TabIndex = 6
        Me.lblDirectXB.Text = "XB ="
        '
        'lblDirectYB
        '
        Me.lblDirectYB.AutoSize = True
        Me.lblDirectYB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectYB.Location = New System.Drawing.Point(20, 48)
        Me.lblDirectYB.Name = "lblDirectYB"
        Me.lblDirectYB.Size = New System.Drawing.Size(35, 14)
        Me.lblDirectYB.TabIndex = 7
        Me.lblDirectYB.Text = "YB ="
        '
        'frmDirectObs
        '
        Me.frmDirectObs.Controls.Add(Me.txtDirectSAB)
        Me.frmDirectObs.Controls.Add(Me.txtDirectAAB)
        Me.frmDirectObs.Controls.Add(Me.Label33)
        Me.frmDirectObs.Controls.Add(Me.Label34)
        Me.frmDirectObs.Location = New System.Drawing.Point(7, 87)
        Me.frmDirectObs.Name = "frmDirectObs"
        Me.frmDirectObs.Size = New System.Drawing.Size(233, 75)
        Me.frmDirectObs.TabIndex = 1
        Me.frmDirectObs.TabStop = False
        Me.frmDirectObs.Text = "Измервания"
        '
        'txtDirectSAB
        '
        Me.txtDirectSAB.Location = New System.Drawing.Point(62, 19)
        Me.txtDirectSAB.MaxLength = 20
        Me.txtDirectSAB.Name = "txtDirectSAB"
        Me.txtDirectSAB.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectSAB.TabIndex = 2
        '
        'txtDirectAAB
        '
        Me.txtDirectAAB.Location = New System.Drawing.Point(62, 45)
        Me.txtDirectAAB.MaxLength = 20
        Me.txtDirectAAB.Name = "txtDirectAAB"
        Me.txtDirectAAB.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectAAB.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(13, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 14)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "SAB ="
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(13, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 14)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "AAB ="
        '
        'frmDirectPntA
        '
        Me.frmDirectPntA.Controls.Add(Me.txtDirectXA)
        Me.frmDirectPntA.Controls.Add(Me.txtDirectYA)
        Me.frmDirectPntA.Controls.Add(Me.lblDirectXA)
        Me.frmDirectPntA.Controls.Add(Me.lblDirectYA)
        Me.frmDirectPntA.Location = New System.Drawing.Point(7, 6)
        Me.frmDirectPntA.Name = "frmDirectPntA"
        Me.frmDirectPntA.Size = New System.Drawing.Size(233, 75)
        Me.frmDirectPntA.TabIndex = 0
        Me.frmDirectPntA.TabStop = False
        Me.frmDirectPntA.Text = "Точка A"
        '
        'txtDirectXA
        '
        Me.txtDirectXA.Location = New System.Drawing.Point(62, 19)
        Me.txtDirectXA.MaxLength = 20
        Me.txtDirectXA.Name = "txtDirectXA"
        Me.txtDirectXA.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectXA.TabIndex = 0
        '
        'txtDirectYA
        '
        Me.txtDirectYA.Location = New System.Drawing.Point(62, 45)
        Me.txtDirectYA.MaxLength = 20
        Me.txtDirectYA.Name = "txtDirectYA"
        Me.txtDirectYA.Size = New System.Drawing.Size(163, 21)
        Me.txtDirectYA.TabIndex = 1
        '
        'lblDirectXA
        '
        Me.lblDirectXA.AutoSize = True
        Me.lblDirectXA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectXA.Location = New System.Drawing.Point(20, 22)
        Me.lblDirectXA.Name = "lblDirectXA"
        Me.lblDirectXA.Size = New System.Drawing.Size(35, 14)
        Me.lblDirectXA.TabIndex = 6
        Me.lblDirectXA.Text = "XA ="
        '
        'lblDirectYA
        '
        Me.lblDirectYA.AutoSize = True
        Me.lblDirectYA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectYA.Location = New System.Drawing.Point(20, 48)
        Me.lblDirectYA.Name = "lblDirectYA"
        Me.lblDirectYA.Size = New System.Drawing.Size(35, 14)
        Me.lblDirectYA.TabIndex = 7
        Me.lblDirectYA.Text = "YA ="
        '
        'RevTab
        '
        Me.RevTab.Controls.Add(Me.btnReverseSolve)
        Me.RevTab.Controls.Add(Me.frmReverseObs)
        Me.RevTab.Controls.Add(Me.frmReversePntB)
        Me.RevTab.Controls.Add(Me.frmReversePntA)
        Me.RevTab.Location = New System.Drawing.Point(4, 22)
        Me.RevTab.Name = "RevTab"
        Me.RevTab.Size = New System.Drawing.Size(715, 464)
        Me.RevTab.TabIndex = 4
        Me.RevTab.Text = "Втора основна задача"
        Me.RevTab.UseVisualStyleBackColor = True
        '
        'btnReverseSolve
        '
        Me.btnReverseSolve.Location = New System.Drawing.Point(135, 249)
        Me.btnReverseSolve.Name = "btnReverseSolve"
        Me.btnReverseSolve.Size = New System.Drawing.Size(105, 25)
        Me.btnReverseSolve.TabIndex = 6
        Me.btnReverseSolve.Text = "Изчисления"
        Me.btnReverseSolve.UseVisualStyleBackColor = True
        '
        'frmReverseObs
        '
        Me.frmReverseObs.Controls.Add(Me.txtReverseSAB)
        Me.frmReverseObs.Controls.Add(Me.txtReverseAAB)
        Me.frmReverseObs.Controls.Add(Me.lblReverseSAB)
        Me.frmReverseObs.Controls.Add(Me.lblReverseAAB)
        Me.frmReverseObs.Location = New System.Drawing.Point(7, 168)
        Me.frmReverseObs.Name = "frmReverseObs"
        Me.frmReverseObs.Size = New System.Drawing.Size(233, 75)
        Me.frmReverseObs.TabIndex = 2
        Me.frmReverseObs.TabStop = False
        Me.frmReverseObs.Text = "Неизвестни"
        '
        'txtReverseSAB
        '
        Me.txtReverseSAB.Location = New System.Drawing.Point(62, 19)
        Me.txtReverseSAB.MaxLength = 20
        Me.txtReverseSAB.Name = "txtReverseSAB"
        Me.txtReverseSAB.ReadOnly = True
        Me.txtReverseSAB.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseSAB.TabIndex = 4
        '
        'txtReverseAAB
        '
        Me.txtReverseAAB.Location = New System.Drawing.Point(62, 45)
        Me.txtReverseAAB.MaxLength = 20
        Me.txtReverseAAB.Name = "txtReverseAAB"
        Me.txtReverseAAB.ReadOnly = True
        Me.txtReverseAAB.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseAAB.TabIndex = 5
        '
        'lblReverseSAB
        '
        Me.lblReverseSAB.AutoSize = True
        Me.lblReverseSAB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseSAB.Location = New System.Drawing.Point(13, 22)
        Me.lblReverseSAB.Name = "lblReverseSAB"
        Me.lblReverseSAB.Size = New System.Drawing.Size(42, 14)
        Me.lblReverseSAB.TabIndex = 6
        Me.lblReverseSAB.Text = "SAB ="
        '
        'lblReverseAAB
        '
        Me.lblReverseAAB.AutoSize = True
        Me.lblReverseAAB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseAAB.Location = New System.Drawing.Point(13, 48)
        Me.lblReverseAAB.Name = "lblReverseAAB"
        Me.lblReverseAAB.Size = New System.Drawing.Size(42, 14)
        Me.lblReverseAAB.TabIndex = 7
        Me.lblReverseAAB.Text = "AAB ="
        '
        'frmReversePntB
        '
        Me.frmReversePntB.Controls.Add(Me.txtReverseXB)
        Me.frmReversePntB.Controls.Add(Me.txtReverseYB)
        Me.frmReversePntB.Controls.Add(Me.lblReverseXB)
        Me.frmReversePntB.Controls.Add(Me.lblReverseYB)
        Me.frmReversePntB.Location = New System.Drawing.Point(7, 87)
        Me.frmReversePntB.Name = "frmReversePntB"
        Me.frmReversePntB.Size = New System.Drawing.Size(233, 75)
        Me.frmReversePntB.TabIndex = 1
        Me.frmReversePntB.TabStop = False
        Me.frmReversePntB.Text = "Точка B"
        '
        'txtReverseXB
        '
        Me.txtReverseXB.Location = New System.Drawing.Point(62, 19)
        Me.txtReverseXB.MaxLength = 20
        Me.txtReverseXB.Name = "txtReverseXB"
        Me.txtReverseXB.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseXB.TabIndex = 2
        '
        'txtReverseYB
        '
        Me.txtReverseYB.Location = New System.Drawing.Point(62, 45)
        Me.txtReverseYB.MaxLength = 20
        Me.txtReverseYB.Name = "txtReverseYB"
        Me.txtReverseYB.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseYB.TabIndex = 3
        '
        'lblReverseXB
        '
        Me.lblReverseXB.AutoSize = True
        Me.lblReverseXB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseXB.Location = New System.Drawing.Point(20, 22)
        Me.lblReverseXB.Name = "lblReverseXB"
        Me.lblReverseXB.Size = New System.Drawing.Size(35, 14)
        Me.lblReverseXB.TabIndex = 6
        Me.lblReverseXB.Text = "XB ="
        '
        'lblReverseYB
        '
        Me.lblReverseYB.AutoSize = True
        Me.lblReverseYB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseYB.Location = New System.Drawing.Point(20, 48)
        Me.lblReverseYB.Name = "lblReverseYB"
        Me.lblReverseYB.Size = New System.Drawing.Size(35, 14)
        Me.lblReverseYB.TabIndex = 7
        Me.lblReverseYB.Text = "YB ="
        '
        'frmReversePntA
        '
        Me.frmReversePntA.Controls.Add(Me.txtReverseXA)
        Me.frmReversePntA.Controls.Add(Me.txtReverseYA)
        Me.frmReversePntA.Controls.Add(Me.lblReverseXA)
        Me.frmReversePntA.Controls.Add(Me.lblReverseYA)
        Me.frmReversePntA.Location = New System.Drawing.Point(7, 6)
        Me.frmReversePntA.Name = "frmReversePntA"
        Me.frmReversePntA.Size = New System.Drawing.Size(233, 75)
        Me.frmReversePntA.TabIndex = 0
        Me.frmReversePntA.TabStop = False
        Me.frmReversePntA.Text = "Точка A"
        '
        'txtReverseXA
        '
        Me.txtReverseXA.Location = New System.Drawing.Point(62, 19)
        Me.txtReverseXA.MaxLength = 20
        Me.txtReverseXA.Name = "txtReverseXA"
        Me.txtReverseXA.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseXA.TabIndex = 0
        '
        'txtReverseYA
        '
        Me.txtReverseYA.Location = New System.Drawing.Point(62, 45)
        Me.txtReverseYA.MaxLength = 20
        Me.txtReverseYA.Name = "txtReverseYA"
        Me.txtReverseYA.Size = New System.Drawing.Size(163, 21)
        Me.txtReverseYA.TabIndex = 1
        '
        'lblReverseXA
        '
        Me.lblReverseXA.AutoSize = True
        Me.lblReverseXA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseXA.Location = New System.Drawing.Point(20, 22)
        Me.lblReverseXA.Name = "lblReverseXA"
        Me.lblReverseXA.Size = New System.Drawing.Size(35, 14)
        Me.lblReverseXA.TabIndex = 6
        Me.lblReverseXA.Text = "XA ="
        '
        'lblReverseYA
        '
        Me.lblReverseYA.AutoSize = True
        Me.lblReverseYA.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReverseYA.Location = New System.Drawing.Point(20, 48)
        Me.lblReverseYA.Name = "lblReverseYA"
        Me.lblReverseYA.Size = New System.Drawing.Size(35, 14)
        Me.lblReverseYA.TabIndex = 7
        Me.lblReverseYA.Text = "YA ="
        '
        'lblGooglePlus
        '
        Me.lblGooglePlus.AutoSize = True
        Me.lblGooglePlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGooglePlus.Location = New System.Drawing.Point(297, 510)
        Me.lblGooglePlus.Name = "lblGooglePlus"
        Me.lblGooglePlus.Size = New System.Drawing.Size(56, 13)
        Me.lblGooglePlus.TabIndex = 31
        Me.lblGooglePlus.Text = "Google+"
        '
        'btnOptions
        '
        Me.btnOptions.Location = New System.Drawing.Point(655, 505)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(80, 23)
        Me.btnOptions.TabIndex = 32
        Me.btnOptions.Text = "Настройки"
        Me.btnOptions.UseVisualStyleBackColor = True
        '
        'lblHomePage
        '
        Me.lblHomePage.AutoSize = True
        Me.lblHomePage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHomePage.Location = New System.Drawing.Point(359, 510)
        Me.lblHomePage.Name = "lblHomePage"
        Me.lblHomePage.Size = New System.Drawing.Size(94, 13)
        Me.lblHomePage.TabIndex = 32
        Me.lblHomePage.Text = "homepage.example"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 538)
        Me.Controls.Add(Me.lblHomePage)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.lblGooglePlus)
        Me.Controls.Add(Me.MainTab)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(757, 570)
        Me.MinimumSize = New System.Drawing.Size(757, 570)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Геодезически засечки v1.3"
        Me.MainTab.ResumeLayout(False)
        Me.InterSecTab.ResumeLayout(False)
        Me.frmIntersectionMB.ResumeLayout(False)
        Me.frmIntersectionMB.PerformLayout()
        Me.frmIntersectionAccuracyAnalysis.ResumeLayout(False)
        Me.frmIntersectionAccuracyAnalysis.PerformLayout()
        Me.frmIntersectionPntP.ResumeLayout(False)
        Me.frmIntersectionPntP.PerformLayout()
        Me.frmIntersectionB.ResumeLayout(False)
        Me.frmIntersectionB.PerformLayout()
        Me.frmIntersectionPntB.ResumeLayout(False)
        Me.frmIntersectionPntB.PerformLayout()
        Me.frmIntersectionPntA.ResumeLayout(False)
        Me.frmIntersectionPntA.PerformLayout()
        Me.ReSecTab.ResumeLayout(False)
        Me.frmResectionMB.ResumeLayout(False)
        Me.frmResectionMB.PerformLayout()
        Me.frmResectionAccuracyAnalysis.ResumeLayout(False)
        Me.frmResectionAccuracyAnalysis.PerformLayout()
        Me.frmResectionPntP.ResumeLayout(False)
        Me.frmResectionPntP.PerformLayout()
        Me.frmResectionPntC.ResumeLayout(False)
        Me.frmResectionPntC.PerformLayout()
        Me.frmResectionPntB.ResumeLayout(False)
        Me.frmResectionPntB.PerformLayout()
        Me.frmResectionB.ResumeLayout(False)
        Me.frmResectionB.PerformLayout()
        Me.frmResectionPntA.ResumeLayout(False)
        Me.frmResectionPntA.PerformLayout()
        Me.ArcSecTab.ResumeLayout(False)
        Me.frmArcSectionAccuracyAnalysis.ResumeLayout(False)
        Me.frmArcSectionAccuracyAnalysis.PerformLayout()
        Me.frmArcSectionConst.ResumeLayout(False)
        Me.frmArcSectionConst.PerformLayout()
        Me.frmArcSectionPntP.ResumeLayout(False)
        Me.frmArcSectionPntP.PerformLayout()
        Me.frmArcSectionS.ResumeLayout(False)
        Me.frmArcSectionS.PerformLayout()
        Me.frmArcSectionPntB.ResumeLayout(False)
        Me.frmArcSectionPntB.PerformLayout()
        Me.frmArcSectionPntA.ResumeLayout(False)
        Me.frmArcSectionPntA.PerformLayout()
        Me.DirTab.ResumeLayout(False)
        Me.frmDirectPntB.ResumeLayout(False)
        Me.frmDirectPntB.PerformLayout()
        Me.frmDirectObs.ResumeLayout(False)
        Me.frmDirectObs.PerformLayout()
        Me.frmDirectPntA.ResumeLayout(False)
        Me.frmDirectPntA.PerformLayout()
        Me.RevTab.ResumeLayout(False)
        Me.frmReverseObs.ResumeLayout(False)
        Me.frmReverseObs.PerformLayout()
        Me.frmReversePntB.ResumeLayout(False)
        Me.frmReversePntB.PerformLayout()
        Me.frmReversePntA.ResumeLayout(False)
        Me.frmReversePntA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
