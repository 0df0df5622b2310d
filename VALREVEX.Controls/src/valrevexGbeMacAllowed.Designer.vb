Partial Class valrevexGbeMacAllowed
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

    Friend WithEvents idx14 As System.Windows.Forms.Label
    Friend WithEvents idx13 As System.Windows.Forms.Label
    Friend WithEvents idx12 As System.Windows.Forms.Label
    Friend WithEvents idx11 As System.Windows.Forms.Label
    Friend WithEvents idx10 As System.Windows.Forms.Label
    Friend WithEvents idx9 As System.Windows.Forms.Label
    Friend WithEvents idx8 As System.Windows.Forms.Label
    Friend WithEvents idx7 As System.Windows.Forms.Label
    Friend WithEvents idx6 As System.Windows.Forms.Label
    Friend WithEvents idx5 As System.Windows.Forms.Label
    Friend WithEvents idx4 As System.Windows.Forms.Label
    Friend WithEvents idx3 As System.Windows.Forms.Label
    Friend WithEvents idx2 As System.Windows.Forms.Label
    Friend WithEvents idx1 As System.Windows.Forms.Label
    Friend WithEvents idx0 As System.Windows.Forms.Label
    Friend WithEvents idx15 As System.Windows.Forms.Label
    Friend WithEvents idx18 As System.Windows.Forms.Label
    Friend WithEvents idx17 As System.Windows.Forms.Label
    Friend WithEvents idx16 As System.Windows.Forms.Label
    Friend WithEvents idx19 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.idx14 = New System.Windows.Forms.Label
        Me.idx13 = New System.Windows.Forms.Label
        Me.idx12 = New System.Windows.Forms.Label
        Me.idx11 = New System.Windows.Forms.Label
        Me.idx10 = New System.Windows.Forms.Label
        Me.idx9 = New System.Windows.Forms.Label
        Me.idx8 = New System.Windows.Forms.Label
        Me.idx7 = New System.Windows.Forms.Label
        Me.idx6 = New System.Windows.Forms.Label
        Me.idx5 = New System.Windows.Forms.Label
        Me.idx4 = New System.Windows.Forms.Label
        Me.idx3 = New System.Windows.Forms.Label
        Me.idx2 = New System.Windows.Forms.Label
        Me.idx1 = New System.Windows.Forms.Label
        Me.idx0 = New System.Windows.Forms.Label
        Me.idx15 = New System.Windows.Forms.Label
        Me.idx18 = New System.Windows.Forms.Label
        Me.idx17 = New System.Windows.Forms.Label
        Me.idx16 = New System.Windows.Forms.Label
        Me.idx19 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'idx14
        '
        Me.idx14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx14.Location = New System.Drawing.Point(2, 216)
        Me.idx14.Name = "idx14"
        Me.idx14.Size = New System.Drawing.Size(24, 15)
        Me.idx14.TabIndex = 14
        Me.idx14.Text = "15"
        Me.idx14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx13
        '
        Me.idx13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx13.Location = New System.Drawing.Point(2, 201)
        Me.idx13.Name = "idx13"
        Me.idx13.Size = New System.Drawing.Size(24, 15)
        Me.idx13.TabIndex = 13
        Me.idx13.Text = "14"
        Me.idx13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx12
        '
        Me.idx12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx12.Location = New System.Drawing.Point(2, 186)
        Me.idx12.Name = "idx12"
        Me.idx12.Size = New System.Drawing.Size(24, 15)
        Me.idx12.TabIndex = 12
        Me.idx12.Text = "13"
        Me.idx12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx11
        '
        Me.idx11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx11.Location = New System.Drawing.Point(2, 171)
        Me.idx11.Name = "idx11"
        Me.idx11.Size = New System.Drawing.Size(24, 15)
        Me.idx11.TabIndex = 11
        Me.idx11.Text = "12"
        Me.idx11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx10
        '
        Me.idx10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx10.Location = New System.Drawing.Point(2, 156)
        Me.idx10.Name = "idx10"
        Me.idx10.Size = New System.Drawing.Size(24, 15)
        Me.idx10.TabIndex = 10
        Me.idx10.Text = "11"
        Me.idx10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx9
        '
        Me.idx9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx9.Location = New System.Drawing.Point(2, 141)
        Me.idx9.Name = "idx9"
        Me.idx9.Size = New System.Drawing.Size(24, 15)
        Me.idx9.TabIndex = 9
        Me.idx9.Text = "10"
        Me.idx9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx8
        '
        Me.idx8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx8.Location = New System.Drawing.Point(2, 126)
        Me.idx8.Name = "idx8"
        Me.idx8.Size = New System.Drawing.Size(24, 15)
        Me.idx8.TabIndex = 8
        Me.idx8.Text = "9"
        Me.idx8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx7
        '
        Me.idx7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx7.Location = New System.Drawing.Point(2, 111)
        Me.idx7.Name = "idx7"
        Me.idx7.Size = New System.Drawing.Size(24, 15)
        Me.idx7.TabIndex = 7
        Me.idx7.Text = "8"
        Me.idx7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx6
        '
        Me.idx6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx6.Location = New System.Drawing.Point(2, 96)
        Me.idx6.Name = "idx6"
        Me.idx6.Size = New System.Drawing.Size(24, 15)
        Me.idx6.TabIndex = 6
        Me.idx6.Text = "7"
        Me.idx6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx5
        '
        Me.idx5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx5.Location = New System.Drawing.Point(2, 81)
        Me.idx5.Name = "idx5"
        Me.idx5.Size = New System.Drawing.Size(24, 15)
        Me.idx5.TabIndex = 5
        Me.idx5.Text = "6"
        Me.idx5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx4
        '
        Me.idx4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx4.Location = New System.Drawing.Point(2, 66)
        Me.idx4.Name = "idx4"
        Me.idx4.Size = New System.Drawing.Size(24, 15)
        Me.idx4.TabIndex = 4
        Me.idx4.Text = "5"
        Me.idx4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx3
        '
        Me.idx3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx3.Location = New System.Drawing.Point(2, 51)
        Me.idx3.Name = "idx3"
        Me.idx3.Size = New System.Drawing.Size(24, 15)
        Me.idx3.TabIndex = 3
        Me.idx3.Text = "4"
        Me.idx3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx2
        '
        Me.idx2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx2.Location = New System.Drawing.Point(2, 36)
        Me.idx2.Name = "idx2"
        Me.idx2.Size = New System.Drawing.Size(24, 15)
        Me.idx2.TabIndex = 2
        Me.idx2.Text = "3"
        Me.idx2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx1
        '
        Me.idx1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx1.Location = New System.Drawing.Point(2, 21)
        Me.idx1.Name = "idx1"
        Me.idx1.Size = New System.Drawing.Size(24, 15)
        Me.idx1.TabIndex = 1
        Me.idx1.Text = "2"
        Me.idx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx0
        '
        Me.idx0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx0.Location = New System.Drawing.Point(2, 6)
        Me.idx0.Name = "idx0"
        Me.idx0.Size = New System.Drawing.Size(24, 15)
        Me.idx0.TabIndex = 0
        Me.idx0.Text = "1"
        Me.idx0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx15
        '
        Me.idx15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx15.Location = New System.Drawing.Point(2, 231)
        Me.idx15.Name = "idx15"
        Me.idx15.Size = New System.Drawing.Size(24, 15)
        Me.idx15.TabIndex = 15
        Me.idx15.Text = "16"
        Me.idx15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx18
        '
        Me.idx18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx18.Location = New System.Drawing.Point(2, 276)
        Me.idx18.Name = "idx18"
        Me.idx18.Size = New System.Drawing.Size(24, 15)
        Me.idx18.TabIndex = 18
        Me.idx18.Text = "19"
        Me.idx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx17
        '
        Me.idx17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx17.Location = New System.Drawing.Point(2, 261)
        Me.idx17.Name = "idx17"
        Me.idx17.Size = New System.Drawing.Size(24, 15)
        Me.idx17.TabIndex = 17
        Me.idx17.Text = "18"
        Me.idx17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx16
        '
        Me.idx16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx16.Location = New System.Drawing.Point(2, 246)
        Me.idx16.Name = "idx16"
        Me.idx16.Size = New System.Drawing.Size(24, 15)
        Me.idx16.TabIndex = 16
        Me.idx16.Text = "17"
        Me.idx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx19
        '
        Me.idx19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx19.Location = New System.Drawing.Point(2, 291)
        Me.idx19.Name = "idx19"
        Me.idx19.Size = New System.Drawing.Size(24, 15)
        Me.idx19.TabIndex = 19
        Me.idx19.Text = "20"
        Me.idx19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexGbeMacAllowed
        '
        Me.Controls.Add(Me.idx18)
        Me.Controls.Add(Me.idx17)
        Me.Controls.Add(Me.idx16)
        Me.Controls.Add(Me.idx19)
        Me.Controls.Add(Me.idx14)
        Me.Controls.Add(Me.idx13)
        Me.Controls.Add(Me.idx12)
        Me.Controls.Add(Me.idx11)
        Me.Controls.Add(Me.idx10)
        Me.Controls.Add(Me.idx9)
        Me.Controls.Add(Me.idx8)
        Me.Controls.Add(Me.idx7)
        Me.Controls.Add(Me.idx6)
        Me.Controls.Add(Me.idx5)
        Me.Controls.Add(Me.idx4)
        Me.Controls.Add(Me.idx3)
        Me.Controls.Add(Me.idx2)
        Me.Controls.Add(Me.idx1)
        Me.Controls.Add(Me.idx0)
        Me.Controls.Add(Me.idx15)
        Me.Name = "valrevexGbeMacAllowed"
        Me.Size = New System.Drawing.Size(226, 312)
        Me.ResumeLayout(False)

    End Sub

End Class
