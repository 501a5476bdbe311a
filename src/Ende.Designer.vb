<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ende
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.JaButton = New System.Windows.Forms.Button()
        Me.NeinButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Wollen Sie KartoN beenden?"
        '
        'JaButton
        '
        Me.JaButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.JaButton.Location = New System.Drawing.Point(30, 55)
        Me.JaButton.Name = "JaButton"
        Me.JaButton.Size = New System.Drawing.Size(75, 23)
        Me.JaButton.TabIndex = 1
        Me.JaButton.Text = "&Ja"
        '
        'NeinButton
        '
        Me.NeinButton.DialogResult = System.Windows.Forms.DialogResult.No
        Me.NeinButton.Location = New System.Drawing.Point(115, 55)
        Me.NeinButton.Name = "NeinButton"
        Me.NeinButton.Size = New System.Drawing.Size(75, 23)
        Me.NeinButton.TabIndex = 2
        Me.NeinButton.Text = "&Nein"
        '
        'Ende
        '
        Me.AcceptButton = Me.JaButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.NeinButton
        Me.ClientSize = New System.Drawing.Size(220, 95)
        Me.Controls.Add(Me.NeinButton)
        Me.Controls.Add(Me.JaButton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Ende"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Beenden"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents JaButton As System.Windows.Forms.Button
    Friend WithEvents NeinButton As System.Windows.Forms.Button

End Class
