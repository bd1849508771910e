<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_main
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
        Me.components = New System.ComponentModel.Container
        Me.lblInput = New System.Windows.Forms.Label
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.lblOutput = New System.Windows.Forms.Label
        Me.txtOutput = New System.Windows.Forms.RichTextBox
        Me.lblGraphLetter = New System.Windows.Forms.Label
        Me.xSortBubble = New System.Windows.Forms.Button
        Me.xSortIntern = New System.Windows.Forms.Button
        Me.xSortRipple = New System.Windows.Forms.Button
        Me.xSortQuick = New System.Windows.Forms.Button
        Me.xSortAbort = New System.Windows.Forms.Button
        Me.xOptions = New System.Windows.Forms.Button
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.timeAuto = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.Location = New System.Drawing.Point(12, 9)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(49, 13)
        Me.lblInput.TabIndex = 0
        Me.lblInput.Text = "Eingabe:"
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(12, 25)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(436, 80)
        Me.txtInput.TabIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.AutoSize = True
        Me.lblOutput.Location = New System.Drawing.Point(12, 112)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(49, 13)
        Me.lblOutput.TabIndex = 2
        Me.lblOutput.Text = "Ausgabe:"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(12, 128)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(436, 80)
        Me.txtOutput.TabIndex = 3
        Me.txtOutput.Text = ""
        '
        'lblGraphLetter
        '
        Me.lblGraphLetter.AutoSize = True
        Me.lblGraphLetter.BackColor = System.Drawing.Color.LightBlue
        Me.lblGraphLetter.Location = New System.Drawing.Point(430, 195)
        Me.lblGraphLetter.Name = "lblGraphLetter"
        Me.lblGraphLetter.Size = New System.Drawing.Size(0, 13)
        Me.lblGraphLetter.TabIndex = 4
        Me.lblGraphLetter.Visible = False
        '
        'xSortBubble
        '
        Me.xSortBubble.Location = New System.Drawing.Point(12, 218)
        Me.xSortBubble.Name = "xSortBubble"
        Me.xSortBubble.Size = New System.Drawing.Size(103, 23)
        Me.xSortBubble.TabIndex = 5
        Me.xSortBubble.Text = "Bubble Sort"
        Me.xSortBubble.UseVisualStyleBackColor = True
        '
        'xSortIntern
        '
        Me.xSortIntern.Location = New System.Drawing.Point(123, 218)
        Me.xSortIntern.Name = "xSortIntern"
        Me.xSortIntern.Size = New System.Drawing.Size(103, 23)
        Me.xSortIntern.TabIndex = 6
        Me.xSortIntern.Text = "Intern Sort"
        Me.xSortIntern.UseVisualStyleBackColor = True
        '
        'xSortRipple
        '
        Me.xSortRipple.Location = New System.Drawing.Point(234, 218)
        Me.xSortRipple.Name = "xSortRipple"
        Me.xSortRipple.Size = New System.Drawing.Size(103, 23)
        Me.xSortRipple.TabIndex = 7
        Me.xSortRipple.Text = "Ripple Sort"
        Me.xSortRipple.UseVisualStyleBackColor = True
        '
        'xSortQuick
        '
        Me.xSortQuick.Location = New System.Drawing.Point(345, 218)
        Me.xSortQuick.Name = "xSortQuick"
        Me.xSortQuick.Size = New System.Drawing.Size(103, 23)
        Me.xSortQuick.TabIndex = 8
        Me.xSortQuick.Text = "Quick Sort"
        Me.xSortQuick.UseVisualStyleBackColor = True
        '
        'xSortAbort
        '
        Me.xSortAbort.Enabled = False
        Me.xSortAbort.Location = New System.Drawing.Point(12, 247)
        Me.xSortAbort.Name = "xSortAbort"
        Me.xSortAbort.Size = New System.Drawing.Size(103, 23)
        Me.xSortAbort.TabIndex = 9
        Me.xSortAbort.Text = "Abbrechen"
        Me.xSortAbort.UseVisualStyleBackColor = True
        '
        'xOptions
        '
        Me.xOptions.Location = New System.Drawing.Point(345, 247)
        Me.xOptions.Name = "xOptions"
        Me.xOptions.Size = New System.Drawing.Size(103, 23)
        Me.xOptions.TabIndex = 10
        Me.xOptions.Text = "Optionen"
        Me.xOptions.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 280)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 13)
        Me.lblStatus.TabIndex = 11
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(234, 280)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(0, 13)
        Me.lblTime.TabIndex = 12
        '
        'form_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 302)
        Me.Controls.Add(Me.lblGraphLetter)
        Me.Controls.Add(Me.lblInput)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.lblOutput)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.xSortBubble)
        Me.Controls.Add(Me.xSortIntern)
        Me.Controls.Add(Me.xSortRipple)
        Me.Controls.Add(Me.xSortQuick)
        Me.Controls.Add(Me.xSortAbort)
        Me.Controls.Add(Me.xOptions)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblTime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "form_main"
        Me.Text = "Sortierverfahren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents lblOutput As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.RichTextBox
    Friend WithEvents lblGraphLetter As System.Windows.Forms.Label
    Friend WithEvents xSortBubble As System.Windows.Forms.Button
    Friend WithEvents xSortIntern As System.Windows.Forms.Button
    Friend WithEvents xSortRipple As System.Windows.Forms.Button
    Friend WithEvents xSortQuick As System.Windows.Forms.Button
    Friend WithEvents xSortAbort As System.Windows.Forms.Button
    Friend WithEvents xOptions As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents timeAuto As System.Windows.Forms.Timer
End Class
