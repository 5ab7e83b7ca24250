<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmCoordinates = New System.Windows.Forms.GroupBox()
        Me.cboCDecimalPlaces = New System.Windows.Forms.ComboBox()
        Me.lblCDecimalPlaces = New System.Windows.Forms.Label()
        Me.frmAccuracyAnalysis = New System.Windows.Forms.GroupBox()
        Me.cboAADimension = New System.Windows.Forms.ComboBox()
        Me.lblAADimension = New System.Windows.Forms.Label()
        Me.cboAADecimalPlaces = New System.Windows.Forms.ComboBox()
        Me.lblAADecimalPlaces = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.frmCoordinates.SuspendLayout()
        Me.frmAccuracyAnalysis.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmCoordinates
        '
        Me.frmCoordinates.Controls.Add(Me.cboCDecimalPlaces)
        Me.frmCoordinates.Controls.Add(Me.lblCDecimalPlaces)
        Me.frmCoordinates.Location = New System.Drawing.Point(9, 12)
        Me.frmCoordinates.Name = "frmCoordinates"
        Me.frmCoordinates.Size = New System.Drawing.Size(325, 45)
        Me.frmCoordinates.TabIndex = 0
        Me.frmCoordinates.TabStop = False
        Me.frmCoordinates.Text = "Координати"
        '
        'cboCDecimalPlaces
        '
        Me.cboCDecimalPlaces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCDecimalPlaces.FormattingEnabled = True
        Me.cboCDecimalPlaces.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cboCDecimalPlaces.Location = New System.Drawing.Point(224, 14)
        Me.cboCDecimalPlaces.Name = "cboCDecimalPlaces"
        Me.cboCDecimalPlaces.Size = New System.Drawing.Size(95, 21)
        Me.cboCDecimalPlaces.TabIndex = 1
        '
        'lblCDecimalPlaces
        '
        Me.lblCDecimalPlaces.AutoSize = True
        Me.lblCDecimalPlaces.Location = New System.Drawing.Point(6, 17)
        Me.lblCDecimalPlaces.Name = "lblCDecimalPlaces"
        Me.lblCDecimalPlaces.Size = New System.Drawing.Size(210, 13)
        Me.lblCDecimalPlaces.TabIndex = 0
        Me.lblCDecimalPlaces.Text = "Цифри след десетичната запетая:"
        '
        'frmAccuracyAnalysis
        '
        Me.frmAccuracyAnalysis.Controls.Add(Me.cboAADimension)
        Me.frmAccuracyAnalysis.Controls.Add(Me.lblAADimension)
        Me.frmAccuracyAnalysis.Controls.Add(Me.cboAADecimalPlaces)
        Me.frmAccuracyAnalysis.Controls.Add(Me.lblAADecimalPlaces)
        Me.frmAccuracyAnalysis.Location = New System.Drawing.Point(9, 63)
        Me.frmAccuracyAnalysis.Name = "frmAccuracyAnalysis"
        Me.frmAccuracyAnalysis.Size = New System.Drawing.Size(325, 70)
        Me.frmAccuracyAnalysis.TabIndex = 1
        Me.frmAccuracyAnalysis.TabStop = False
        Me.frmAccuracyAnalysis.Text = "Оценка на точността"
        '
        'cboAADimension
        '
        Me.cboAADimension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAADimension.FormattingEnabled = True
        Me.cboAADimension.Items.AddRange(New Object() {"милиметри", "сантиметри", "дециметри", "метри"})
        Me.cboAADimension.Location = New System.Drawing.Point(224, 41)
        Me.cboAADimension.Name = "cboAADimension"
        Me.cboAADimension.Size = New System.Drawing.Size(95, 21)
        Me.cboAADimension.TabIndex = 4
        '
        'lblAADimension
        '
        Me.lblAADimension.AutoSize = True
        Me.lblAADimension.Location = New System.Drawing.Point(6, 44)
        Me.lblAADimension.Name = "lblAADimension"
        Me.lblAADimension.Size = New System.Drawing.Size(68, 13)
        Me.lblAADimension.TabIndex = 3
        Me.lblAADimension.Text = "Дименсия:"
        '
        'cboAADecimalPlaces
        '
        Me.cboAADecimalPlaces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAADecimalPlaces.FormattingEnabled = True
        Me.cboAADecimalPlaces.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cboAADecimalPlaces.Location = New System.Drawing.Point(224, 14)
        Me.cboAADecimalPlaces.Name = "cboAADecimalPlaces"
        Me.cboAADecimalPlaces.Size = New System.Drawing.Size(95, 21)
        Me.cboAADecimalPlaces.TabIndex = 2
        '
        'lblAADecimalPlaces
        '
        Me.lblAADecimalPlaces.AutoSize = True
        Me.lblAADecimalPlaces.Location = New System.Drawing.Point(6, 17)
        Me.lblAADecimalPlaces.Name = "lblAADecimalPlaces"
        Me.lblAADecimalPlaces.Size = New System.Drawing.Size(210, 13)
        Me.lblAADecimalPlaces.TabIndex = 1
        Me.lblAADecimalPlaces.Text = "Цифри след десетичната запетая:"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(9, 139)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Затваряне"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(254, 139)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(80, 25)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "Прилагане"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 173)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.frmAccuracyAnalysis)
        Me.Controls.Add(Me.frmCoordinates)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(350, 205)
        Me.MinimumSize = New System.Drawing.Size(350, 205)
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Настройки"
        Me.frmCoordinates.ResumeLayout(False)
        Me.frmCoordinates.PerformLayout()
        Me.frmAccuracyAnalysis.ResumeLayout(False)
        Me.frmAccuracyAnalysis.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmCoordinates As System.Windows.Forms.GroupBox
    Friend WithEvents lblCDecimalPlaces As System.Windows.Forms.Label
    Friend WithEvents cboCDecimalPlaces As System.Windows.Forms.ComboBox
    Friend WithEvents frmAccuracyAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents lblAADecimalPlaces As System.Windows.Forms.Label
    Friend WithEvents cboAADecimalPlaces As System.Windows.Forms.ComboBox
    Friend WithEvents cboAADimension As System.Windows.Forms.ComboBox
    Friend WithEvents lblAADimension As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
End Class
