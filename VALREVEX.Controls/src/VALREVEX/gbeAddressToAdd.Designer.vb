Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
Partial Class gbeAddressToAdd
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Quad1 As System.Windows.Forms.TextBox
    Friend WithEvents Quad2 As System.Windows.Forms.TextBox
    Friend WithEvents Quad3 As System.Windows.Forms.TextBox
    Friend WithEvents Quad4 As System.Windows.Forms.TextBox
    Friend WithEvents Quad5 As System.Windows.Forms.TextBox
    Friend WithEvents Quad6 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents TitleBar As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents lblQvid As System.Windows.Forms.Label
    Friend WithEvents Qvid As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Quad1 = New System.Windows.Forms.TextBox
        Me.Quad2 = New System.Windows.Forms.TextBox
        Me.Quad3 = New System.Windows.Forms.TextBox
        Me.Quad4 = New System.Windows.Forms.TextBox
        Me.Quad5 = New System.Windows.Forms.TextBox
        Me.Quad6 = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.TitleBar = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblQvid = New System.Windows.Forms.Label
        Me.Qvid = New System.Windows.Forms.NumericUpDown
        Me.TitleBar.SuspendLayout()
        CType(Me.Qvid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Quad1
        '
        Me.Quad1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad1.Location = New System.Drawing.Point(18, 49)
        Me.Quad1.MaxLength = 3
        Me.Quad1.Name = "Quad1"
        Me.Quad1.Size = New System.Drawing.Size(24, 21)
        Me.Quad1.TabIndex = 2
        Me.Quad1.Text = "0"
        Me.Quad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad2
        '
        Me.Quad2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad2.Location = New System.Drawing.Point(50, 49)
        Me.Quad2.MaxLength = 3
        Me.Quad2.Name = "Quad2"
        Me.Quad2.Size = New System.Drawing.Size(24, 21)
        Me.Quad2.TabIndex = 3
        Me.Quad2.Text = "0"
        Me.Quad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad3
        '
        Me.Quad3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad3.Location = New System.Drawing.Point(82, 49)
        Me.Quad3.MaxLength = 3
        Me.Quad3.Name = "Quad3"
        Me.Quad3.Size = New System.Drawing.Size(24, 21)
        Me.Quad3.TabIndex = 4
        Me.Quad3.Text = "0"
        Me.Quad3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad4
        '
        Me.Quad4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad4.Location = New System.Drawing.Point(114, 49)
        Me.Quad4.MaxLength = 3
        Me.Quad4.Name = "Quad4"
        Me.Quad4.Size = New System.Drawing.Size(24, 21)
        Me.Quad4.TabIndex = 5
        Me.Quad4.Text = "0"
        Me.Quad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad5
        '
        Me.Quad5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad5.Location = New System.Drawing.Point(146, 49)
        Me.Quad5.MaxLength = 3
        Me.Quad5.Name = "Quad5"
        Me.Quad5.Size = New System.Drawing.Size(24, 21)
        Me.Quad5.TabIndex = 6
        Me.Quad5.Text = "0"
        Me.Quad5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad6
        '
        Me.Quad6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad6.Location = New System.Drawing.Point(178, 49)
        Me.Quad6.MaxLength = 3
        Me.Quad6.Name = "Quad6"
        Me.Quad6.Size = New System.Drawing.Size(24, 21)
        Me.Quad6.TabIndex = 7
        Me.Quad6.Text = "0"
        Me.Quad6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(18, 25)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(184, 21)
        Me.lblAddress.TabIndex = 15
        Me.lblAddress.Text = "MAC Address"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleBar
        '
        Me.TitleBar.BackColor = System.Drawing.Color.SteelBlue
        Me.TitleBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleBar.Controls.Add(Me.lblTitle)
        Me.TitleBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleBar.Location = New System.Drawing.Point(0, 0)
        Me.TitleBar.Name = "TitleBar"
        Me.TitleBar.Size = New System.Drawing.Size(296, 20)
        Me.TitleBar.TabIndex = 1187
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(200, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Enter Static MAC Address"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(14, 75)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 25)
        Me.cmdAdd.TabIndex = 1189
        Me.cmdAdd.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(122, 75)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 25)
        Me.cmdCancel.TabIndex = 1190
        Me.cmdCancel.Text = "Cancel"
        '
        'lblQvid
        '
        Me.lblQvid.AutoSize = True
        Me.lblQvid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvid.Location = New System.Drawing.Point(228, 32)
        Me.lblQvid.Name = "lblQvid"
        Me.lblQvid.Size = New System.Drawing.Size(62, 14)
        Me.lblQvid.TabIndex = 1191
        Me.lblQvid.Text = "QVLAN ID"
        Me.lblQvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQvid.Visible = False
        '
        'Qvid
        '
        Me.Qvid.Location = New System.Drawing.Point(228, 49)
        Me.Qvid.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Qvid.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Qvid.Name = "Qvid"
        Me.Qvid.Size = New System.Drawing.Size(62, 21)
        Me.Qvid.TabIndex = 1192
        Me.Qvid.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Qvid.Visible = False
        '
        'gbeAddressToAdd
        '
        Me.Controls.Add(Me.Qvid)
        Me.Controls.Add(Me.lblQvid)
        Me.Controls.Add(Me.TitleBar)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.Quad6)
        Me.Controls.Add(Me.Quad5)
        Me.Controls.Add(Me.Quad4)
        Me.Controls.Add(Me.Quad3)
        Me.Controls.Add(Me.Quad2)
        Me.Controls.Add(Me.Quad1)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "gbeAddressToAdd"
        Me.Size = New System.Drawing.Size(296, 107)
        Me.TitleBar.ResumeLayout(False)
        CType(Me.Qvid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
