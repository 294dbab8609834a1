Namespace Lottra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LottraReg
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
        Me.labelRegName = New System.Windows.Forms.Label()
        Me.textboxRegName = New System.Windows.Forms.TextBox()
        Me.labelSerial = New System.Windows.Forms.Label()
        Me.textboxSerial = New System.Windows.Forms.TextBox()
        Me.labelRegCode = New System.Windows.Forms.Label()
        Me.textboxRegCode = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.buttonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labelRegName
        '
        Me.labelRegName.Location = New System.Drawing.Point(12, 15)
        Me.labelRegName.Name = "labelRegName"
        Me.labelRegName.Size = New System.Drawing.Size(110, 17)
        Me.labelRegName.TabIndex = 0
        Me.labelRegName.Text = "Name:"
        '
        'textboxRegName
        '
        Me.textboxRegName.Location = New System.Drawing.Point(128, 12)
        Me.textboxRegName.Name = "textboxRegName"
        Me.textboxRegName.Size = New System.Drawing.Size(240, 20)
        Me.textboxRegName.TabIndex = 1
        '
        'labelSerial
        '
        Me.labelSerial.Location = New System.Drawing.Point(12, 45)
        Me.labelSerial.Name = "labelSerial"
        Me.labelSerial.Size = New System.Drawing.Size(110, 17)
        Me.labelSerial.TabIndex = 2
        Me.labelSerial.Text = "Serial number:"
        '
        'textboxSerial
        '
        Me.textboxSerial.Location = New System.Drawing.Point(128, 42)
        Me.textboxSerial.Name = "textboxSerial"
        Me.textboxSerial.Size = New System.Drawing.Size(240, 20)
        Me.textboxSerial.TabIndex = 3
        '
        'labelRegCode
        '
        Me.labelRegCode.Location = New System.Drawing.Point(12, 75)
        Me.labelRegCode.Name = "labelRegCode"
        Me.labelRegCode.Size = New System.Drawing.Size(110, 17)
        Me.labelRegCode.TabIndex = 4
        Me.labelRegCode.Text = "Registration key:"
        '
        'textboxRegCode
        '
        Me.textboxRegCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.textboxRegCode.Location = New System.Drawing.Point(128, 72)
        Me.textboxRegCode.MaxLength = 16
        Me.textboxRegCode.Name = "textboxRegCode"
        Me.textboxRegCode.Size = New System.Drawing.Size(240, 20)
        Me.textboxRegCode.TabIndex = 5
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(212, 108)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 6
        Me.OKButton.Text = "&OK"
        '
        'buttonCancel
        '
        Me.buttonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.buttonCancel.Location = New System.Drawing.Point(293, 108)
        Me.buttonCancel.Name = "buttonCancel"
        Me.buttonCancel.Size = New System.Drawing.Size(75, 23)
        Me.buttonCancel.TabIndex = 7
        Me.buttonCancel.Text = "&Cancel"
        '
        'LottraReg
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.buttonCancel
        Me.ClientSize = New System.Drawing.Size(380, 143)
        Me.Controls.Add(Me.buttonCancel)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.textboxRegCode)
        Me.Controls.Add(Me.labelRegCode)
        Me.Controls.Add(Me.textboxSerial)
        Me.Controls.Add(Me.labelSerial)
        Me.Controls.Add(Me.textboxRegName)
        Me.Controls.Add(Me.labelRegName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LottraReg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Register Lottra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labelRegName As System.Windows.Forms.Label
    Friend WithEvents textboxRegName As System.Windows.Forms.TextBox
    Friend WithEvents labelSerial As System.Windows.Forms.Label
    Friend WithEvents textboxSerial As System.Windows.Forms.TextBox
    Friend WithEvents labelRegCode As System.Windows.Forms.Label
    Friend WithEvents textboxRegCode As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents buttonCancel As System.Windows.Forms.Button

End Class
End Namespace
