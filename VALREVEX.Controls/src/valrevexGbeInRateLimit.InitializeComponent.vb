Option Strict Off
Option Explicit On

Imports VALREVEX.Codes


Partial Public Class valrevexGbeInRateLimit
	Inherits System.Windows.Forms.UserControl
	Implements DatapointCustomControl

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblRule3 = New System.Windows.Forms.Label
        Me.lblRule1 = New System.Windows.Forms.Label
        Me.lblRule2 = New System.Windows.Forms.Label
        Me.InRateLimit1 = New System.Windows.Forms.ComboBox
        Me.lblInLimit = New System.Windows.Forms.Label
        Me.InRateLimit2 = New System.Windows.Forms.ComboBox
        Me.InRateLimit3 = New System.Windows.Forms.ComboBox
        Me.lblPriQueue = New System.Windows.Forms.Label
        Me.lblFrameType = New System.Windows.Forms.Label
        Me.lbl01a = New System.Windows.Forms.Label
        Me.lbl67a = New System.Windows.Forms.Label
        Me.lbl45a = New System.Windows.Forms.Label
        Me.lbl23a = New System.Windows.Forms.Label
        Me.lbl23b = New System.Windows.Forms.Label
        Me.lbl45b = New System.Windows.Forms.Label
        Me.lbl67b = New System.Windows.Forms.Label
        Me.lbl01b = New System.Windows.Forms.Label
        Me.lbl23c = New System.Windows.Forms.Label
        Me.lbl45c = New System.Windows.Forms.Label
        Me.lbl67c = New System.Windows.Forms.Label
        Me.lbl01c = New System.Windows.Forms.Label
        Me.lbl99 = New System.Windows.Forms.Label
        Me.lblBucket3 = New System.Windows.Forms.Label
        Me.lblBucket2 = New System.Windows.Forms.Label
        Me.lblBucket1 = New System.Windows.Forms.Label
        Me.Sep1 = New System.Windows.Forms.Label
        Me.sep2 = New System.Windows.Forms.Label
        Me.sep3 = New System.Windows.Forms.Label
        Me.sep4 = New System.Windows.Forms.Label
        Me.sep5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.brk1a = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Brk1b = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblUnicast1 = New System.Windows.Forms.Label
        Me.lblUnicast2 = New System.Windows.Forms.Label
        Me.lblUnicast3 = New System.Windows.Forms.Label
        Me.PQ1_1 = New CheckboxClr
        Me.PQ2_1 = New CheckboxClr
        Me.PQ3_1 = New CheckboxClr
        Me.PQ0_2 = New CheckboxClr
        Me.PQ1_2 = New CheckboxClr
        Me.PQ2_2 = New CheckboxClr
        Me.PQ3_2 = New CheckboxClr
        Me.PQ0_3 = New CheckboxClr
        Me.PQ1_3 = New CheckboxClr
        Me.PQ2_3 = New CheckboxClr
        Me.PQ3_3 = New CheckboxClr
        Me.PQ0_1 = New CheckboxClr
        Me.Broadcast1 = New CheckboxClr
        Me.Multicast1 = New CheckboxClr
        Me.Unicast1 = New CheckboxClr
        Me.Broadcast2 = New CheckboxClr
        Me.Multicast2 = New CheckboxClr
        Me.Unicast2 = New CheckboxClr
        Me.Broadcast3 = New CheckboxClr
        Me.Multicast3 = New CheckboxClr
        Me.Unicast3 = New CheckboxClr
        Me.lblMulticast1 = New System.Windows.Forms.Label
        Me.lblMulticast2 = New System.Windows.Forms.Label
        Me.lblMulticast3 = New System.Windows.Forms.Label
        Me.lblBroadcast1 = New System.Windows.Forms.Label
        Me.lblBroadcast2 = New System.Windows.Forms.Label
        Me.lblBroadcast3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblRule3
        '
        Me.lblRule3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRule3.Location = New System.Drawing.Point(396, 46)
        Me.lblRule3.Name = "lblRule3"
        Me.lblRule3.Size = New System.Drawing.Size(120, 12)
        Me.lblRule3.TabIndex = 102
        Me.lblRule3.Text = "Rule:"
        Me.lblRule3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRule1
        '
        Me.lblRule1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRule1.Location = New System.Drawing.Point(124, 46)
        Me.lblRule1.Name = "lblRule1"
        Me.lblRule1.Size = New System.Drawing.Size(120, 12)
        Me.lblRule1.TabIndex = 100
        Me.lblRule1.Text = "Rule:"
        Me.lblRule1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRule2
        '
        Me.lblRule2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRule2.Location = New System.Drawing.Point(260, 46)
        Me.lblRule2.Name = "lblRule2"
        Me.lblRule2.Size = New System.Drawing.Size(120, 12)
        Me.lblRule2.TabIndex = 101
        Me.lblRule2.Text = "Rule:"
        Me.lblRule2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InRateLimit1
        '
        Me.InRateLimit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InRateLimit1.Location = New System.Drawing.Point(124, 20)
        Me.InRateLimit1.MaxDropDownItems = 16
        Me.InRateLimit1.Name = nameInRateLimit1
        Me.InRateLimit1.Size = New System.Drawing.Size(120, 21)
        Me.InRateLimit1.TabIndex = 10
        '
        'lblInLimit
        '
        Me.lblInLimit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInLimit.Location = New System.Drawing.Point(8, 20)
        Me.lblInLimit.Name = "lblInLimit"
        Me.lblInLimit.Size = New System.Drawing.Size(96, 21)
        Me.lblInLimit.TabIndex = 103
        Me.lblInLimit.Text = "Input Rate Limit"
        Me.lblInLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InRateLimit2
        '
        Me.InRateLimit2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InRateLimit2.Location = New System.Drawing.Point(260, 20)
        Me.InRateLimit2.MaxDropDownItems = 16
        Me.InRateLimit2.Name = nameInRateLimit2
        Me.InRateLimit2.Size = New System.Drawing.Size(120, 21)
        Me.InRateLimit2.TabIndex = 20
        '
        'InRateLimit3
        '
        Me.InRateLimit3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InRateLimit3.Location = New System.Drawing.Point(396, 20)
        Me.InRateLimit3.MaxDropDownItems = 16
        Me.InRateLimit3.Name = nameInRateLimit3
        Me.InRateLimit3.Size = New System.Drawing.Size(120, 21)
        Me.InRateLimit3.TabIndex = 30
        '
        'lblPriQueue
        '
        Me.lblPriQueue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriQueue.Location = New System.Drawing.Point(8, 125)
        Me.lblPriQueue.Name = "lblPriQueue"
        Me.lblPriQueue.Size = New System.Drawing.Size(84, 16)
        Me.lblPriQueue.TabIndex = 104
        Me.lblPriQueue.Text = "Frame Priority"
        Me.lblPriQueue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFrameType
        '
        Me.lblFrameType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameType.Location = New System.Drawing.Point(8, 76)
        Me.lblFrameType.Name = "lblFrameType"
        Me.lblFrameType.Size = New System.Drawing.Size(84, 16)
        Me.lblFrameType.TabIndex = 105
        Me.lblFrameType.Text = "Frame Type"
        Me.lblFrameType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl01a
        '
        Me.lbl01a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01a.Location = New System.Drawing.Point(118, 116)
        Me.lbl01a.Name = "lbl01a"
        Me.lbl01a.Size = New System.Drawing.Size(28, 16)
        Me.lbl01a.TabIndex = 108
        Me.lbl01a.Text = "0-1"
        Me.lbl01a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl67a
        '
        Me.lbl67a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67a.Location = New System.Drawing.Point(202, 116)
        Me.lbl67a.Name = "lbl67a"
        Me.lbl67a.Size = New System.Drawing.Size(44, 16)
        Me.lbl67a.TabIndex = 111
        Me.lbl67a.Text = "EType"
        Me.lbl67a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45a
        '
        Me.lbl45a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45a.Location = New System.Drawing.Point(174, 116)
        Me.lbl45a.Name = "lbl45a"
        Me.lbl45a.Size = New System.Drawing.Size(28, 16)
        Me.lbl45a.TabIndex = 110
        Me.lbl45a.Text = "5-7"
        Me.lbl45a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23a
        '
        Me.lbl23a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23a.Location = New System.Drawing.Point(146, 116)
        Me.lbl23a.Name = "lbl23a"
        Me.lbl23a.Size = New System.Drawing.Size(28, 16)
        Me.lbl23a.TabIndex = 109
        Me.lbl23a.Text = "2-4"
        Me.lbl23a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23b
        '
        Me.lbl23b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23b.Location = New System.Drawing.Point(282, 116)
        Me.lbl23b.Name = "lbl23b"
        Me.lbl23b.Size = New System.Drawing.Size(28, 16)
        Me.lbl23b.TabIndex = 113
        Me.lbl23b.Text = "2-4"
        Me.lbl23b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45b
        '
        Me.lbl45b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45b.Location = New System.Drawing.Point(310, 116)
        Me.lbl45b.Name = "lbl45b"
        Me.lbl45b.Size = New System.Drawing.Size(28, 16)
        Me.lbl45b.TabIndex = 114
        Me.lbl45b.Text = "5-7"
        Me.lbl45b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl67b
        '
        Me.lbl67b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67b.Location = New System.Drawing.Point(338, 116)
        Me.lbl67b.Name = "lbl67b"
        Me.lbl67b.Size = New System.Drawing.Size(44, 16)
        Me.lbl67b.TabIndex = 115
        Me.lbl67b.Text = "EType"
        Me.lbl67b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl01b
        '
        Me.lbl01b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01b.Location = New System.Drawing.Point(254, 116)
        Me.lbl01b.Name = "lbl01b"
        Me.lbl01b.Size = New System.Drawing.Size(28, 16)
        Me.lbl01b.TabIndex = 112
        Me.lbl01b.Text = "0-1"
        Me.lbl01b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23c
        '
        Me.lbl23c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23c.Location = New System.Drawing.Point(418, 116)
        Me.lbl23c.Name = "lbl23c"
        Me.lbl23c.Size = New System.Drawing.Size(28, 16)
        Me.lbl23c.TabIndex = 117
        Me.lbl23c.Text = "2-4"
        Me.lbl23c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45c
        '
        Me.lbl45c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45c.Location = New System.Drawing.Point(446, 116)
        Me.lbl45c.Name = "lbl45c"
        Me.lbl45c.Size = New System.Drawing.Size(28, 16)
        Me.lbl45c.TabIndex = 118
        Me.lbl45c.Text = "5-7"
        Me.lbl45c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl67c
        '
        Me.lbl67c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67c.Location = New System.Drawing.Point(474, 116)
        Me.lbl67c.Name = "lbl67c"
        Me.lbl67c.Size = New System.Drawing.Size(44, 16)
        Me.lbl67c.TabIndex = 119
        Me.lbl67c.Text = "EType"
        Me.lbl67c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl01c
        '
        Me.lbl01c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01c.Location = New System.Drawing.Point(390, 116)
        Me.lbl01c.Name = "lbl01c"
        Me.lbl01c.Size = New System.Drawing.Size(28, 16)
        Me.lbl01c.TabIndex = 116
        Me.lbl01c.Text = "0-1"
        Me.lbl01c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl99
        '
        Me.lbl99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl99.Location = New System.Drawing.Point(37, 101)
        Me.lbl99.Name = "lbl99"
        Me.lbl99.Size = New System.Drawing.Size(32, 16)
        Me.lbl99.TabIndex = 120
        Me.lbl99.Text = "and"
        Me.lbl99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBucket3
        '
        Me.lblBucket3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBucket3.Location = New System.Drawing.Point(396, 6)
        Me.lblBucket3.Name = "lblBucket3"
        Me.lblBucket3.Size = New System.Drawing.Size(120, 12)
        Me.lblBucket3.TabIndex = 123
        Me.lblBucket3.Text = "Frame Bucket #3"
        Me.lblBucket3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBucket2
        '
        Me.lblBucket2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBucket2.Location = New System.Drawing.Point(260, 6)
        Me.lblBucket2.Name = "lblBucket2"
        Me.lblBucket2.Size = New System.Drawing.Size(120, 12)
        Me.lblBucket2.TabIndex = 122
        Me.lblBucket2.Text = "Frame Bucket #2"
        Me.lblBucket2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBucket1
        '
        Me.lblBucket1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBucket1.Location = New System.Drawing.Point(124, 6)
        Me.lblBucket1.Name = "lblBucket1"
        Me.lblBucket1.Size = New System.Drawing.Size(120, 12)
        Me.lblBucket1.TabIndex = 121
        Me.lblBucket1.Text = "Frame Bucket #1"
        Me.lblBucket1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sep1
        '
        Me.Sep1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sep1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Sep1.Location = New System.Drawing.Point(386, 6)
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(2, 141)
        Me.Sep1.TabIndex = 842
        '
        'sep2
        '
        Me.sep2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sep2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sep2.Location = New System.Drawing.Point(250, 6)
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(2, 141)
        Me.sep2.TabIndex = 843
        '
        'sep3
        '
        Me.sep3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sep3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sep3.Location = New System.Drawing.Point(104, 63)
        Me.sep3.Name = "sep3"
        Me.sep3.Size = New System.Drawing.Size(2, 40)
        Me.sep3.TabIndex = 844
        '
        'sep4
        '
        Me.sep4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sep4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sep4.Location = New System.Drawing.Point(104, 121)
        Me.sep4.Name = "sep4"
        Me.sep4.Size = New System.Drawing.Size(2, 24)
        Me.sep4.TabIndex = 845
        '
        'sep5
        '
        Me.sep5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sep5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sep5.Location = New System.Drawing.Point(92, 133)
        Me.sep5.Name = "sep5"
        Me.sep5.Size = New System.Drawing.Size(14, 2)
        Me.sep5.TabIndex = 846
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(92, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 2)
        Me.Label2.TabIndex = 847
        '
        'brk1a
        '
        Me.brk1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk1a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk1a.Location = New System.Drawing.Point(105, 62)
        Me.brk1a.Name = "brk1a"
        Me.brk1a.Size = New System.Drawing.Size(12, 2)
        Me.brk1a.TabIndex = 849
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(105, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 2)
        Me.Label3.TabIndex = 850
        '
        'Brk1b
        '
        Me.Brk1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Brk1b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Brk1b.Location = New System.Drawing.Point(105, 102)
        Me.Brk1b.Name = "Brk1b"
        Me.Brk1b.Size = New System.Drawing.Size(12, 2)
        Me.Brk1b.TabIndex = 851
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(105, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 2)
        Me.Label5.TabIndex = 852
        '
        'lblUnicast1
        '
        Me.lblUnicast1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnicast1.Location = New System.Drawing.Point(141, 60)
        Me.lblUnicast1.Name = "lblUnicast1"
        Me.lblUnicast1.Size = New System.Drawing.Size(62, 14)
        Me.lblUnicast1.TabIndex = 853
        Me.lblUnicast1.Text = "Unicast"
        Me.lblUnicast1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnicast2
        '
        Me.lblUnicast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnicast2.Location = New System.Drawing.Point(277, 60)
        Me.lblUnicast2.Name = "lblUnicast2"
        Me.lblUnicast2.Size = New System.Drawing.Size(62, 14)
        Me.lblUnicast2.TabIndex = 854
        Me.lblUnicast2.Text = "Unicast"
        Me.lblUnicast2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnicast3
        '
        Me.lblUnicast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnicast3.Location = New System.Drawing.Point(413, 60)
        Me.lblUnicast3.Name = "lblUnicast3"
        Me.lblUnicast3.Size = New System.Drawing.Size(62, 14)
        Me.lblUnicast3.TabIndex = 855
        Me.lblUnicast3.Text = "Unicast"
        Me.lblUnicast3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PQ1_1
        '
        Me.PQ1_1.AutoSize = True
        Me.PQ1_1.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ1_1.Location = New System.Drawing.Point(152, 134)
        Me.PQ1_1.Name = "PQ1_1"
        Me.PQ1_1.Size = New System.Drawing.Size(15, 14)
        Me.PQ1_1.TabIndex = 7
        Me.PQ1_1.UseVisualStyleBackColor = True
        '
        'PQ2_1
        '
        Me.PQ2_1.AutoSize = True
        Me.PQ2_1.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ2_1.Location = New System.Drawing.Point(180, 134)
        Me.PQ2_1.Name = "PQ2_1"
        Me.PQ2_1.Size = New System.Drawing.Size(15, 14)
        Me.PQ2_1.TabIndex = 8
        Me.PQ2_1.UseVisualStyleBackColor = True
        '
        'PQ3_1
        '
        Me.PQ3_1.AutoSize = True
        Me.PQ3_1.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ3_1.Location = New System.Drawing.Point(208, 134)
        Me.PQ3_1.Name = "PQ3_1"
        Me.PQ3_1.Size = New System.Drawing.Size(15, 14)
        Me.PQ3_1.TabIndex = 9
        Me.PQ3_1.UseVisualStyleBackColor = True
        '
        'PQ0_2
        '
        Me.PQ0_2.AutoSize = True
        Me.PQ0_2.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ0_2.Location = New System.Drawing.Point(260, 134)
        Me.PQ0_2.Name = "PQ0_2"
        Me.PQ0_2.Size = New System.Drawing.Size(15, 14)
        Me.PQ0_2.TabIndex = 16
        Me.PQ0_2.UseVisualStyleBackColor = True
        '
        'PQ1_2
        '
        Me.PQ1_2.AutoSize = True
        Me.PQ1_2.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ1_2.Location = New System.Drawing.Point(288, 134)
        Me.PQ1_2.Name = "PQ1_2"
        Me.PQ1_2.Size = New System.Drawing.Size(15, 14)
        Me.PQ1_2.TabIndex = 17
        Me.PQ1_2.UseVisualStyleBackColor = True
        '
        'PQ2_2
        '
        Me.PQ2_2.AutoSize = True
        Me.PQ2_2.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ2_2.Location = New System.Drawing.Point(316, 134)
        Me.PQ2_2.Name = "PQ2_2"
        Me.PQ2_2.Size = New System.Drawing.Size(15, 14)
        Me.PQ2_2.TabIndex = 18
        Me.PQ2_2.UseVisualStyleBackColor = True
        '
        'PQ3_2
        '
        Me.PQ3_2.AutoSize = True
        Me.PQ3_2.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ3_2.Location = New System.Drawing.Point(344, 134)
        Me.PQ3_2.Name = "PQ3_2"
        Me.PQ3_2.Size = New System.Drawing.Size(15, 14)
        Me.PQ3_2.TabIndex = 19
        Me.PQ3_2.UseVisualStyleBackColor = True
        '
        'PQ0_3
        '
        Me.PQ0_3.AutoSize = True
        Me.PQ0_3.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ0_3.Location = New System.Drawing.Point(396, 134)
        Me.PQ0_3.Name = "PQ0_3"
        Me.PQ0_3.Size = New System.Drawing.Size(15, 14)
        Me.PQ0_3.TabIndex = 26
        Me.PQ0_3.UseVisualStyleBackColor = True
        '
        'PQ1_3
        '
        Me.PQ1_3.AutoSize = True
        Me.PQ1_3.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ1_3.Location = New System.Drawing.Point(424, 134)
        Me.PQ1_3.Name = "PQ1_3"
        Me.PQ1_3.Size = New System.Drawing.Size(15, 14)
        Me.PQ1_3.TabIndex = 27
        Me.PQ1_3.UseVisualStyleBackColor = True
        '
        'PQ2_3
        '
        Me.PQ2_3.AutoSize = True
        Me.PQ2_3.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ2_3.Location = New System.Drawing.Point(452, 134)
        Me.PQ2_3.Name = "PQ2_3"
        Me.PQ2_3.Size = New System.Drawing.Size(15, 14)
        Me.PQ2_3.TabIndex = 28
        Me.PQ2_3.UseVisualStyleBackColor = True
        '
        'PQ3_3
        '
        Me.PQ3_3.AutoSize = True
        Me.PQ3_3.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ3_3.Location = New System.Drawing.Point(480, 134)
        Me.PQ3_3.Name = "PQ3_3"
        Me.PQ3_3.Size = New System.Drawing.Size(15, 14)
        Me.PQ3_3.TabIndex = 29
        Me.PQ3_3.UseVisualStyleBackColor = True
        '
        'PQ0_1
        '
        Me.PQ0_1.AutoSize = True
        Me.PQ0_1.CheckBoxColor = System.Drawing.Color.Empty
        Me.PQ0_1.Location = New System.Drawing.Point(124, 134)
        Me.PQ0_1.Name = "PQ0_1"
        Me.PQ0_1.Size = New System.Drawing.Size(15, 14)
        Me.PQ0_1.TabIndex = 6
        Me.PQ0_1.UseVisualStyleBackColor = True
        '
        'Broadcast1
        '
        Me.Broadcast1.AutoSize = True
        Me.Broadcast1.CheckBoxColor = System.Drawing.Color.Empty
        Me.Broadcast1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Broadcast1.Location = New System.Drawing.Point(124, 92)
        Me.Broadcast1.Name = "Broadcast1"
        Me.Broadcast1.Size = New System.Drawing.Size(15, 14)
        Me.Broadcast1.TabIndex = 3
        Me.Broadcast1.UseVisualStyleBackColor = True
        '
        'Multicast1
        '
        Me.Multicast1.AutoSize = True
        Me.Multicast1.CheckBoxColor = System.Drawing.Color.Empty
        Me.Multicast1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multicast1.Location = New System.Drawing.Point(124, 76)
        Me.Multicast1.Name = "Multicast1"
        Me.Multicast1.Size = New System.Drawing.Size(15, 14)
        Me.Multicast1.TabIndex = 2
        Me.Multicast1.UseVisualStyleBackColor = True
        '
        'Unicast1
        '
        Me.Unicast1.AutoSize = True
        Me.Unicast1.CheckBoxColor = System.Drawing.Color.Empty
        Me.Unicast1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unicast1.Location = New System.Drawing.Point(124, 61)
        Me.Unicast1.Name = "Unicast1"
        Me.Unicast1.Size = New System.Drawing.Size(15, 14)
        Me.Unicast1.TabIndex = 1
        Me.Unicast1.UseVisualStyleBackColor = True
        '
        'Broadcast2
        '
        Me.Broadcast2.AutoSize = True
        Me.Broadcast2.CheckBoxColor = System.Drawing.Color.Empty
        Me.Broadcast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Broadcast2.Location = New System.Drawing.Point(260, 92)
        Me.Broadcast2.Name = "Broadcast2"
        Me.Broadcast2.Size = New System.Drawing.Size(15, 14)
        Me.Broadcast2.TabIndex = 13
        Me.Broadcast2.UseVisualStyleBackColor = True
        '
        'Multicast2
        '
        Me.Multicast2.AutoSize = True
        Me.Multicast2.CheckBoxColor = System.Drawing.Color.Empty
        Me.Multicast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multicast2.Location = New System.Drawing.Point(260, 76)
        Me.Multicast2.Name = "Multicast2"
        Me.Multicast2.Size = New System.Drawing.Size(15, 14)
        Me.Multicast2.TabIndex = 12
        Me.Multicast2.UseVisualStyleBackColor = True
        '
        'Unicast2
        '
        Me.Unicast2.AutoSize = True
        Me.Unicast2.CheckBoxColor = System.Drawing.Color.Empty
        Me.Unicast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unicast2.Location = New System.Drawing.Point(260, 60)
        Me.Unicast2.Name = "Unicast2"
        Me.Unicast2.Size = New System.Drawing.Size(15, 14)
        Me.Unicast2.TabIndex = 11
        Me.Unicast2.UseVisualStyleBackColor = True
        '
        'Broadcast3
        '
        Me.Broadcast3.AutoSize = True
        Me.Broadcast3.CheckBoxColor = System.Drawing.Color.Empty
        Me.Broadcast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Broadcast3.Location = New System.Drawing.Point(396, 92)
        Me.Broadcast3.Name = "Broadcast3"
        Me.Broadcast3.Size = New System.Drawing.Size(15, 14)
        Me.Broadcast3.TabIndex = 23
        Me.Broadcast3.UseVisualStyleBackColor = True
        '
        'Multicast3
        '
        Me.Multicast3.AutoSize = True
        Me.Multicast3.CheckBoxColor = System.Drawing.Color.Empty
        Me.Multicast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multicast3.Location = New System.Drawing.Point(396, 76)
        Me.Multicast3.Name = "Multicast3"
        Me.Multicast3.Size = New System.Drawing.Size(15, 14)
        Me.Multicast3.TabIndex = 22
        Me.Multicast3.UseVisualStyleBackColor = True
        '
        'Unicast3
        '
        Me.Unicast3.AutoSize = True
        Me.Unicast3.CheckBoxColor = System.Drawing.Color.Empty
        Me.Unicast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unicast3.Location = New System.Drawing.Point(396, 60)
        Me.Unicast3.Name = "Unicast3"
        Me.Unicast3.Size = New System.Drawing.Size(15, 14)
        Me.Unicast3.TabIndex = 21
        Me.Unicast3.UseVisualStyleBackColor = True
        '
        'lblMulticast1
        '
        Me.lblMulticast1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticast1.Location = New System.Drawing.Point(141, 76)
        Me.lblMulticast1.Name = "lblMulticast1"
        Me.lblMulticast1.Size = New System.Drawing.Size(62, 14)
        Me.lblMulticast1.TabIndex = 856
        Me.lblMulticast1.Text = "Multicast"
        Me.lblMulticast1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMulticast2
        '
        Me.lblMulticast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticast2.Location = New System.Drawing.Point(277, 76)
        Me.lblMulticast2.Name = "lblMulticast2"
        Me.lblMulticast2.Size = New System.Drawing.Size(62, 14)
        Me.lblMulticast2.TabIndex = 857
        Me.lblMulticast2.Text = "Multicast"
        Me.lblMulticast2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMulticast3
        '
        Me.lblMulticast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticast3.Location = New System.Drawing.Point(413, 76)
        Me.lblMulticast3.Name = "lblMulticast3"
        Me.lblMulticast3.Size = New System.Drawing.Size(62, 14)
        Me.lblMulticast3.TabIndex = 858
        Me.lblMulticast3.Text = "Multicast"
        Me.lblMulticast3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBroadcast1
        '
        Me.lblBroadcast1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcast1.Location = New System.Drawing.Point(141, 92)
        Me.lblBroadcast1.Name = "lblBroadcast1"
        Me.lblBroadcast1.Size = New System.Drawing.Size(62, 14)
        Me.lblBroadcast1.TabIndex = 859
        Me.lblBroadcast1.Text = "Broadcast"
        Me.lblBroadcast1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBroadcast2
        '
        Me.lblBroadcast2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcast2.Location = New System.Drawing.Point(277, 92)
        Me.lblBroadcast2.Name = "lblBroadcast2"
        Me.lblBroadcast2.Size = New System.Drawing.Size(62, 14)
        Me.lblBroadcast2.TabIndex = 860
        Me.lblBroadcast2.Text = "Broadcast"
        Me.lblBroadcast2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBroadcast3
        '
        Me.lblBroadcast3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcast3.Location = New System.Drawing.Point(413, 92)
        Me.lblBroadcast3.Name = "lblBroadcast3"
        Me.lblBroadcast3.Size = New System.Drawing.Size(62, 14)
        Me.lblBroadcast3.TabIndex = 861
        Me.lblBroadcast3.Text = "Broadcast"
        Me.lblBroadcast3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexGbeInRateLimit
        '
        Me.Controls.Add(Me.lblBroadcast3)
        Me.Controls.Add(Me.lblBroadcast2)
        Me.Controls.Add(Me.lblBroadcast1)
        Me.Controls.Add(Me.lblMulticast3)
        Me.Controls.Add(Me.lblMulticast2)
        Me.Controls.Add(Me.lblMulticast1)
        Me.Controls.Add(Me.lblUnicast3)
        Me.Controls.Add(Me.lblUnicast2)
        Me.Controls.Add(Me.lblUnicast1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Brk1b)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.brk1a)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sep5)
        Me.Controls.Add(Me.sep4)
        Me.Controls.Add(Me.sep3)
        Me.Controls.Add(Me.sep2)
        Me.Controls.Add(Me.Sep1)
        Me.Controls.Add(Me.lblBucket3)
        Me.Controls.Add(Me.lblBucket2)
        Me.Controls.Add(Me.lblBucket1)
        Me.Controls.Add(Me.lbl99)
        Me.Controls.Add(Me.lbl23c)
        Me.Controls.Add(Me.lbl45c)
        Me.Controls.Add(Me.lbl67c)
        Me.Controls.Add(Me.lbl01c)
        Me.Controls.Add(Me.lbl23b)
        Me.Controls.Add(Me.lbl45b)
        Me.Controls.Add(Me.lbl67b)
        Me.Controls.Add(Me.lbl01b)
        Me.Controls.Add(Me.lbl23a)
        Me.Controls.Add(Me.lbl45a)
        Me.Controls.Add(Me.lbl67a)
        Me.Controls.Add(Me.lbl01a)
        Me.Controls.Add(Me.lblPriQueue)
        Me.Controls.Add(Me.InRateLimit3)
        Me.Controls.Add(Me.InRateLimit2)
        Me.Controls.Add(Me.lblInLimit)
        Me.Controls.Add(Me.InRateLimit1)
        Me.Controls.Add(Me.lblRule3)
        Me.Controls.Add(Me.lblRule1)
        Me.Controls.Add(Me.lblRule2)
        Me.Controls.Add(Me.lblFrameType)
        Me.Controls.Add(Me.PQ1_1)
        Me.Controls.Add(Me.PQ2_1)
        Me.Controls.Add(Me.PQ3_1)
        Me.Controls.Add(Me.PQ0_2)
        Me.Controls.Add(Me.PQ1_2)
        Me.Controls.Add(Me.PQ2_2)
        Me.Controls.Add(Me.PQ3_2)
        Me.Controls.Add(Me.PQ0_3)
        Me.Controls.Add(Me.PQ1_3)
        Me.Controls.Add(Me.PQ2_3)
        Me.Controls.Add(Me.PQ3_3)
        Me.Controls.Add(Me.PQ0_1)
        Me.Controls.Add(Me.Broadcast1)
        Me.Controls.Add(Me.Multicast1)
        Me.Controls.Add(Me.Unicast1)
        Me.Controls.Add(Me.Broadcast2)
        Me.Controls.Add(Me.Multicast2)
        Me.Controls.Add(Me.Unicast2)
        Me.Controls.Add(Me.Broadcast3)
        Me.Controls.Add(Me.Multicast3)
        Me.Controls.Add(Me.Unicast3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeInRateLimit"
        Me.Size = New System.Drawing.Size(524, 154)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
