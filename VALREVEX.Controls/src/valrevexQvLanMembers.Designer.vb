Partial Class valrevexQvLanMembers
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblQvStatic10 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic9 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic8 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic7 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic6 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic5 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic4 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic3 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic2 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic1 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic20 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic19 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic18 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic17 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic16 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic15 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic14 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic13 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic12 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic11 As System.Windows.Forms.Label

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Win Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblQvStatic10 = New System.Windows.Forms.Label
        Me.lblQvStatic9 = New System.Windows.Forms.Label
        Me.lblQvStatic8 = New System.Windows.Forms.Label
        Me.lblQvStatic7 = New System.Windows.Forms.Label
        Me.lblQvStatic6 = New System.Windows.Forms.Label
        Me.lblQvStatic5 = New System.Windows.Forms.Label
        Me.lblQvStatic4 = New System.Windows.Forms.Label
        Me.lblQvStatic3 = New System.Windows.Forms.Label
        Me.lblQvStatic2 = New System.Windows.Forms.Label
        Me.lblQvStatic1 = New System.Windows.Forms.Label
        Me.lblQvStatic20 = New System.Windows.Forms.Label
        Me.lblQvStatic19 = New System.Windows.Forms.Label
        Me.lblQvStatic18 = New System.Windows.Forms.Label
        Me.lblQvStatic17 = New System.Windows.Forms.Label
        Me.lblQvStatic16 = New System.Windows.Forms.Label
        Me.lblQvStatic15 = New System.Windows.Forms.Label
        Me.lblQvStatic14 = New System.Windows.Forms.Label
        Me.lblQvStatic13 = New System.Windows.Forms.Label
        Me.lblQvStatic12 = New System.Windows.Forms.Label
        Me.lblQvStatic11 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblQvStatic10
        '
        Me.lblQvStatic10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic10.Location = New System.Drawing.Point(2, 192)
        Me.lblQvStatic10.Name = "lblQvStatic10"
        Me.lblQvStatic10.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic10.TabIndex = 30
        Me.lblQvStatic10.Tag = "0"
        Me.lblQvStatic10.Text = "10"
        Me.lblQvStatic10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic9
        '
        Me.lblQvStatic9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic9.Location = New System.Drawing.Point(2, 171)
        Me.lblQvStatic9.Name = "lblQvStatic9"
        Me.lblQvStatic9.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic9.TabIndex = 29
        Me.lblQvStatic9.Tag = "0"
        Me.lblQvStatic9.Text = "9"
        Me.lblQvStatic9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic8
        '
        Me.lblQvStatic8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic8.Location = New System.Drawing.Point(2, 150)
        Me.lblQvStatic8.Name = "lblQvStatic8"
        Me.lblQvStatic8.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic8.TabIndex = 28
        Me.lblQvStatic8.Tag = "0"
        Me.lblQvStatic8.Text = "8"
        Me.lblQvStatic8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic7
        '
        Me.lblQvStatic7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic7.Location = New System.Drawing.Point(2, 129)
        Me.lblQvStatic7.Name = "lblQvStatic7"
        Me.lblQvStatic7.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic7.TabIndex = 27
        Me.lblQvStatic7.Tag = "0"
        Me.lblQvStatic7.Text = "7"
        Me.lblQvStatic7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic6
        '
        Me.lblQvStatic6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic6.Location = New System.Drawing.Point(2, 108)
        Me.lblQvStatic6.Name = "lblQvStatic6"
        Me.lblQvStatic6.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic6.TabIndex = 26
        Me.lblQvStatic6.Tag = "0"
        Me.lblQvStatic6.Text = "6"
        Me.lblQvStatic6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic5
        '
        Me.lblQvStatic5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic5.Location = New System.Drawing.Point(2, 87)
        Me.lblQvStatic5.Name = "lblQvStatic5"
        Me.lblQvStatic5.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic5.TabIndex = 25
        Me.lblQvStatic5.Tag = "0"
        Me.lblQvStatic5.Text = "5"
        Me.lblQvStatic5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic4
        '
        Me.lblQvStatic4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic4.Location = New System.Drawing.Point(2, 66)
        Me.lblQvStatic4.Name = "lblQvStatic4"
        Me.lblQvStatic4.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic4.TabIndex = 24
        Me.lblQvStatic4.Tag = "0"
        Me.lblQvStatic4.Text = "4"
        Me.lblQvStatic4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic3
        '
        Me.lblQvStatic3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic3.Location = New System.Drawing.Point(2, 45)
        Me.lblQvStatic3.Name = "lblQvStatic3"
        Me.lblQvStatic3.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic3.TabIndex = 23
        Me.lblQvStatic3.Tag = "0"
        Me.lblQvStatic3.Text = "3"
        Me.lblQvStatic3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic2
        '
        Me.lblQvStatic2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic2.Location = New System.Drawing.Point(2, 24)
        Me.lblQvStatic2.Name = "lblQvStatic2"
        Me.lblQvStatic2.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic2.TabIndex = 22
        Me.lblQvStatic2.Tag = "0"
        Me.lblQvStatic2.Text = "2"
        Me.lblQvStatic2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic1
        '
        Me.lblQvStatic1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic1.Location = New System.Drawing.Point(2, 3)
        Me.lblQvStatic1.Name = "lblQvStatic1"
        Me.lblQvStatic1.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic1.TabIndex = 21
        Me.lblQvStatic1.Tag = "0"
        Me.lblQvStatic1.Text = "1"
        Me.lblQvStatic1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic20
        '
        Me.lblQvStatic20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic20.Location = New System.Drawing.Point(95, 192)
        Me.lblQvStatic20.Name = "lblQvStatic20"
        Me.lblQvStatic20.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic20.TabIndex = 40
        Me.lblQvStatic20.Tag = "0"
        Me.lblQvStatic20.Text = "20"
        Me.lblQvStatic20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic19
        '
        Me.lblQvStatic19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic19.Location = New System.Drawing.Point(95, 171)
        Me.lblQvStatic19.Name = "lblQvStatic19"
        Me.lblQvStatic19.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic19.TabIndex = 39
        Me.lblQvStatic19.Tag = "0"
        Me.lblQvStatic19.Text = "19"
        Me.lblQvStatic19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic18
        '
        Me.lblQvStatic18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic18.Location = New System.Drawing.Point(95, 150)
        Me.lblQvStatic18.Name = "lblQvStatic18"
        Me.lblQvStatic18.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic18.TabIndex = 38
        Me.lblQvStatic18.Tag = "0"
        Me.lblQvStatic18.Text = "18"
        Me.lblQvStatic18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic17
        '
        Me.lblQvStatic17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic17.Location = New System.Drawing.Point(95, 129)
        Me.lblQvStatic17.Name = "lblQvStatic17"
        Me.lblQvStatic17.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic17.TabIndex = 37
        Me.lblQvStatic17.Tag = "0"
        Me.lblQvStatic17.Text = "17"
        Me.lblQvStatic17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic16
        '
        Me.lblQvStatic16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic16.Location = New System.Drawing.Point(95, 108)
        Me.lblQvStatic16.Name = "lblQvStatic16"
        Me.lblQvStatic16.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic16.TabIndex = 36
        Me.lblQvStatic16.Tag = "0"
        Me.lblQvStatic16.Text = "16"
        Me.lblQvStatic16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic15
        '
        Me.lblQvStatic15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic15.Location = New System.Drawing.Point(95, 87)
        Me.lblQvStatic15.Name = "lblQvStatic15"
        Me.lblQvStatic15.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic15.TabIndex = 35
        Me.lblQvStatic15.Tag = "0"
        Me.lblQvStatic15.Text = "15"
        Me.lblQvStatic15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic14
        '
        Me.lblQvStatic14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic14.Location = New System.Drawing.Point(95, 66)
        Me.lblQvStatic14.Name = "lblQvStatic14"
        Me.lblQvStatic14.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic14.TabIndex = 34
        Me.lblQvStatic14.Tag = "0"
        Me.lblQvStatic14.Text = "14"
        Me.lblQvStatic14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic13
        '
        Me.lblQvStatic13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic13.Location = New System.Drawing.Point(95, 45)
        Me.lblQvStatic13.Name = "lblQvStatic13"
        Me.lblQvStatic13.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic13.TabIndex = 33
        Me.lblQvStatic13.Tag = "0"
        Me.lblQvStatic13.Text = "13"
        Me.lblQvStatic13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic12
        '
        Me.lblQvStatic12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic12.Location = New System.Drawing.Point(95, 24)
        Me.lblQvStatic12.Name = "lblQvStatic12"
        Me.lblQvStatic12.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic12.TabIndex = 32
        Me.lblQvStatic12.Tag = "0"
        Me.lblQvStatic12.Text = "12"
        Me.lblQvStatic12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic11
        '
        Me.lblQvStatic11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic11.Location = New System.Drawing.Point(95, 3)
        Me.lblQvStatic11.Name = "lblQvStatic11"
        Me.lblQvStatic11.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic11.TabIndex = 31
        Me.lblQvStatic11.Tag = "0"
        Me.lblQvStatic11.Text = "11"
        Me.lblQvStatic11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexQvLanMembers
        '
        Me.Controls.Add(Me.lblQvStatic20)
        Me.Controls.Add(Me.lblQvStatic19)
        Me.Controls.Add(Me.lblQvStatic18)
        Me.Controls.Add(Me.lblQvStatic17)
        Me.Controls.Add(Me.lblQvStatic16)
        Me.Controls.Add(Me.lblQvStatic15)
        Me.Controls.Add(Me.lblQvStatic14)
        Me.Controls.Add(Me.lblQvStatic13)
        Me.Controls.Add(Me.lblQvStatic12)
        Me.Controls.Add(Me.lblQvStatic11)
        Me.Controls.Add(Me.lblQvStatic10)
        Me.Controls.Add(Me.lblQvStatic9)
        Me.Controls.Add(Me.lblQvStatic8)
        Me.Controls.Add(Me.lblQvStatic7)
        Me.Controls.Add(Me.lblQvStatic6)
        Me.Controls.Add(Me.lblQvStatic5)
        Me.Controls.Add(Me.lblQvStatic4)
        Me.Controls.Add(Me.lblQvStatic3)
        Me.Controls.Add(Me.lblQvStatic2)
        Me.Controls.Add(Me.lblQvStatic1)
        Me.Name = "valrevexQvLanMembers"
        Me.Size = New System.Drawing.Size(176, 224)
        Me.ResumeLayout(False)

    End Sub

End Class
