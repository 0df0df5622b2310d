Partial Class valrevexGbePvlanMembers
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblQVid1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblQVid1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblQVid1
        '
        Me.lblQVid1.Font = New System.Drawing.Font("Tahoma", 9.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid1.Location = New System.Drawing.Point(4, 4)
        Me.lblQVid1.Name = "lblQVid1"
        Me.lblQVid1.Size = New System.Drawing.Size(60, 16)
        Me.lblQVid1.TabIndex = 171
        Me.lblQVid1.Text = "VID"
        Me.lblQVid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbePvlanMembers
        '
        Me.Controls.Add(Me.lblQVid1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbePvlanMembers"
        Me.Size = New System.Drawing.Size(64, 345)
        Me.ResumeLayout(False)

    End Sub

End Class
