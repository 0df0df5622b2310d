''' <summary>
''' The progress dialog T1NMS shows while its BackgroundWorker downloads the unit's alarms (written
''' from its caller): a message set with SetText and a Cancel button. The worker closes it when the
''' download ends; Cancel closes it earlier, after which T1NMS asks the worker to stop.
''' </summary>
Public Class CancelDlg
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    Public Sub New()
        Me.lblText = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblText.Location = New System.Drawing.Point(12, 12)
        Me.lblText.Size = New System.Drawing.Size(300, 40)
        Me.lblText.Name = "lblText"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Location = New System.Drawing.Point(125, 60)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(324, 95)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Please wait"
        Me.Name = "CancelDlg"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>The message shown above the Cancel button.</summary>
    Public Sub SetText(ByVal text As String)
        Me.lblText.Text = text
    End Sub

End Class
