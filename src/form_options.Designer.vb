<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_options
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
        Me.grpAuto = New System.Windows.Forms.GroupBox
        Me.numAutoInterval = New System.Windows.Forms.NumericUpDown
        Me.lblAutoInterval = New System.Windows.Forms.Label
        Me.radAutoLast = New System.Windows.Forms.RadioButton
        Me.radAutoQuick = New System.Windows.Forms.RadioButton
        Me.radAutoRipple = New System.Windows.Forms.RadioButton
        Me.radAutoIntern = New System.Windows.Forms.RadioButton
        Me.radAutoBubble = New System.Windows.Forms.RadioButton
        Me.chkAutoEnabled = New System.Windows.Forms.CheckBox
        Me.grpStepwise = New System.Windows.Forms.GroupBox
        Me.chkGraphColor = New System.Windows.Forms.CheckBox
        Me.numGraphInterval = New System.Windows.Forms.NumericUpDown
        Me.lblGraphVal = New System.Windows.Forms.Label
        Me.chkGraphEnabled = New System.Windows.Forms.CheckBox
        Me.grpSortAs = New System.Windows.Forms.GroupBox
        Me.txtSplitSep = New System.Windows.Forms.TextBox
        Me.radSplitSep = New System.Windows.Forms.RadioButton
        Me.radSplitWord = New System.Windows.Forms.RadioButton
        Me.radSplitChar = New System.Windows.Forms.RadioButton
        Me.grpAuto.SuspendLayout()
        CType(Me.numAutoInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStepwise.SuspendLayout()
        CType(Me.numGraphInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSortAs.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAuto
        '
        Me.grpAuto.Controls.Add(Me.numAutoInterval)
        Me.grpAuto.Controls.Add(Me.lblAutoInterval)
        Me.grpAuto.Controls.Add(Me.radAutoLast)
        Me.grpAuto.Controls.Add(Me.radAutoQuick)
        Me.grpAuto.Controls.Add(Me.radAutoRipple)
        Me.grpAuto.Controls.Add(Me.radAutoIntern)
        Me.grpAuto.Controls.Add(Me.radAutoBubble)
        Me.grpAuto.Controls.Add(Me.chkAutoEnabled)
        Me.grpAuto.Location = New System.Drawing.Point(12, 12)
        Me.grpAuto.Name = "grpAuto"
        Me.grpAuto.Size = New System.Drawing.Size(217, 139)
        Me.grpAuto.TabIndex = 0
        Me.grpAuto.TabStop = False
        Me.grpAuto.Text = "Automatische Sortierung"
        '
        'numAutoInterval
        '
        Me.numAutoInterval.Enabled = False
        Me.numAutoInterval.Location = New System.Drawing.Point(116, 67)
        Me.numAutoInterval.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.numAutoInterval.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numAutoInterval.Name = "numAutoInterval"
        Me.numAutoInterval.Size = New System.Drawing.Size(90, 20)
        Me.numAutoInterval.TabIndex = 8
        Me.numAutoInterval.ThousandsSeparator = True
        Me.numAutoInterval.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'lblAutoInterval
        '
        Me.lblAutoInterval.AutoSize = True
        Me.lblAutoInterval.Location = New System.Drawing.Point(117, 46)
        Me.lblAutoInterval.Name = "lblAutoInterval"
        Me.lblAutoInterval.Size = New System.Drawing.Size(93, 13)
        Me.lblAutoInterval.TabIndex = 7
        Me.lblAutoInterval.Text = "Zeitspanne (in ms)"
        '
        'radAutoLast
        '
        Me.radAutoLast.AutoSize = True
        Me.radAutoLast.Checked = True
        Me.radAutoLast.Enabled = False
        Me.radAutoLast.Location = New System.Drawing.Point(113, 93)
        Me.radAutoLast.Name = "radAutoLast"
        Me.radAutoLast.Size = New System.Drawing.Size(97, 17)
        Me.radAutoLast.TabIndex = 5
        Me.radAutoLast.TabStop = True
        Me.radAutoLast.Text = "Letzte Auswahl"
        Me.radAutoLast.UseVisualStyleBackColor = True
        '
        'radAutoQuick
        '
        Me.radAutoQuick.AutoSize = True
        Me.radAutoQuick.Enabled = False
        Me.radAutoQuick.Location = New System.Drawing.Point(20, 113)
        Me.radAutoQuick.Name = "radAutoQuick"
        Me.radAutoQuick.Size = New System.Drawing.Size(75, 17)
        Me.radAutoQuick.TabIndex = 4
        Me.radAutoQuick.TabStop = True
        Me.radAutoQuick.Text = "Quick Sort"
        Me.radAutoQuick.UseVisualStyleBackColor = True
        '
        'radAutoRipple
        '
        Me.radAutoRipple.AutoSize = True
        Me.radAutoRipple.Enabled = False
        Me.radAutoRipple.Location = New System.Drawing.Point(20, 90)
        Me.radAutoRipple.Name = "radAutoRipple"
        Me.radAutoRipple.Size = New System.Drawing.Size(77, 17)
        Me.radAutoRipple.TabIndex = 3
        Me.radAutoRipple.TabStop = True
        Me.radAutoRipple.Text = "Ripple Sort"
        Me.radAutoRipple.UseVisualStyleBackColor = True
        '
        'radAutoIntern
        '
        Me.radAutoIntern.AutoSize = True
        Me.radAutoIntern.Enabled = False
        Me.radAutoIntern.Location = New System.Drawing.Point(20, 67)
        Me.radAutoIntern.Name = "radAutoIntern"
        Me.radAutoIntern.Size = New System.Drawing.Size(74, 17)
        Me.radAutoIntern.TabIndex = 2
        Me.radAutoIntern.TabStop = True
        Me.radAutoIntern.Text = "Intern Sort"
        Me.radAutoIntern.UseVisualStyleBackColor = True
        '
        'radAutoBubble
        '
        Me.radAutoBubble.AutoSize = True
        Me.radAutoBubble.Enabled = False
        Me.radAutoBubble.Location = New System.Drawing.Point(20, 44)
        Me.radAutoBubble.Name = "radAutoBubble"
        Me.radAutoBubble.Size = New System.Drawing.Size(80, 17)
        Me.radAutoBubble.TabIndex = 1
        Me.radAutoBubble.TabStop = True
        Me.radAutoBubble.Text = "Bubble Sort"
        Me.radAutoBubble.UseVisualStyleBackColor = True
        '
        'chkAutoEnabled
        '
        Me.chkAutoEnabled.AutoSize = True
        Me.chkAutoEnabled.Location = New System.Drawing.Point(7, 20)
        Me.chkAutoEnabled.Name = "chkAutoEnabled"
        Me.chkAutoEnabled.Size = New System.Drawing.Size(190, 17)
        Me.chkAutoEnabled.TabIndex = 0
        Me.chkAutoEnabled.Text = "Automatische Sortierung aktivieren"
        Me.chkAutoEnabled.UseVisualStyleBackColor = True
        '
        'grpStepwise
        '
        Me.grpStepwise.Controls.Add(Me.chkGraphColor)
        Me.grpStepwise.Controls.Add(Me.numGraphInterval)
        Me.grpStepwise.Controls.Add(Me.lblGraphVal)
        Me.grpStepwise.Controls.Add(Me.chkGraphEnabled)
        Me.grpStepwise.Location = New System.Drawing.Point(12, 157)
        Me.grpStepwise.Name = "grpStepwise"
        Me.grpStepwise.Size = New System.Drawing.Size(217, 87)
        Me.grpStepwise.TabIndex = 1
        Me.grpStepwise.TabStop = False
        Me.grpStepwise.Text = "Grafische Darstellung"
        '
        'chkGraphColor
        '
        Me.chkGraphColor.AutoSize = True
        Me.chkGraphColor.Checked = True
        Me.chkGraphColor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGraphColor.Enabled = False
        Me.chkGraphColor.Location = New System.Drawing.Point(20, 64)
        Me.chkGraphColor.Name = "chkGraphColor"
        Me.chkGraphColor.Size = New System.Drawing.Size(139, 17)
        Me.chkGraphColor.TabIndex = 9
        Me.chkGraphColor.Text = "Aktives Zeichen Färben"
        Me.chkGraphColor.UseVisualStyleBackColor = True
        '
        'numGraphInterval
        '
        Me.numGraphInterval.Enabled = False
        Me.numGraphInterval.Location = New System.Drawing.Point(20, 39)
        Me.numGraphInterval.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numGraphInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numGraphInterval.Name = "numGraphInterval"
        Me.numGraphInterval.Size = New System.Drawing.Size(77, 20)
        Me.numGraphInterval.TabIndex = 8
        Me.numGraphInterval.ThousandsSeparator = True
        Me.numGraphInterval.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'lblGraphVal
        '
        Me.lblGraphVal.AutoSize = True
        Me.lblGraphVal.Location = New System.Drawing.Point(104, 43)
        Me.lblGraphVal.Name = "lblGraphVal"
        Me.lblGraphVal.Size = New System.Drawing.Size(93, 13)
        Me.lblGraphVal.TabIndex = 7
        Me.lblGraphVal.Text = "Zeitspanne (in ms)"
        '
        'chkGraphEnabled
        '
        Me.chkGraphEnabled.AutoSize = True
        Me.chkGraphEnabled.Location = New System.Drawing.Point(7, 20)
        Me.chkGraphEnabled.Name = "chkGraphEnabled"
        Me.chkGraphEnabled.Size = New System.Drawing.Size(180, 17)
        Me.chkGraphEnabled.TabIndex = 0
        Me.chkGraphEnabled.Text = "Sortierung Schrittweise anzeigen"
        Me.chkGraphEnabled.UseVisualStyleBackColor = True
        '
        'grpSortAs
        '
        Me.grpSortAs.Controls.Add(Me.txtSplitSep)
        Me.grpSortAs.Controls.Add(Me.radSplitSep)
        Me.grpSortAs.Controls.Add(Me.radSplitWord)
        Me.grpSortAs.Controls.Add(Me.radSplitChar)
        Me.grpSortAs.Location = New System.Drawing.Point(12, 257)
        Me.grpSortAs.Name = "grpSortAs"
        Me.grpSortAs.Size = New System.Drawing.Size(217, 71)
        Me.grpSortAs.TabIndex = 2
        Me.grpSortAs.TabStop = False
        Me.grpSortAs.Text = "Sortieren nach"
        '
        'txtSplitSep
        '
        Me.txtSplitSep.Location = New System.Drawing.Point(116, 42)
        Me.txtSplitSep.Name = "txtSplitSep"
        Me.txtSplitSep.Size = New System.Drawing.Size(90, 20)
        Me.txtSplitSep.TabIndex = 4
        '
        'radSplitSep
        '
        Me.radSplitSep.AutoSize = True
        Me.radSplitSep.Location = New System.Drawing.Point(20, 42)
        Me.radSplitSep.Name = "radSplitSep"
        Me.radSplitSep.Size = New System.Drawing.Size(93, 17)
        Me.radSplitSep.TabIndex = 3
        Me.radSplitSep.Text = "Trennzeichen:"
        Me.radSplitSep.UseVisualStyleBackColor = True
        '
        'radSplitWord
        '
        Me.radSplitWord.AutoSize = True
        Me.radSplitWord.Location = New System.Drawing.Point(116, 19)
        Me.radSplitWord.Name = "radSplitWord"
        Me.radSplitWord.Size = New System.Drawing.Size(57, 17)
        Me.radSplitWord.TabIndex = 2
        Me.radSplitWord.Text = "Wörter"
        Me.radSplitWord.UseVisualStyleBackColor = True
        '
        'radSplitChar
        '
        Me.radSplitChar.AutoSize = True
        Me.radSplitChar.Checked = True
        Me.radSplitChar.Location = New System.Drawing.Point(20, 19)
        Me.radSplitChar.Name = "radSplitChar"
        Me.radSplitChar.Size = New System.Drawing.Size(64, 17)
        Me.radSplitChar.TabIndex = 0
        Me.radSplitChar.TabStop = True
        Me.radSplitChar.Text = "Zeichen"
        Me.radSplitChar.UseVisualStyleBackColor = True
        '
        'form_options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(241, 340)
        Me.Controls.Add(Me.grpSortAs)
        Me.Controls.Add(Me.grpStepwise)
        Me.Controls.Add(Me.grpAuto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "form_options"
        Me.Text = "Erweiterte Optionen"
        Me.grpAuto.ResumeLayout(False)
        Me.grpAuto.PerformLayout()
        CType(Me.numAutoInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStepwise.ResumeLayout(False)
        Me.grpStepwise.PerformLayout()
        CType(Me.numGraphInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSortAs.ResumeLayout(False)
        Me.grpSortAs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAuto As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutoEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents numAutoInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAutoInterval As System.Windows.Forms.Label
    Friend WithEvents radAutoLast As System.Windows.Forms.RadioButton
    Friend WithEvents radAutoQuick As System.Windows.Forms.RadioButton
    Friend WithEvents radAutoRipple As System.Windows.Forms.RadioButton
    Friend WithEvents radAutoIntern As System.Windows.Forms.RadioButton
    Friend WithEvents radAutoBubble As System.Windows.Forms.RadioButton
    Friend WithEvents grpStepwise As System.Windows.Forms.GroupBox
    Friend WithEvents numGraphInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGraphVal As System.Windows.Forms.Label
    Friend WithEvents chkGraphEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents chkGraphColor As System.Windows.Forms.CheckBox
    Friend WithEvents grpSortAs As System.Windows.Forms.GroupBox
    Friend WithEvents txtSplitSep As System.Windows.Forms.TextBox
    Friend WithEvents radSplitSep As System.Windows.Forms.RadioButton
    Friend WithEvents radSplitWord As System.Windows.Forms.RadioButton
    Friend WithEvents radSplitChar As System.Windows.Forms.RadioButton
End Class
