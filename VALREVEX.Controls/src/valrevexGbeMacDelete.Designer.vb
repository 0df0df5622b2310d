Partial Class valrevexGbeMacDelete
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
    Friend WithEvents idx20 As System.Windows.Forms.Label
    Friend WithEvents idx21 As System.Windows.Forms.Label
    Friend WithEvents idx22 As System.Windows.Forms.Label
    Friend WithEvents TitleBar As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.idx14 = New System.Windows.Forms.Label()
        Me.idx13 = New System.Windows.Forms.Label()
        Me.idx12 = New System.Windows.Forms.Label()
        Me.idx11 = New System.Windows.Forms.Label()
        Me.idx10 = New System.Windows.Forms.Label()
        Me.idx9 = New System.Windows.Forms.Label()
        Me.idx8 = New System.Windows.Forms.Label()
        Me.idx7 = New System.Windows.Forms.Label()
        Me.idx6 = New System.Windows.Forms.Label()
        Me.idx5 = New System.Windows.Forms.Label()
        Me.idx4 = New System.Windows.Forms.Label()
        Me.idx3 = New System.Windows.Forms.Label()
        Me.idx2 = New System.Windows.Forms.Label()
        Me.idx1 = New System.Windows.Forms.Label()
        Me.idx0 = New System.Windows.Forms.Label()
        Me.idx15 = New System.Windows.Forms.Label()
        Me.idx18 = New System.Windows.Forms.Label()
        Me.idx17 = New System.Windows.Forms.Label()
        Me.idx16 = New System.Windows.Forms.Label()
        Me.idx19 = New System.Windows.Forms.Label()
        Me.idx20 = New System.Windows.Forms.Label()
        Me.idx21 = New System.Windows.Forms.Label()
        Me.idx22 = New System.Windows.Forms.Label()
        Me.TitleBar = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.TitleBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'idx14
        '
        Me.idx14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx14.Location = New System.Drawing.Point(2, 236)
        Me.idx14.Name = "idx14"
        Me.idx14.Size = New System.Drawing.Size(24, 15)
        Me.idx14.TabIndex = 14
        Me.idx14.Text = "14"
        Me.idx14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx13
        '
        Me.idx13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx13.Location = New System.Drawing.Point(2, 221)
        Me.idx13.Name = "idx13"
        Me.idx13.Size = New System.Drawing.Size(24, 15)
        Me.idx13.TabIndex = 13
        Me.idx13.Text = "13"
        Me.idx13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx12
        '
        Me.idx12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx12.Location = New System.Drawing.Point(2, 206)
        Me.idx12.Name = "idx12"
        Me.idx12.Size = New System.Drawing.Size(24, 15)
        Me.idx12.TabIndex = 12
        Me.idx12.Text = "12"
        Me.idx12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx11
        '
        Me.idx11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx11.Location = New System.Drawing.Point(2, 191)
        Me.idx11.Name = "idx11"
        Me.idx11.Size = New System.Drawing.Size(24, 15)
        Me.idx11.TabIndex = 11
        Me.idx11.Text = "11"
        Me.idx11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx10
        '
        Me.idx10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx10.Location = New System.Drawing.Point(2, 176)
        Me.idx10.Name = "idx10"
        Me.idx10.Size = New System.Drawing.Size(24, 15)
        Me.idx10.TabIndex = 10
        Me.idx10.Text = "10"
        Me.idx10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx9
        '
        Me.idx9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx9.Location = New System.Drawing.Point(2, 161)
        Me.idx9.Name = "idx9"
        Me.idx9.Size = New System.Drawing.Size(24, 15)
        Me.idx9.TabIndex = 9
        Me.idx9.Text = "9"
        Me.idx9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx8
        '
        Me.idx8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx8.Location = New System.Drawing.Point(2, 146)
        Me.idx8.Name = "idx8"
        Me.idx8.Size = New System.Drawing.Size(24, 15)
        Me.idx8.TabIndex = 8
        Me.idx8.Text = "8"
        Me.idx8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx7
        '
        Me.idx7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx7.Location = New System.Drawing.Point(2, 131)
        Me.idx7.Name = "idx7"
        Me.idx7.Size = New System.Drawing.Size(24, 15)
        Me.idx7.TabIndex = 7
        Me.idx7.Text = "7"
        Me.idx7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx6
        '
        Me.idx6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx6.Location = New System.Drawing.Point(2, 116)
        Me.idx6.Name = "idx6"
        Me.idx6.Size = New System.Drawing.Size(24, 15)
        Me.idx6.TabIndex = 6
        Me.idx6.Text = "6"
        Me.idx6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx5
        '
        Me.idx5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx5.Location = New System.Drawing.Point(2, 101)
        Me.idx5.Name = "idx5"
        Me.idx5.Size = New System.Drawing.Size(24, 15)
        Me.idx5.TabIndex = 5
        Me.idx5.Text = "5"
        Me.idx5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx4
        '
        Me.idx4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx4.Location = New System.Drawing.Point(2, 86)
        Me.idx4.Name = "idx4"
        Me.idx4.Size = New System.Drawing.Size(24, 15)
        Me.idx4.TabIndex = 4
        Me.idx4.Text = "4"
        Me.idx4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx3
        '
        Me.idx3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx3.Location = New System.Drawing.Point(2, 71)
        Me.idx3.Name = "idx3"
        Me.idx3.Size = New System.Drawing.Size(24, 15)
        Me.idx3.TabIndex = 3
        Me.idx3.Text = "3"
        Me.idx3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx2
        '
        Me.idx2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx2.Location = New System.Drawing.Point(2, 56)
        Me.idx2.Name = "idx2"
        Me.idx2.Size = New System.Drawing.Size(24, 15)
        Me.idx2.TabIndex = 2
        Me.idx2.Text = "2"
        Me.idx2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx1
        '
        Me.idx1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx1.Location = New System.Drawing.Point(2, 41)
        Me.idx1.Name = "idx1"
        Me.idx1.Size = New System.Drawing.Size(24, 15)
        Me.idx1.TabIndex = 1
        Me.idx1.Text = "1"
        Me.idx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx0
        '
        Me.idx0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx0.Location = New System.Drawing.Point(2, 26)
        Me.idx0.Name = "idx0"
        Me.idx0.Size = New System.Drawing.Size(24, 15)
        Me.idx0.TabIndex = 0
        Me.idx0.Text = "0"
        Me.idx0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx15
        '
        Me.idx15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx15.Location = New System.Drawing.Point(2, 251)
        Me.idx15.Name = "idx15"
        Me.idx15.Size = New System.Drawing.Size(24, 15)
        Me.idx15.TabIndex = 15
        Me.idx15.Text = "15"
        Me.idx15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx18
        '
        Me.idx18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx18.Location = New System.Drawing.Point(2, 296)
        Me.idx18.Name = "idx18"
        Me.idx18.Size = New System.Drawing.Size(24, 15)
        Me.idx18.TabIndex = 18
        Me.idx18.Text = "18"
        Me.idx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx17
        '
        Me.idx17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx17.Location = New System.Drawing.Point(2, 281)
        Me.idx17.Name = "idx17"
        Me.idx17.Size = New System.Drawing.Size(24, 15)
        Me.idx17.TabIndex = 17
        Me.idx17.Text = "17"
        Me.idx17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx16
        '
        Me.idx16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx16.Location = New System.Drawing.Point(2, 266)
        Me.idx16.Name = "idx16"
        Me.idx16.Size = New System.Drawing.Size(24, 15)
        Me.idx16.TabIndex = 16
        Me.idx16.Text = "16"
        Me.idx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx19
        '
        Me.idx19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx19.Location = New System.Drawing.Point(2, 311)
        Me.idx19.Name = "idx19"
        Me.idx19.Size = New System.Drawing.Size(24, 15)
        Me.idx19.TabIndex = 19
        Me.idx19.Text = "19"
        Me.idx19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx20
        '
        Me.idx20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx20.Location = New System.Drawing.Point(2, 326)
        Me.idx20.Name = "idx20"
        Me.idx20.Size = New System.Drawing.Size(24, 15)
        Me.idx20.TabIndex = 20
        Me.idx20.Text = "20"
        Me.idx20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx21
        '
        Me.idx21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx21.Location = New System.Drawing.Point(2, 341)
        Me.idx21.Name = "idx21"
        Me.idx21.Size = New System.Drawing.Size(24, 15)
        Me.idx21.TabIndex = 21
        Me.idx21.Text = "21"
        Me.idx21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idx22
        '
        Me.idx22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idx22.Location = New System.Drawing.Point(2, 356)
        Me.idx22.Name = "idx22"
        Me.idx22.Size = New System.Drawing.Size(24, 15)
        Me.idx22.TabIndex = 22
        Me.idx22.Text = "22"
        Me.idx22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleBar
        '
        Me.TitleBar.BackColor = System.Drawing.SystemColors.Desktop
        Me.TitleBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleBar.Controls.Add(Me.lblTitle)
        Me.TitleBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleBar.Location = New System.Drawing.Point(0, 0)
        Me.TitleBar.Name = "TitleBar"
        Me.TitleBar.Size = New System.Drawing.Size(166, 20)
        Me.TitleBar.TabIndex = 51
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(8, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(200, 16)
        Me.lblTitle.TabIndex = 50
        Me.lblTitle.Text = "Pending MAC Deletions"
        '
        'valrevexGbeMacDelete
        '
        Me.Controls.Add(Me.TitleBar)
        Me.Controls.Add(Me.idx22)
        Me.Controls.Add(Me.idx21)
        Me.Controls.Add(Me.idx20)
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
        Me.Name = "valrevexGbeMacDelete"
        Me.Size = New System.Drawing.Size(166, 377)
        Me.TitleBar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
