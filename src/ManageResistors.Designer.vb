<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageResistors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelRclprog1 = New System.Windows.Forms.Label()
        Me.textboxRclprog1 = New System.Windows.Forms.TextBox()
        Me.labelRclprog2 = New System.Windows.Forms.Label()
        Me.textboxRclprog2 = New System.Windows.Forms.TextBox()
        Me.labelRprog = New System.Windows.Forms.Label()
        Me.textboxRprog = New System.Windows.Forms.TextBox()
        Me.buttonOK = New System.Windows.Forms.Button()
        Me.buttonCancel = New System.Windows.Forms.Button()
        Me.buttonDefault = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labelRclprog1
        '
        Me.labelRclprog1.AutoSize = True
        Me.labelRclprog1.Location = New System.Drawing.Point(12, 15)
        Me.labelRclprog1.Name = "labelRclprog1"
        Me.labelRclprog1.Size = New System.Drawing.Size(100, 17)
        Me.labelRclprog1.TabIndex = 0
        Me.labelRclprog1.Text = "RCLPROG1 (kΩ)"
        '
        'textboxRclprog1
        '
        Me.textboxRclprog1.Location = New System.Drawing.Point(130, 12)
        Me.textboxRclprog1.Name = "textboxRclprog1"
        Me.textboxRclprog1.Size = New System.Drawing.Size(100, 22)
        Me.textboxRclprog1.TabIndex = 1
        '
        'labelRclprog2
        '
        Me.labelRclprog2.AutoSize = True
        Me.labelRclprog2.Location = New System.Drawing.Point(12, 45)
        Me.labelRclprog2.Name = "labelRclprog2"
        Me.labelRclprog2.Size = New System.Drawing.Size(100, 17)
        Me.labelRclprog2.TabIndex = 2
        Me.labelRclprog2.Text = "RCLPROG2 (kΩ)"
        '
        'textboxRclprog2
        '
        Me.textboxRclprog2.Location = New System.Drawing.Point(130, 42)
        Me.textboxRclprog2.Name = "textboxRclprog2"
        Me.textboxRclprog2.Size = New System.Drawing.Size(100, 22)
        Me.textboxRclprog2.TabIndex = 3
        '
        'labelRprog
        '
        Me.labelRprog.AutoSize = True
        Me.labelRprog.Location = New System.Drawing.Point(12, 75)
        Me.labelRprog.Name = "labelRprog"
        Me.labelRprog.Size = New System.Drawing.Size(100, 17)
        Me.labelRprog.TabIndex = 4
        Me.labelRprog.Text = "Rprog (kΩ)"
        '
        'textboxRprog
        '
        Me.textboxRprog.Location = New System.Drawing.Point(130, 72)
        Me.textboxRprog.Name = "textboxRprog"
        Me.textboxRprog.Size = New System.Drawing.Size(100, 22)
        Me.textboxRprog.TabIndex = 5
        '
        'buttonOK
        '
        Me.buttonOK.Location = New System.Drawing.Point(12, 104)
        Me.buttonOK.Name = "buttonOK"
        Me.buttonOK.Size = New System.Drawing.Size(75, 28)
        Me.buttonOK.TabIndex = 6
        Me.buttonOK.Text = "OK"
        Me.buttonOK.UseVisualStyleBackColor = True
        '
        'buttonCancel
        '
        Me.buttonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.buttonCancel.Location = New System.Drawing.Point(93, 104)
        Me.buttonCancel.Name = "buttonCancel"
        Me.buttonCancel.Size = New System.Drawing.Size(75, 28)
        Me.buttonCancel.TabIndex = 7
        Me.buttonCancel.Text = "Cancel"
        Me.buttonCancel.UseVisualStyleBackColor = True
        '
        'buttonDefault
        '
        Me.buttonDefault.Location = New System.Drawing.Point(174, 104)
        Me.buttonDefault.Name = "buttonDefault"
        Me.buttonDefault.Size = New System.Drawing.Size(75, 28)
        Me.buttonDefault.TabIndex = 8
        Me.buttonDefault.Text = "Default"
        Me.buttonDefault.UseVisualStyleBackColor = True
        '
        'ManageResistors
        '
        Me.AcceptButton = Me.buttonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.buttonCancel
        Me.ClientSize = New System.Drawing.Size(262, 146)
        Me.Controls.Add(Me.labelRclprog1)
        Me.Controls.Add(Me.textboxRclprog1)
        Me.Controls.Add(Me.labelRclprog2)
        Me.Controls.Add(Me.textboxRclprog2)
        Me.Controls.Add(Me.labelRprog)
        Me.Controls.Add(Me.textboxRprog)
        Me.Controls.Add(Me.buttonOK)
        Me.Controls.Add(Me.buttonCancel)
        Me.Controls.Add(Me.buttonDefault)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageResistors"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Change Resistors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labelRclprog1 As System.Windows.Forms.Label
    Friend WithEvents textboxRclprog1 As System.Windows.Forms.TextBox
    Friend WithEvents labelRclprog2 As System.Windows.Forms.Label
    Friend WithEvents textboxRclprog2 As System.Windows.Forms.TextBox
    Friend WithEvents labelRprog As System.Windows.Forms.Label
    Friend WithEvents textboxRprog As System.Windows.Forms.TextBox
    Friend WithEvents buttonOK As System.Windows.Forms.Button
    Friend WithEvents buttonCancel As System.Windows.Forms.Button
    Friend WithEvents buttonDefault As System.Windows.Forms.Button
End Class
