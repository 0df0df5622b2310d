Partial Class valrevexGbePTrunk
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblPvlan As System.Windows.Forms.Label
    Friend WithEvents lblQVid1 As System.Windows.Forms.Label
    Friend WithEvents lblQVid2 As System.Windows.Forms.Label
    Friend WithEvents lblQVid3 As System.Windows.Forms.Label
    Friend WithEvents lblQVid4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPvlan = New System.Windows.Forms.Label
        Me.lblQVid1 = New System.Windows.Forms.Label
        Me.lblQVid2 = New System.Windows.Forms.Label
        Me.lblQVid3 = New System.Windows.Forms.Label
        Me.lblQVid4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblPvlan
        '
        Me.lblPvlan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvlan.Location = New System.Drawing.Point(4, 139)
        Me.lblPvlan.Name = "lblPvlan"
        Me.lblPvlan.Size = New System.Drawing.Size(60, 36)
        Me.lblPvlan.TabIndex = 170
        Me.lblPvlan.Text = "D-PVLAN ID"
        Me.lblPvlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQVid1
        '
        Me.lblQVid1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid1.Location = New System.Drawing.Point(92, 4)
        Me.lblQVid1.Name = "lblQVid1"
        Me.lblQVid1.Size = New System.Drawing.Size(52, 16)
        Me.lblQVid1.TabIndex = 171
        Me.lblQVid1.Text = "VID"
        Me.lblQVid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQVid2
        '
        Me.lblQVid2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid2.Location = New System.Drawing.Point(220, 4)
        Me.lblQVid2.Name = "lblQVid2"
        Me.lblQVid2.Size = New System.Drawing.Size(52, 16)
        Me.lblQVid2.TabIndex = 172
        Me.lblQVid2.Text = "VID"
        Me.lblQVid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQVid3
        '
        Me.lblQVid3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid3.Location = New System.Drawing.Point(348, 4)
        Me.lblQVid3.Name = "lblQVid3"
        Me.lblQVid3.Size = New System.Drawing.Size(52, 16)
        Me.lblQVid3.TabIndex = 173
        Me.lblQVid3.Text = "VID"
        Me.lblQVid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQVid4
        '
        Me.lblQVid4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid4.Location = New System.Drawing.Point(476, 4)
        Me.lblQVid4.Name = "lblQVid4"
        Me.lblQVid4.Size = New System.Drawing.Size(52, 16)
        Me.lblQVid4.TabIndex = 174
        Me.lblQVid4.Text = "VID"
        Me.lblQVid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbePTrunk
        '
        Me.Controls.Add(Me.lblQVid4)
        Me.Controls.Add(Me.lblQVid3)
        Me.Controls.Add(Me.lblQVid2)
        Me.Controls.Add(Me.lblQVid1)
        Me.Controls.Add(Me.lblPvlan)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbePTrunk"
        Me.Size = New System.Drawing.Size(540, 372)
        Me.ResumeLayout(False)

    End Sub

End Class
