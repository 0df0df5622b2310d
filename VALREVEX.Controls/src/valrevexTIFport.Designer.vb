Partial Class valrevexTIFport
    Inherits System.Windows.Forms.UserControl

    'valrevexTIFport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlJIFport As System.Windows.Forms.Panel
    Friend WithEvents vtClear As System.Windows.Forms.Button
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents vt1 As System.Windows.Forms.Button
    Friend WithEvents vt21 As System.Windows.Forms.Button
    Friend WithEvents vt20 As System.Windows.Forms.Button
    Friend WithEvents vt19 As System.Windows.Forms.Button
    Friend WithEvents vt18 As System.Windows.Forms.Button
    Friend WithEvents vt17 As System.Windows.Forms.Button
    Friend WithEvents vt16 As System.Windows.Forms.Button
    Friend WithEvents vt15 As System.Windows.Forms.Button
    Friend WithEvents vt14 As System.Windows.Forms.Button
    Friend WithEvents vt13 As System.Windows.Forms.Button
    Friend WithEvents vt12 As System.Windows.Forms.Button
    Friend WithEvents vt11 As System.Windows.Forms.Button
    Friend WithEvents vt10 As System.Windows.Forms.Button
    Friend WithEvents vt9 As System.Windows.Forms.Button
    Friend WithEvents vt8 As System.Windows.Forms.Button
    Friend WithEvents vt7 As System.Windows.Forms.Button
    Friend WithEvents vt6 As System.Windows.Forms.Button
    Friend WithEvents vt5 As System.Windows.Forms.Button
    Friend WithEvents vt4 As System.Windows.Forms.Button
    Friend WithEvents vt3 As System.Windows.Forms.Button
    Friend WithEvents vt2 As System.Windows.Forms.Button
    Friend WithEvents Unassign As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbNMS As System.Windows.Forms.ComboBox
    Friend WithEvents ckAssigned0 As System.Windows.Forms.CheckBox
    Friend WithEvents ckAssigned As valrevexCheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlJIFport = New System.Windows.Forms.Panel()
        Me.ckAssigned = New valrevexCheckBox()
        Me.ckAssigned0 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbNMS = New System.Windows.Forms.ComboBox()
        Me.Unassign = New System.Windows.Forms.Label()
        Me.vtClear = New System.Windows.Forms.Button()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.vt1 = New System.Windows.Forms.Button()
        Me.vt21 = New System.Windows.Forms.Button()
        Me.vt20 = New System.Windows.Forms.Button()
        Me.vt19 = New System.Windows.Forms.Button()
        Me.vt18 = New System.Windows.Forms.Button()
        Me.vt17 = New System.Windows.Forms.Button()
        Me.vt16 = New System.Windows.Forms.Button()
        Me.vt15 = New System.Windows.Forms.Button()
        Me.vt14 = New System.Windows.Forms.Button()
        Me.vt13 = New System.Windows.Forms.Button()
        Me.vt12 = New System.Windows.Forms.Button()
        Me.vt11 = New System.Windows.Forms.Button()
        Me.vt10 = New System.Windows.Forms.Button()
        Me.vt9 = New System.Windows.Forms.Button()
        Me.vt8 = New System.Windows.Forms.Button()
        Me.vt7 = New System.Windows.Forms.Button()
        Me.vt6 = New System.Windows.Forms.Button()
        Me.vt5 = New System.Windows.Forms.Button()
        Me.vt4 = New System.Windows.Forms.Button()
        Me.vt3 = New System.Windows.Forms.Button()
        Me.vt2 = New System.Windows.Forms.Button()
        Me.pnlJIFport.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlJIFport
        '
        Me.pnlJIFport.AllowDrop = True
        Me.pnlJIFport.Controls.Add(Me.ckAssigned)
        Me.pnlJIFport.Controls.Add(Me.ckAssigned0)
        Me.pnlJIFport.Controls.Add(Me.Label1)
        Me.pnlJIFport.Controls.Add(Me.cbNMS)
        Me.pnlJIFport.Controls.Add(Me.Unassign)
        Me.pnlJIFport.Controls.Add(Me.vtClear)
        Me.pnlJIFport.Controls.Add(Me.lblLine2)
        Me.pnlJIFport.Controls.Add(Me.lblLine)
        Me.pnlJIFport.Controls.Add(Me.vt1)
        Me.pnlJIFport.Controls.Add(Me.vt21)
        Me.pnlJIFport.Controls.Add(Me.vt20)
        Me.pnlJIFport.Controls.Add(Me.vt19)
        Me.pnlJIFport.Controls.Add(Me.vt18)
        Me.pnlJIFport.Controls.Add(Me.vt17)
        Me.pnlJIFport.Controls.Add(Me.vt16)
        Me.pnlJIFport.Controls.Add(Me.vt15)
        Me.pnlJIFport.Controls.Add(Me.vt14)
        Me.pnlJIFport.Controls.Add(Me.vt13)
        Me.pnlJIFport.Controls.Add(Me.vt12)
        Me.pnlJIFport.Controls.Add(Me.vt11)
        Me.pnlJIFport.Controls.Add(Me.vt10)
        Me.pnlJIFport.Controls.Add(Me.vt9)
        Me.pnlJIFport.Controls.Add(Me.vt8)
        Me.pnlJIFport.Controls.Add(Me.vt7)
        Me.pnlJIFport.Controls.Add(Me.vt6)
        Me.pnlJIFport.Controls.Add(Me.vt5)
        Me.pnlJIFport.Controls.Add(Me.vt4)
        Me.pnlJIFport.Controls.Add(Me.vt3)
        Me.pnlJIFport.Controls.Add(Me.vt2)
        Me.pnlJIFport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlJIFport.Location = New System.Drawing.Point(0, 3)
        Me.pnlJIFport.Name = "pnlJIFport"
        Me.pnlJIFport.Size = New System.Drawing.Size(359, 253)
        Me.pnlJIFport.TabIndex = 2
        '
        'ckAssigned
        '
        Me.ckAssigned.BackColor = System.Drawing.SystemColors.Window
        Me.ckAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAssigned.ForeColor = System.Drawing.Color.Black
        Me.ckAssigned.Location = New System.Drawing.Point(123, 227)
        Me.ckAssigned.Name = "ckAssigned"
        Me.ckAssigned.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckAssigned.Size = New System.Drawing.Size(76, 21)
        Me.ckAssigned.TabIndex = 33
        Me.ckAssigned.Text = "Assigned"
        Me.ckAssigned.valrevexDisableBackColor = False
        Me.ckAssigned.valrevexDisableText = False
        Me.ckAssigned.valrevexDpArrayIndex = 0
        Me.ckAssigned.valrevexDpName = ""
        Me.ckAssigned.valrevexGrpIndex = CType(1, Short)
        Me.ckAssigned.valrevexSpareGroupIndex = CType(0, Short)
        '
        'ckAssigned0
        '
        Me.ckAssigned0.BackColor = System.Drawing.SystemColors.Control
        Me.ckAssigned0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAssigned0.ForeColor = System.Drawing.Color.Black
        Me.ckAssigned0.Location = New System.Drawing.Point(264, 200)
        Me.ckAssigned0.Name = "ckAssigned0"
        Me.ckAssigned0.Size = New System.Drawing.Size(76, 21)
        Me.ckAssigned0.TabIndex = 34
        Me.ckAssigned0.Text = "Assigned"
        Me.ckAssigned0.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 227)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "NMS TU-1#"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbNMS
        '
        Me.cbNMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNMS.Items.AddRange(New Object() {"-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21"})
        Me.cbNMS.Location = New System.Drawing.Point(79, 227)
        Me.cbNMS.MaxDropDownItems = 22
        Me.cbNMS.Name = "cbNMS"
        Me.cbNMS.Size = New System.Drawing.Size(38, 21)
        Me.cbNMS.TabIndex = 32
        '
        'Unassign
        '
        Me.Unassign.Location = New System.Drawing.Point(88, 1)
        Me.Unassign.Name = "Unassign"
        Me.Unassign.Size = New System.Drawing.Size(176, 13)
        Me.Unassign.TabIndex = 30
        Me.Unassign.Text = " Unassigned Port-X TU-1s"
        Me.Unassign.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vtClear
        '
        Me.vtClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vtClear.Location = New System.Drawing.Point(264, 227)
        Me.vtClear.Name = "vtClear"
        Me.vtClear.TabIndex = 35
        Me.vtClear.Text = "Clear All"
        '
        'lblLine2
        '
        Me.lblLine2.BackColor = System.Drawing.SystemColors.Control
        Me.lblLine2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine2.Location = New System.Drawing.Point(0, 64)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(360, 2)
        Me.lblLine2.TabIndex = 58
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.SystemColors.Control
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine.Location = New System.Drawing.Point(0, 7)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(360, 2)
        Me.lblLine.TabIndex = 57
        '
        'vt1
        '
        Me.vt1.AllowDrop = True
        Me.vt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt1.Location = New System.Drawing.Point(42, 15)
        Me.vt1.Name = "vt1"
        Me.vt1.Size = New System.Drawing.Size(25, 22)
        Me.vt1.TabIndex = 1
        Me.vt1.Text = "1"
        '
        'vt21
        '
        Me.vt21.AllowDrop = True
        Me.vt21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt21.Location = New System.Drawing.Point(267, 38)
        Me.vt21.Name = "vt21"
        Me.vt21.Size = New System.Drawing.Size(25, 22)
        Me.vt21.TabIndex = 21
        Me.vt21.Text = "21"
        '
        'vt20
        '
        Me.vt20.AllowDrop = True
        Me.vt20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt20.Location = New System.Drawing.Point(242, 38)
        Me.vt20.Name = "vt20"
        Me.vt20.Size = New System.Drawing.Size(25, 22)
        Me.vt20.TabIndex = 20
        Me.vt20.Text = "20"
        '
        'vt19
        '
        Me.vt19.AllowDrop = True
        Me.vt19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt19.Location = New System.Drawing.Point(217, 38)
        Me.vt19.Name = "vt19"
        Me.vt19.Size = New System.Drawing.Size(25, 22)
        Me.vt19.TabIndex = 19
        Me.vt19.Text = "19"
        '
        'vt18
        '
        Me.vt18.AllowDrop = True
        Me.vt18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt18.Location = New System.Drawing.Point(192, 38)
        Me.vt18.Name = "vt18"
        Me.vt18.Size = New System.Drawing.Size(25, 22)
        Me.vt18.TabIndex = 18
        Me.vt18.Text = "18"
        '
        'vt17
        '
        Me.vt17.AllowDrop = True
        Me.vt17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt17.Location = New System.Drawing.Point(167, 38)
        Me.vt17.Name = "vt17"
        Me.vt17.Size = New System.Drawing.Size(25, 22)
        Me.vt17.TabIndex = 17
        Me.vt17.Text = "17"
        '
        'vt16
        '
        Me.vt16.AllowDrop = True
        Me.vt16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt16.Location = New System.Drawing.Point(142, 38)
        Me.vt16.Name = "vt16"
        Me.vt16.Size = New System.Drawing.Size(25, 22)
        Me.vt16.TabIndex = 16
        Me.vt16.Text = "16"
        '
        'vt15
        '
        Me.vt15.AllowDrop = True
        Me.vt15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt15.Location = New System.Drawing.Point(117, 38)
        Me.vt15.Name = "vt15"
        Me.vt15.Size = New System.Drawing.Size(25, 22)
        Me.vt15.TabIndex = 15
        Me.vt15.Text = "15"
        '
        'vt14
        '
        Me.vt14.AllowDrop = True
        Me.vt14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt14.Location = New System.Drawing.Point(92, 38)
        Me.vt14.Name = "vt14"
        Me.vt14.Size = New System.Drawing.Size(25, 22)
        Me.vt14.TabIndex = 14
        Me.vt14.Text = "14"
        '
        'vt13
        '
        Me.vt13.AllowDrop = True
        Me.vt13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt13.Location = New System.Drawing.Point(67, 38)
        Me.vt13.Name = "vt13"
        Me.vt13.Size = New System.Drawing.Size(25, 22)
        Me.vt13.TabIndex = 13
        Me.vt13.Text = "13"
        '
        'vt12
        '
        Me.vt12.AllowDrop = True
        Me.vt12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt12.Location = New System.Drawing.Point(42, 38)
        Me.vt12.Name = "vt12"
        Me.vt12.Size = New System.Drawing.Size(25, 22)
        Me.vt12.TabIndex = 12
        Me.vt12.Text = "12"
        '
        'vt11
        '
        Me.vt11.AllowDrop = True
        Me.vt11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt11.Location = New System.Drawing.Point(292, 15)
        Me.vt11.Name = "vt11"
        Me.vt11.Size = New System.Drawing.Size(25, 22)
        Me.vt11.TabIndex = 11
        Me.vt11.Text = "11"
        '
        'vt10
        '
        Me.vt10.AllowDrop = True
        Me.vt10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt10.Location = New System.Drawing.Point(267, 15)
        Me.vt10.Name = "vt10"
        Me.vt10.Size = New System.Drawing.Size(25, 22)
        Me.vt10.TabIndex = 10
        Me.vt10.Text = "10"
        '
        'vt9
        '
        Me.vt9.AllowDrop = True
        Me.vt9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt9.Location = New System.Drawing.Point(242, 15)
        Me.vt9.Name = "vt9"
        Me.vt9.Size = New System.Drawing.Size(25, 22)
        Me.vt9.TabIndex = 9
        Me.vt9.Text = "9"
        '
        'vt8
        '
        Me.vt8.AllowDrop = True
        Me.vt8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt8.Location = New System.Drawing.Point(217, 15)
        Me.vt8.Name = "vt8"
        Me.vt8.Size = New System.Drawing.Size(25, 22)
        Me.vt8.TabIndex = 8
        Me.vt8.Text = "8"
        '
        'vt7
        '
        Me.vt7.AllowDrop = True
        Me.vt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt7.Location = New System.Drawing.Point(192, 15)
        Me.vt7.Name = "vt7"
        Me.vt7.Size = New System.Drawing.Size(25, 22)
        Me.vt7.TabIndex = 7
        Me.vt7.Text = "7"
        '
        'vt6
        '
        Me.vt6.AllowDrop = True
        Me.vt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt6.Location = New System.Drawing.Point(167, 15)
        Me.vt6.Name = "vt6"
        Me.vt6.Size = New System.Drawing.Size(25, 22)
        Me.vt6.TabIndex = 6
        Me.vt6.Text = "6"
        '
        'vt5
        '
        Me.vt5.AllowDrop = True
        Me.vt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt5.Location = New System.Drawing.Point(142, 15)
        Me.vt5.Name = "vt5"
        Me.vt5.Size = New System.Drawing.Size(25, 22)
        Me.vt5.TabIndex = 5
        Me.vt5.Text = "5"
        '
        'vt4
        '
        Me.vt4.AllowDrop = True
        Me.vt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt4.Location = New System.Drawing.Point(117, 15)
        Me.vt4.Name = "vt4"
        Me.vt4.Size = New System.Drawing.Size(25, 22)
        Me.vt4.TabIndex = 4
        Me.vt4.Text = "4"
        '
        'vt3
        '
        Me.vt3.AllowDrop = True
        Me.vt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt3.Location = New System.Drawing.Point(92, 15)
        Me.vt3.Name = "vt3"
        Me.vt3.Size = New System.Drawing.Size(25, 22)
        Me.vt3.TabIndex = 3
        Me.vt3.Text = "3"
        '
        'vt2
        '
        Me.vt2.AllowDrop = True
        Me.vt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vt2.Location = New System.Drawing.Point(67, 15)
        Me.vt2.Name = "vt2"
        Me.vt2.Size = New System.Drawing.Size(25, 22)
        Me.vt2.TabIndex = 2
        Me.vt2.Text = "2"
        '
        'valrevexTIFport
        '
        Me.Controls.Add(Me.pnlJIFport)
        Me.Name = "valrevexTIFport"
        Me.Size = New System.Drawing.Size(359, 255)
        Me.pnlJIFport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
