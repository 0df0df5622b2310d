<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexChNx64
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Channel1 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel3 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel2 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel6 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel5 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel4 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel7 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel9 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel8 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel11 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel10 As System.Windows.Forms.ComboBox
    Friend WithEvents Channel12 As System.Windows.Forms.ComboBox
'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.  
'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Channel1 = New System.Windows.Forms.ComboBox
        Me.Channel3 = New System.Windows.Forms.ComboBox
        Me.Channel2 = New System.Windows.Forms.ComboBox
        Me.Channel6 = New System.Windows.Forms.ComboBox
        Me.Channel5 = New System.Windows.Forms.ComboBox
        Me.Channel4 = New System.Windows.Forms.ComboBox
        Me.Channel7 = New System.Windows.Forms.ComboBox
        Me.Channel9 = New System.Windows.Forms.ComboBox
        Me.Channel8 = New System.Windows.Forms.ComboBox
        Me.Channel11 = New System.Windows.Forms.ComboBox
        Me.Channel10 = New System.Windows.Forms.ComboBox
        Me.Channel12 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Window
        Me.Channel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Black
        Me.Channel1.ItemHeight = 13
        Me.Channel1.Location = New System.Drawing.Point(0, 0)
        Me.Channel1.MaxDropDownItems = 26
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(38, 21)
        Me.Channel1.TabIndex = 15
        '
        'Channel3
        '
        Me.Channel3.BackColor = System.Drawing.SystemColors.Window
        Me.Channel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3.ForeColor = System.Drawing.Color.Black
        Me.Channel3.ItemHeight = 13
        Me.Channel3.Location = New System.Drawing.Point(80, 0)
        Me.Channel3.MaxDropDownItems = 26
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(38, 21)
        Me.Channel3.TabIndex = 17
        '
        'Channel2
        '
        Me.Channel2.BackColor = System.Drawing.SystemColors.Window
        Me.Channel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2.ForeColor = System.Drawing.Color.Black
        Me.Channel2.ItemHeight = 13
        Me.Channel2.Location = New System.Drawing.Point(40, 0)
        Me.Channel2.MaxDropDownItems = 26
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(38, 21)
        Me.Channel2.TabIndex = 16
        '
        'Channel6
        '
        Me.Channel6.BackColor = System.Drawing.SystemColors.Window
        Me.Channel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel6.ForeColor = System.Drawing.Color.Black
        Me.Channel6.ItemHeight = 13
        Me.Channel6.Location = New System.Drawing.Point(200, 0)
        Me.Channel6.MaxDropDownItems = 26
        Me.Channel6.Name = "Channel6"
        Me.Channel6.Size = New System.Drawing.Size(38, 21)
        Me.Channel6.TabIndex = 20
        '
        'Channel5
        '
        Me.Channel5.BackColor = System.Drawing.SystemColors.Window
        Me.Channel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel5.ForeColor = System.Drawing.Color.Black
        Me.Channel5.ItemHeight = 13
        Me.Channel5.Location = New System.Drawing.Point(160, 0)
        Me.Channel5.MaxDropDownItems = 26
        Me.Channel5.Name = "Channel5"
        Me.Channel5.Size = New System.Drawing.Size(38, 21)
        Me.Channel5.TabIndex = 19
        '
        'Channel4
        '
        Me.Channel4.BackColor = System.Drawing.SystemColors.Window
        Me.Channel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4.ForeColor = System.Drawing.Color.Black
        Me.Channel4.ItemHeight = 13
        Me.Channel4.Location = New System.Drawing.Point(120, 0)
        Me.Channel4.MaxDropDownItems = 26
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(38, 21)
        Me.Channel4.TabIndex = 18
        '
        'Channel7
        '
        Me.Channel7.BackColor = System.Drawing.SystemColors.Window
        Me.Channel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel7.ForeColor = System.Drawing.Color.Black
        Me.Channel7.ItemHeight = 13
        Me.Channel7.Location = New System.Drawing.Point(240, 0)
        Me.Channel7.MaxDropDownItems = 26
        Me.Channel7.Name = "Channel7"
        Me.Channel7.Size = New System.Drawing.Size(38, 21)
        Me.Channel7.TabIndex = 21
        '
        'Channel9
        '
        Me.Channel9.BackColor = System.Drawing.SystemColors.Window
        Me.Channel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel9.ForeColor = System.Drawing.Color.Black
        Me.Channel9.ItemHeight = 13
        Me.Channel9.Location = New System.Drawing.Point(320, 0)
        Me.Channel9.MaxDropDownItems = 26
        Me.Channel9.Name = "Channel9"
        Me.Channel9.Size = New System.Drawing.Size(38, 21)
        Me.Channel9.TabIndex = 23
        '
        'Channel8
        '
        Me.Channel8.BackColor = System.Drawing.SystemColors.Window
        Me.Channel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel8.ForeColor = System.Drawing.Color.Black
        Me.Channel8.ItemHeight = 13
        Me.Channel8.Location = New System.Drawing.Point(280, 0)
        Me.Channel8.MaxDropDownItems = 26
        Me.Channel8.Name = "Channel8"
        Me.Channel8.Size = New System.Drawing.Size(38, 21)
        Me.Channel8.TabIndex = 22
        '
        'Channel11
        '
        Me.Channel11.BackColor = System.Drawing.SystemColors.Window
        Me.Channel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel11.ForeColor = System.Drawing.Color.Black
        Me.Channel11.ItemHeight = 13
        Me.Channel11.Location = New System.Drawing.Point(400, 0)
        Me.Channel11.MaxDropDownItems = 26
        Me.Channel11.Name = "Channel11"
        Me.Channel11.Size = New System.Drawing.Size(38, 21)
        Me.Channel11.TabIndex = 25
        '
        'Channel10
        '
        Me.Channel10.BackColor = System.Drawing.SystemColors.Window
        Me.Channel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel10.ForeColor = System.Drawing.Color.Black
        Me.Channel10.ItemHeight = 13
        Me.Channel10.Location = New System.Drawing.Point(360, 0)
        Me.Channel10.MaxDropDownItems = 26
        Me.Channel10.Name = "Channel10"
        Me.Channel10.Size = New System.Drawing.Size(38, 21)
        Me.Channel10.TabIndex = 24
        '
        'Channel12
        '
        Me.Channel12.BackColor = System.Drawing.SystemColors.Window
        Me.Channel12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Channel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel12.ForeColor = System.Drawing.Color.Black
        Me.Channel12.ItemHeight = 13
        Me.Channel12.Location = New System.Drawing.Point(440, 0)
        Me.Channel12.MaxDropDownItems = 26
        Me.Channel12.Name = "Channel12"
        Me.Channel12.Size = New System.Drawing.Size(40, 21)
        Me.Channel12.TabIndex = 26
        '
        'valrevexChNx64
        '
        Me.Controls.Add(Me.Channel1)
        Me.Controls.Add(Me.Channel3)
        Me.Controls.Add(Me.Channel2)
        Me.Controls.Add(Me.Channel6)
        Me.Controls.Add(Me.Channel5)
        Me.Controls.Add(Me.Channel4)
        Me.Controls.Add(Me.Channel7)
        Me.Controls.Add(Me.Channel9)
        Me.Controls.Add(Me.Channel8)
        Me.Controls.Add(Me.Channel11)
        Me.Controls.Add(Me.Channel10)
        Me.Controls.Add(Me.Channel12)
        Me.Name = "valrevexChNx64"
        Me.Size = New System.Drawing.Size(480, 20)
        Me.ResumeLayout(False)

    End Sub

End Class
