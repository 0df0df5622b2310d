Partial Class valrevexOverheadAlloc
	Inherits System.Windows.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If

			If Not (cMenu Is Nothing) Then
				cMenu.Dispose()
				cMenu = Nothing
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents Ow7 As CheckBoxColored
	Friend WithEvents Ow2 As CheckBoxColored
	Friend WithEvents Ow3 As CheckBoxColored
	Friend WithEvents Ow4 As CheckBoxColored
	Friend WithEvents Ow5 As CheckBoxColored
	Friend WithEvents Ow6 As CheckBoxColored
	Friend WithEvents Ow1 As CheckBoxColored
	Friend WithEvents Nms1 As CheckBoxColored
	Friend WithEvents Nms2 As CheckBoxColored
	Friend WithEvents Nms3 As CheckBoxColored
	Friend WithEvents Nms4 As CheckBoxColored
	Friend WithEvents Nms5 As CheckBoxColored
	Friend WithEvents Nms6 As CheckBoxColored
	Friend WithEvents Nms7 As CheckBoxColored
	Friend WithEvents lblNmsChanDCC As System.Windows.Forms.Label
	Friend WithEvents lblOw As System.Windows.Forms.Label
	Friend WithEvents lblNmsMode As System.Windows.Forms.Label
	Friend WithEvents NmsModeComboBox As System.Windows.Forms.ComboBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.NmsModeComboBox = New System.Windows.Forms.ComboBox
		Me.Ow7 = New CheckBoxColored
		Me.Ow2 = New CheckBoxColored
		Me.Ow3 = New CheckBoxColored
		Me.Ow4 = New CheckBoxColored
		Me.Ow5 = New CheckBoxColored
		Me.Ow6 = New CheckBoxColored
		Me.Ow1 = New CheckBoxColored
		Me.Nms1 = New CheckBoxColored
		Me.Nms2 = New CheckBoxColored
		Me.Nms3 = New CheckBoxColored
		Me.Nms4 = New CheckBoxColored
		Me.Nms5 = New CheckBoxColored
		Me.Nms6 = New CheckBoxColored
		Me.Nms7 = New CheckBoxColored
		Me.lblNmsChanDCC = New System.Windows.Forms.Label
		Me.lblOw = New System.Windows.Forms.Label
		Me.lblNmsMode = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'NmsModeComboBox
		'
		Me.NmsModeComboBox.BackColor = System.Drawing.SystemColors.Window
		Me.NmsModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.NmsModeComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NmsModeComboBox.ForeColor = System.Drawing.Color.Black
		Me.NmsModeComboBox.ItemHeight = 13
		Me.NmsModeComboBox.Location = New System.Drawing.Point(84, 0)
		Me.NmsModeComboBox.MaxDropDownItems = 15
		Me.NmsModeComboBox.Name = "NmsModeComboBox"
		Me.NmsModeComboBox.Size = New System.Drawing.Size(112, 21)
		Me.NmsModeComboBox.TabIndex = 2
		'
		'Ow7
		'
		Me.Ow7.BackColor = System.Drawing.SystemColors.Control
		Me.Ow7.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow7.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow7.ForeColor = System.Drawing.Color.Black
		Me.Ow7.Location = New System.Drawing.Point(98, 200)
		Me.Ow7.Name = "Ow7"
		Me.Ow7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow7.Size = New System.Drawing.Size(85, 22)
		Me.Ow7.TabIndex = 18
		Me.Ow7.Text = "7 [DCC4]"
		'
		'Ow2
		'
		Me.Ow2.BackColor = System.Drawing.SystemColors.Control
		Me.Ow2.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow2.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow2.ForeColor = System.Drawing.Color.Black
		Me.Ow2.Location = New System.Drawing.Point(98, 80)
		Me.Ow2.Name = "Ow2"
		Me.Ow2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow2.Size = New System.Drawing.Size(85, 22)
		Me.Ow2.TabIndex = 8
		Me.Ow2.Text = "2 [E2]"
		'
		'Ow3
		'
		Me.Ow3.BackColor = System.Drawing.SystemColors.Control
		Me.Ow3.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow3.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow3.ForeColor = System.Drawing.Color.Black
		Me.Ow3.Location = New System.Drawing.Point(98, 104)
		Me.Ow3.Name = "Ow3"
		Me.Ow3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow3.Size = New System.Drawing.Size(85, 22)
		Me.Ow3.TabIndex = 10
		Me.Ow3.Text = "3 [DCC8]"
		'
		'Ow4
		'
		Me.Ow4.BackColor = System.Drawing.SystemColors.Control
		Me.Ow4.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow4.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow4.ForeColor = System.Drawing.Color.Black
		Me.Ow4.Location = New System.Drawing.Point(98, 128)
		Me.Ow4.Name = "Ow4"
		Me.Ow4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow4.Size = New System.Drawing.Size(85, 22)
		Me.Ow4.TabIndex = 12
		Me.Ow4.Text = "4 [DCC7]"
		'
		'Ow5
		'
		Me.Ow5.BackColor = System.Drawing.SystemColors.Control
		Me.Ow5.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow5.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow5.ForeColor = System.Drawing.Color.Black
		Me.Ow5.Location = New System.Drawing.Point(98, 152)
		Me.Ow5.Name = "Ow5"
		Me.Ow5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow5.Size = New System.Drawing.Size(85, 22)
		Me.Ow5.TabIndex = 14
		Me.Ow5.Text = "5 [DCC6]"
		'
		'Ow6
		'
		Me.Ow6.BackColor = System.Drawing.SystemColors.Control
		Me.Ow6.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow6.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow6.ForeColor = System.Drawing.Color.Black
		Me.Ow6.Location = New System.Drawing.Point(98, 176)
		Me.Ow6.Name = "Ow6"
		Me.Ow6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow6.Size = New System.Drawing.Size(85, 22)
		Me.Ow6.TabIndex = 16
		Me.Ow6.Text = "6 [DCC5]"
		'
		'Ow1
		'
		Me.Ow1.BackColor = System.Drawing.SystemColors.Control
		Me.Ow1.CheckBoxColor = System.Drawing.Color.Empty
		Me.Ow1.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Ow1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ow1.ForeColor = System.Drawing.Color.Black
		Me.Ow1.Location = New System.Drawing.Point(98, 56)
		Me.Ow1.Name = "Ow1"
		Me.Ow1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Ow1.Size = New System.Drawing.Size(85, 22)
		Me.Ow1.TabIndex = 6
		Me.Ow1.Text = "1 [E1]"
		'
		'Nms1
		'
		Me.Nms1.BackColor = System.Drawing.SystemColors.Control
		Me.Nms1.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms1.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms1.ForeColor = System.Drawing.Color.Black
		Me.Nms1.Location = New System.Drawing.Point(13, 56)
		Me.Nms1.Name = "Nms1"
		Me.Nms1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms1.Size = New System.Drawing.Size(70, 22)
		Me.Nms1.TabIndex = 5
		Me.Nms1.Text = "DCC1"
		'
		'Nms2
		'
		Me.Nms2.BackColor = System.Drawing.SystemColors.Control
		Me.Nms2.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms2.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms2.ForeColor = System.Drawing.Color.Black
		Me.Nms2.Location = New System.Drawing.Point(13, 80)
		Me.Nms2.Name = "Nms2"
		Me.Nms2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms2.Size = New System.Drawing.Size(70, 22)
		Me.Nms2.TabIndex = 7
		Me.Nms2.Text = "DCC2"
		'
		'Nms3
		'
		Me.Nms3.BackColor = System.Drawing.SystemColors.Control
		Me.Nms3.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms3.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms3.ForeColor = System.Drawing.Color.Black
		Me.Nms3.Location = New System.Drawing.Point(13, 104)
		Me.Nms3.Name = "Nms3"
		Me.Nms3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms3.Size = New System.Drawing.Size(70, 22)
		Me.Nms3.TabIndex = 9
		Me.Nms3.Text = "DCC3"
		'
		'Nms4
		'
		Me.Nms4.BackColor = System.Drawing.SystemColors.Control
		Me.Nms4.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms4.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms4.ForeColor = System.Drawing.Color.Black
		Me.Nms4.Location = New System.Drawing.Point(13, 128)
		Me.Nms4.Name = "Nms4"
		Me.Nms4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms4.Size = New System.Drawing.Size(70, 22)
		Me.Nms4.TabIndex = 11
		Me.Nms4.Text = "DCC9"
		'
		'Nms5
		'
		Me.Nms5.BackColor = System.Drawing.SystemColors.Control
		Me.Nms5.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms5.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms5.ForeColor = System.Drawing.Color.Black
		Me.Nms5.Location = New System.Drawing.Point(13, 152)
		Me.Nms5.Name = "Nms5"
		Me.Nms5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms5.Size = New System.Drawing.Size(70, 22)
		Me.Nms5.TabIndex = 13
		Me.Nms5.Text = "DCC10"
		'
		'Nms6
		'
		Me.Nms6.BackColor = System.Drawing.SystemColors.Control
		Me.Nms6.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms6.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms6.ForeColor = System.Drawing.Color.Black
		Me.Nms6.Location = New System.Drawing.Point(13, 176)
		Me.Nms6.Name = "Nms6"
		Me.Nms6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms6.Size = New System.Drawing.Size(70, 22)
		Me.Nms6.TabIndex = 15
		Me.Nms6.Text = "DCC11"
		'
		'Nms7
		'
		Me.Nms7.BackColor = System.Drawing.SystemColors.Control
		Me.Nms7.CheckBoxColor = System.Drawing.Color.Empty
		Me.Nms7.CustomBackColor = System.Drawing.SystemColors.Control
		Me.Nms7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nms7.ForeColor = System.Drawing.Color.Black
		Me.Nms7.Location = New System.Drawing.Point(13, 200)
		Me.Nms7.Name = "Nms7"
		Me.Nms7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nms7.Size = New System.Drawing.Size(70, 22)
		Me.Nms7.TabIndex = 17
		Me.Nms7.Text = "DCC12"
		'
		'lblNmsChanDCC
		'
		Me.lblNmsChanDCC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNmsChanDCC.Location = New System.Drawing.Point(13, 32)
		Me.lblNmsChanDCC.Name = "lblNmsChanDCC"
		Me.lblNmsChanDCC.Size = New System.Drawing.Size(70, 20)
		Me.lblNmsChanDCC.TabIndex = 3
		Me.lblNmsChanDCC.Text = "NMS"
		Me.lblNmsChanDCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblOw
		'
		Me.lblOw.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOw.Location = New System.Drawing.Point(98, 32)
		Me.lblOw.Name = "lblOw"
		Me.lblOw.Size = New System.Drawing.Size(85, 20)
		Me.lblOw.TabIndex = 4
		Me.lblOw.Text = "Orderwire"
		Me.lblOw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblNmsMode
		'
		Me.lblNmsMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNmsMode.Location = New System.Drawing.Point(3, 0)
		Me.lblNmsMode.Name = "lblNmsMode"
		Me.lblNmsMode.Size = New System.Drawing.Size(104, 21)
		Me.lblNmsMode.TabIndex = 1
		Me.lblNmsMode.Text = "NMS Location"
		Me.lblNmsMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'valrevexOverheadAlloc
		'
		Me.Controls.Add(Me.NmsModeComboBox)
		Me.Controls.Add(Me.Ow7)
		Me.Controls.Add(Me.Nms7)
		Me.Controls.Add(Me.Ow2)
		Me.Controls.Add(Me.Ow3)
		Me.Controls.Add(Me.Ow4)
		Me.Controls.Add(Me.Ow5)
		Me.Controls.Add(Me.Ow6)
		Me.Controls.Add(Me.Ow1)
		Me.Controls.Add(Me.Nms2)
		Me.Controls.Add(Me.Nms3)
		Me.Controls.Add(Me.Nms4)
		Me.Controls.Add(Me.Nms5)
		Me.Controls.Add(Me.Nms6)
		Me.Controls.Add(Me.Nms1)
		Me.Controls.Add(Me.lblNmsChanDCC)
		Me.Controls.Add(Me.lblOw)
		Me.Controls.Add(Me.lblNmsMode)
		Me.Name = "valrevexOverheadAlloc"
		Me.Size = New System.Drawing.Size(200, 224)
		Me.ResumeLayout(False)

	End Sub

End Class
