''' <summary>
''' A small fixed-size About dialog. The constructor creates a centred title label and an OK button,
''' positions them while layout is suspended, and adds them to the form. The OK button sets
''' DialogResult.OK and is also the AcceptButton, so clicking it or pressing Enter closes the dialog
''' when it is shown with ShowDialog.
''' </summary>
Public Class ACCalcAboutForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()

        Me.TitleLabel = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        ' Layout stays suspended while the controls are positioned. ResumeLayout(False) at the end
        ' resumes it without forcing an immediate layout pass.
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(12, 16)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(268, 24)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Jordan's AC Calculator"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(108, 52)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 1
        Me.OKButton.Text = "OK"
        '
        'ACCalcAboutForm
        '
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(292, 88)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ACCalcAboutForm"
        ' CenterParent places the dialog over its owner when it is shown with ShowDialog.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)
    End Sub
End Class
