Partial Class valrevexIPAddress
    Inherits System.Windows.Forms.UserControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DHCP As CheckBoxColored
    Friend WithEvents Quad1 As System.Windows.Forms.TextBox
    Friend WithEvents Quad2 As System.Windows.Forms.TextBox
    Friend WithEvents Quad3 As System.Windows.Forms.TextBox
    Friend WithEvents Quad4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DHCP = New CheckBoxColored
        Me.Quad1 = New System.Windows.Forms.TextBox
        Me.Quad2 = New System.Windows.Forms.TextBox
        Me.Quad3 = New System.Windows.Forms.TextBox
        Me.Quad4 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DHCP
        '
        Me.DHCP.CheckBoxColor = System.Drawing.Color.Empty
        Me.DHCP.CustomBackColor = System.Drawing.SystemColors.Control
        Me.DHCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHCP.Location = New System.Drawing.Point(0, 1)
        Me.DHCP.Name = "DHCP"
        Me.DHCP.Size = New System.Drawing.Size(56, 20)
        Me.DHCP.TabIndex = 1
        Me.DHCP.Text = "DHCP"
        '
        'Quad1
        '
        Me.Quad1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad1.Location = New System.Drawing.Point(52, 0)
        Me.Quad1.MaxLength = 3
        Me.Quad1.Name = "Quad1"
        Me.Quad1.Size = New System.Drawing.Size(24, 21)
        Me.Quad1.TabIndex = 2
        Me.Quad1.Text = "127"
        Me.Quad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad2
        '
        Me.Quad2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad2.Location = New System.Drawing.Point(80, 0)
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
        Me.Quad3.Location = New System.Drawing.Point(108, 0)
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
        Me.Quad4.Location = New System.Drawing.Point(136, 0)
        Me.Quad4.MaxLength = 3
        Me.Quad4.Name = "Quad4"
        Me.Quad4.Size = New System.Drawing.Size(24, 21)
        Me.Quad4.TabIndex = 5
        Me.Quad4.Text = "1"
        Me.Quad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(103, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(131, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "."
        '
        'valrevexIPAddress
        '
        Me.Controls.Add(Me.Quad4)
        Me.Controls.Add(Me.Quad3)
        Me.Controls.Add(Me.Quad2)
        Me.Controls.Add(Me.Quad1)
        Me.Controls.Add(Me.DHCP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "valrevexIPAddress"
        Me.Size = New System.Drawing.Size(161, 21)
        Me.ResumeLayout(False)

    End Sub

End Class
