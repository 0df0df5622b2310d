Partial Public Class StsContainer
    Inherits System.Windows.Forms.UserControl

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSTS1 = New System.Windows.Forms.GroupBox
        Me.lblStsNum = New System.Windows.Forms.Label
        Me.lblSts3 = New System.Windows.Forms.Label
        Me.Sts3Type4 = New valrevexComboBox
        Me.Sts3Type3 = New valrevexComboBox
        Me.Sts3Type2 = New valrevexComboBox
        Me.Sts3Type1 = New valrevexComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblSts3_4 = New System.Windows.Forms.Label
        Me.lblSts3_3 = New System.Windows.Forms.Label
        Me.lblSts3_2 = New System.Windows.Forms.Label
        Me.lblSts3_1 = New System.Windows.Forms.Label
        Me.lblSts3Type = New valrevexHeader
        Me.lblSts3_4_Sts1_3 = New System.Windows.Forms.Label
        Me.lblSts3_4_Sts1_2 = New System.Windows.Forms.Label
        Me.lblSts3_4_Sts1_1 = New System.Windows.Forms.Label
        Me.lblSts3_3_Sts1_3 = New System.Windows.Forms.Label
        Me.lblSts3_3_Sts1_2 = New System.Windows.Forms.Label
        Me.lblSts3_3_Sts1_1 = New System.Windows.Forms.Label
        Me.lblSts3_2_Sts1_3 = New System.Windows.Forms.Label
        Me.lblSts3_2_Sts1_2 = New System.Windows.Forms.Label
        Me.lblSts3_2_Sts1_1 = New System.Windows.Forms.Label
        Me.lblSts3_1_Sts1_3 = New System.Windows.Forms.Label
        Me.lblSts3_1_Sts1_2 = New System.Windows.Forms.Label
        Me.lblSts3_1_Sts1_1 = New System.Windows.Forms.Label
        Me.lblStsType = New valrevexHeader
        Me.lblStsStatus = New valrevexHeader
        Me.Sts3_4_Status_3 = New valrevexLabel
        Me.Sts3_4_Status_2 = New valrevexLabel
        Me.Sts3_4_Status_1 = New valrevexLabel
        Me.Sts3_3_Status_3 = New valrevexLabel
        Me.Sts3_3_Status_2 = New valrevexLabel
        Me.Sts3_3_Status_1 = New valrevexLabel
        Me.Sts3_2_Status_3 = New valrevexLabel
        Me.Sts3_2_Status_2 = New valrevexLabel
        Me.Sts3_2_Status_1 = New valrevexLabel
        Me.Sts3_1_Status_3 = New valrevexLabel
        Me.Sts3_1_Status_2 = New valrevexLabel
        Me.Sts3_1_Status_1 = New valrevexLabel
        Me.Sts3_4_ForceAis3 = New valrevexComboBox
        Me.Sts3_4_Loopback3 = New valrevexComboBox
        Me.Sts3_4_ForceAis2 = New valrevexComboBox
        Me.Sts3_4_Loopback2 = New valrevexComboBox
        Me.Sts3_4_ForceAis1 = New valrevexComboBox
        Me.Sts3_4_Loopback1 = New valrevexComboBox
        Me.Sts3_3_ForceAis3 = New valrevexComboBox
        Me.Sts3_3_Loopback3 = New valrevexComboBox
        Me.Sts3_3_ForceAis2 = New valrevexComboBox
        Me.Sts3_3_Loopback2 = New valrevexComboBox
        Me.Sts3_3_ForceAis1 = New valrevexComboBox
        Me.Sts3_3_Loopback1 = New valrevexComboBox
        Me.Sts3_2_ForceAis3 = New valrevexComboBox
        Me.Sts3_2_Loopback3 = New valrevexComboBox
        Me.Sts3_2_ForceAis2 = New valrevexComboBox
        Me.Sts3_2_Loopback2 = New valrevexComboBox
        Me.Sts3_2_ForceAis1 = New valrevexComboBox
        Me.Sts3_2_Loopback1 = New valrevexComboBox
        Me.Sts3_1_ForceAis3 = New valrevexComboBox
        Me.Sts3_1_Loopback3 = New valrevexComboBox
        Me.Sts3_1_ForceAis2 = New valrevexComboBox
        Me.Sts3_1_Loopback2 = New valrevexComboBox
        Me.lblForceAis = New valrevexHeader
        Me.lblLoopback = New valrevexHeader
        Me.Sts3_1_ForceAis1 = New valrevexComboBox
        Me.Sts3_1_Loopback1 = New valrevexComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Sts3_4_Sts_1Type3 = New valrevexComboBox
        Me.Sts3_4_Sts_1Type2 = New valrevexComboBox
        Me.Sts3_4_Sts_1Type1 = New valrevexComboBox
        Me.Sts3_3_Sts_1Type3 = New valrevexComboBox
        Me.Sts3_3_Sts_1Type2 = New valrevexComboBox
        Me.Sts3_3_Sts_1Type1 = New valrevexComboBox
        Me.Sts3_2_Sts_1Type3 = New valrevexComboBox
        Me.Sts3_2_Sts_1Type2 = New valrevexComboBox
        Me.Sts3_2_Sts_1Type1 = New valrevexComboBox
        Me.Sts3_1_Sts_1Type3 = New valrevexComboBox
        Me.Sts3_1_Sts_1Type2 = New valrevexComboBox
        Me.Sts3_1_Sts_1Type1 = New valrevexComboBox
        Me.Sts3_4_Sts_1Type3lbl = New valrevexLabel
        Me.Sts3_4_Sts_1Type2lbl = New valrevexLabel
        Me.Sts3_4_Sts_1Type1lbl = New valrevexLabel
        Me.Sts3_3_Sts_1Type3lbl = New valrevexLabel
        Me.Sts3_3_Sts_1Type2lbl = New valrevexLabel
        Me.Sts3_3_Sts_1Type1lbl = New valrevexLabel
        Me.Sts3_2_Sts_1Type3lbl = New valrevexLabel
        Me.Sts3_2_Sts_1Type2lbl = New valrevexLabel
        Me.Sts3_2_Sts_1Type1lbl = New valrevexLabel
        Me.Sts3_1_Sts_1Type3lbl = New valrevexLabel
        Me.Sts3_1_Sts_1Type2lbl = New valrevexLabel
        Me.Sts3_1_Sts_1Type1lbl = New valrevexLabel
        Me.grpSTS1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSTS1
        '
        Me.grpSTS1.Controls.Add(Me.lblStsNum)
        Me.grpSTS1.Controls.Add(Me.lblSts3)
        Me.grpSTS1.Controls.Add(Me.Sts3Type4)
        Me.grpSTS1.Controls.Add(Me.Sts3Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3Type1)
        Me.grpSTS1.Controls.Add(Me.Label45)
        Me.grpSTS1.Controls.Add(Me.Label44)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3Type)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblStsType)
        Me.grpSTS1.Controls.Add(Me.lblStsStatus)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Status_3)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Status_2)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Status_1)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Status_3)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Status_2)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Status_1)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Status_3)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Status_2)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Status_1)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Status_3)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Status_2)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Status_1)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_ForceAis3)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Loopback3)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_ForceAis2)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Loopback2)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_ForceAis1)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Loopback1)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_ForceAis3)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Loopback3)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_ForceAis2)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Loopback2)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_ForceAis1)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Loopback1)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_ForceAis3)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Loopback3)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_ForceAis2)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Loopback2)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_ForceAis1)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Loopback1)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_ForceAis3)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Loopback3)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_ForceAis2)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Loopback2)
        Me.grpSTS1.Controls.Add(Me.lblForceAis)
        Me.grpSTS1.Controls.Add(Me.lblLoopback)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_ForceAis1)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Loopback1)
        Me.grpSTS1.Controls.Add(Me.Label43)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type1lbl)
        Me.grpSTS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSTS1.Location = New System.Drawing.Point(0, 0)
        Me.grpSTS1.Name = "grpSTS1"
        Me.grpSTS1.Size = New System.Drawing.Size(616, 456)
        Me.grpSTS1.TabIndex = 71
        Me.grpSTS1.TabStop = False
        Me.grpSTS1.Text = "STS-3 # 1-4 Information"
        '
        'lblStsNum
        '
        Me.lblStsNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsNum.Location = New System.Drawing.Point(144, 30)
        Me.lblStsNum.Name = "lblStsNum"
        Me.lblStsNum.Size = New System.Drawing.Size(48, 12)
        Me.lblStsNum.TabIndex = 173
        Me.lblStsNum.Text = "STS-1"
        Me.lblStsNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts3
        '
        Me.lblSts3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3.Location = New System.Drawing.Point(14, 30)
        Me.lblSts3.Name = "lblSts3"
        Me.lblSts3.Size = New System.Drawing.Size(48, 12)
        Me.lblSts3.TabIndex = 172
        Me.lblSts3.Text = "STS-3"
        Me.lblSts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sts3Type4
        '
        Me.Sts3Type4.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type4.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type4.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type4.ItemHeight = 13
        Me.Sts3Type4.Location = New System.Drawing.Point(56, 360)
        Me.Sts3Type4.MaxDropDownItems = 15
        Me.Sts3Type4.Name = "Sts3Type4"
        Me.Sts3Type4.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type4.TabIndex = 170
        Me.Sts3Type4.Text = "-"
        Me.Sts3Type4.valrevexDisableText = True
        Me.Sts3Type4.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type4.valrevexDpArrayIndex = 2
        Me.Sts3Type4.valrevexDpMax = 0
        Me.Sts3Type4.valrevexDpMin = 0
        Me.Sts3Type4.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type4.valrevexGrpIndex = 2
        '
        'Sts3Type3
        '
        Me.Sts3Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type3.ItemHeight = 13
        Me.Sts3Type3.Location = New System.Drawing.Point(56, 256)
        Me.Sts3Type3.MaxDropDownItems = 15
        Me.Sts3Type3.Name = "Sts3Type3"
        Me.Sts3Type3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type3.TabIndex = 169
        Me.Sts3Type3.Text = "-"
        Me.Sts3Type3.valrevexDisableText = True
        Me.Sts3Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type3.valrevexDpArrayIndex = 1
        Me.Sts3Type3.valrevexDpMax = 0
        Me.Sts3Type3.valrevexDpMin = 0
        Me.Sts3Type3.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type3.valrevexGrpIndex = 2
        '
        'Sts3Type2
        '
        Me.Sts3Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type2.ItemHeight = 13
        Me.Sts3Type2.Location = New System.Drawing.Point(56, 152)
        Me.Sts3Type2.MaxDropDownItems = 15
        Me.Sts3Type2.Name = "Sts3Type2"
        Me.Sts3Type2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type2.TabIndex = 168
        Me.Sts3Type2.Text = "-"
        Me.Sts3Type2.valrevexDisableText = True
        Me.Sts3Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type2.valrevexDpMax = 0
        Me.Sts3Type2.valrevexDpMin = 0
        Me.Sts3Type2.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type2.valrevexGrpIndex = 2
        '
        'Sts3Type1
        '
        Me.Sts3Type1.BackColor = System.Drawing.SystemColors.Window
        Me.Sts3Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type1.ItemHeight = 13
        Me.Sts3Type1.Location = New System.Drawing.Point(56, 51)
        Me.Sts3Type1.MaxDropDownItems = 15
        Me.Sts3Type1.Name = "Sts3Type1"
        Me.Sts3Type1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type1.TabIndex = 167
        Me.Sts3Type1.valrevexDisableText = False
        Me.Sts3Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type1.valrevexDpMax = 0
        Me.Sts3Type1.valrevexDpMin = 0
        Me.Sts3Type1.valrevexDpName = "Sts3Type"
        Me.Sts3Type1.valrevexGrpIndex = 2
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Location = New System.Drawing.Point(8, 352)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(600, 2)
        Me.Label45.TabIndex = 166
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Location = New System.Drawing.Point(8, 248)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(600, 2)
        Me.Label44.TabIndex = 165
        '
        'lblSts3_4
        '
        Me.lblSts3_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4.Location = New System.Drawing.Point(12, 360)
        Me.lblSts3_4.Name = "lblSts3_4"
        Me.lblSts3_4.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4.TabIndex = 163
        Me.lblSts3_4.Text = "#4"
        Me.lblSts3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3
        '
        Me.lblSts3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3.Location = New System.Drawing.Point(12, 256)
        Me.lblSts3_3.Name = "lblSts3_3"
        Me.lblSts3_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3.TabIndex = 162
        Me.lblSts3_3.Text = "#3"
        Me.lblSts3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2
        '
        Me.lblSts3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2.Location = New System.Drawing.Point(12, 152)
        Me.lblSts3_2.Name = "lblSts3_2"
        Me.lblSts3_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2.TabIndex = 161
        Me.lblSts3_2.Text = "#2"
        Me.lblSts3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1
        '
        Me.lblSts3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1.Location = New System.Drawing.Point(12, 51)
        Me.lblSts3_1.Name = "lblSts3_1"
        Me.lblSts3_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1.TabIndex = 160
        Me.lblSts3_1.Text = "#1"
        Me.lblSts3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3Type
        '
        Me.lblSts3Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3Type.Location = New System.Drawing.Point(58, 30)
        Me.lblSts3Type.Name = "lblSts3Type"
        Me.lblSts3Type.Size = New System.Drawing.Size(81, 12)
        Me.lblSts3Type.TabIndex = 159
        Me.lblSts3Type.Text = "Type"
        Me.lblSts3Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSts3Type.valrevexDpName = "Sts3Type"
        Me.lblSts3Type.valrevexGrpIndex = 2
        '
        'lblSts3_4_Sts1_3
        '
        Me.lblSts3_4_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_3.Location = New System.Drawing.Point(144, 424)
        Me.lblSts3_4_Sts1_3.Name = "lblSts3_4_Sts1_3"
        Me.lblSts3_4_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_3.TabIndex = 153
        Me.lblSts3_4_Sts1_3.Text = "#3"
        Me.lblSts3_4_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_4_Sts1_2
        '
        Me.lblSts3_4_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_2.Location = New System.Drawing.Point(144, 392)
        Me.lblSts3_4_Sts1_2.Name = "lblSts3_4_Sts1_2"
        Me.lblSts3_4_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_2.TabIndex = 146
        Me.lblSts3_4_Sts1_2.Text = "#2"
        Me.lblSts3_4_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_4_Sts1_1
        '
        Me.lblSts3_4_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_1.Location = New System.Drawing.Point(144, 360)
        Me.lblSts3_4_Sts1_1.Name = "lblSts3_4_Sts1_1"
        Me.lblSts3_4_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_1.TabIndex = 139
        Me.lblSts3_4_Sts1_1.Text = "#1"
        Me.lblSts3_4_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_3
        '
        Me.lblSts3_3_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_3.Location = New System.Drawing.Point(144, 320)
        Me.lblSts3_3_Sts1_3.Name = "lblSts3_3_Sts1_3"
        Me.lblSts3_3_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_3.TabIndex = 132
        Me.lblSts3_3_Sts1_3.Text = "#3"
        Me.lblSts3_3_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_2
        '
        Me.lblSts3_3_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_2.Location = New System.Drawing.Point(144, 288)
        Me.lblSts3_3_Sts1_2.Name = "lblSts3_3_Sts1_2"
        Me.lblSts3_3_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_2.TabIndex = 125
        Me.lblSts3_3_Sts1_2.Text = "#2"
        Me.lblSts3_3_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_1
        '
        Me.lblSts3_3_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_1.Location = New System.Drawing.Point(144, 256)
        Me.lblSts3_3_Sts1_1.Name = "lblSts3_3_Sts1_1"
        Me.lblSts3_3_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_1.TabIndex = 118
        Me.lblSts3_3_Sts1_1.Text = "#1"
        Me.lblSts3_3_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_3
        '
        Me.lblSts3_2_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_3.Location = New System.Drawing.Point(144, 216)
        Me.lblSts3_2_Sts1_3.Name = "lblSts3_2_Sts1_3"
        Me.lblSts3_2_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_3.TabIndex = 111
        Me.lblSts3_2_Sts1_3.Text = "#3"
        Me.lblSts3_2_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_2
        '
        Me.lblSts3_2_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_2.Location = New System.Drawing.Point(144, 184)
        Me.lblSts3_2_Sts1_2.Name = "lblSts3_2_Sts1_2"
        Me.lblSts3_2_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_2.TabIndex = 104
        Me.lblSts3_2_Sts1_2.Text = "#2"
        Me.lblSts3_2_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_1
        '
        Me.lblSts3_2_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_1.Location = New System.Drawing.Point(144, 152)
        Me.lblSts3_2_Sts1_1.Name = "lblSts3_2_Sts1_1"
        Me.lblSts3_2_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_1.TabIndex = 97
        Me.lblSts3_2_Sts1_1.Text = "#1"
        Me.lblSts3_2_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_3
        '
        Me.lblSts3_1_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_3.Location = New System.Drawing.Point(144, 112)
        Me.lblSts3_1_Sts1_3.Name = "lblSts3_1_Sts1_3"
        Me.lblSts3_1_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_3.TabIndex = 90
        Me.lblSts3_1_Sts1_3.Text = "#3"
        Me.lblSts3_1_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_2
        '
        Me.lblSts3_1_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_2.Location = New System.Drawing.Point(144, 80)
        Me.lblSts3_1_Sts1_2.Name = "lblSts3_1_Sts1_2"
        Me.lblSts3_1_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_2.TabIndex = 83
        Me.lblSts3_1_Sts1_2.Text = "#2"
        Me.lblSts3_1_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_1
        '
        Me.lblSts3_1_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_1.Location = New System.Drawing.Point(144, 51)
        Me.lblSts3_1_Sts1_1.Name = "lblSts3_1_Sts1_1"
        Me.lblSts3_1_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_1.TabIndex = 76
        Me.lblSts3_1_Sts1_1.Text = "#1"
        Me.lblSts3_1_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStsType
        '
        Me.lblStsType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsType.Location = New System.Drawing.Point(280, 30)
        Me.lblStsType.Name = "lblStsType"
        Me.lblStsType.Size = New System.Drawing.Size(81, 12)
        Me.lblStsType.TabIndex = 71
        Me.lblStsType.Text = "SPE Type"
        Me.lblStsType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsType.valrevexDpName = "Sts1Type"
        Me.lblStsType.valrevexGrpIndex = 2
        '
        'lblStsStatus
        '
        Me.lblStsStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsStatus.Location = New System.Drawing.Point(188, 30)
        Me.lblStsStatus.Name = "lblStsStatus"
        Me.lblStsStatus.Size = New System.Drawing.Size(81, 12)
        Me.lblStsStatus.TabIndex = 70
        Me.lblStsStatus.Text = "Status"
        Me.lblStsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsStatus.valrevexDpName = "StsStatus"
        Me.lblStsStatus.valrevexGrpIndex = 2
        '
        'Sts3_4_Status_3
        '
        Me.Sts3_4_Status_3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Status_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Status_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Status_3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Status_3.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Status_3.Location = New System.Drawing.Point(184, 424)
        Me.Sts3_4_Status_3.Name = "Sts3_4_Status_3"
        Me.Sts3_4_Status_3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_4_Status_3.TabIndex = 154
        Me.Sts3_4_Status_3.Text = "-"
        Me.Sts3_4_Status_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Status_3.valrevexDisableBackColor = False
        Me.Sts3_4_Status_3.valrevexDisableText = True
        Me.Sts3_4_Status_3.valrevexDpArrayIndex = 11
        Me.Sts3_4_Status_3.valrevexDpName = "StsStatus"
        Me.Sts3_4_Status_3.valrevexGrpIndex = 2
        '
        'Sts3_4_Status_2
        '
        Me.Sts3_4_Status_2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Status_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Status_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Status_2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Status_2.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Status_2.Location = New System.Drawing.Point(184, 392)
        Me.Sts3_4_Status_2.Name = "Sts3_4_Status_2"
        Me.Sts3_4_Status_2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_4_Status_2.TabIndex = 147
        Me.Sts3_4_Status_2.Text = "-"
        Me.Sts3_4_Status_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Status_2.valrevexDisableBackColor = False
        Me.Sts3_4_Status_2.valrevexDisableText = True
        Me.Sts3_4_Status_2.valrevexDpArrayIndex = 10
        Me.Sts3_4_Status_2.valrevexDpName = "StsStatus"
        Me.Sts3_4_Status_2.valrevexGrpIndex = 2
        '
        'Sts3_4_Status_1
        '
        Me.Sts3_4_Status_1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Status_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Status_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Status_1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Status_1.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Status_1.Location = New System.Drawing.Point(184, 360)
        Me.Sts3_4_Status_1.Name = "Sts3_4_Status_1"
        Me.Sts3_4_Status_1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_4_Status_1.TabIndex = 140
        Me.Sts3_4_Status_1.Text = "-"
        Me.Sts3_4_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Status_1.valrevexDisableBackColor = False
        Me.Sts3_4_Status_1.valrevexDisableText = True
        Me.Sts3_4_Status_1.valrevexDpArrayIndex = 9
        Me.Sts3_4_Status_1.valrevexDpName = "StsStatus"
        Me.Sts3_4_Status_1.valrevexGrpIndex = 2
        '
        'Sts3_3_Status_3
        '
        Me.Sts3_3_Status_3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Status_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Status_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Status_3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Status_3.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Status_3.Location = New System.Drawing.Point(184, 320)
        Me.Sts3_3_Status_3.Name = "Sts3_3_Status_3"
        Me.Sts3_3_Status_3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_3_Status_3.TabIndex = 133
        Me.Sts3_3_Status_3.Text = "-"
        Me.Sts3_3_Status_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Status_3.valrevexDisableBackColor = False
        Me.Sts3_3_Status_3.valrevexDisableText = True
        Me.Sts3_3_Status_3.valrevexDpArrayIndex = 8
        Me.Sts3_3_Status_3.valrevexDpName = "StsStatus"
        Me.Sts3_3_Status_3.valrevexGrpIndex = 2
        '
        'Sts3_3_Status_2
        '
        Me.Sts3_3_Status_2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Status_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Status_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Status_2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Status_2.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Status_2.Location = New System.Drawing.Point(184, 288)
        Me.Sts3_3_Status_2.Name = "Sts3_3_Status_2"
        Me.Sts3_3_Status_2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_3_Status_2.TabIndex = 126
        Me.Sts3_3_Status_2.Text = "-"
        Me.Sts3_3_Status_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Status_2.valrevexDisableBackColor = False
        Me.Sts3_3_Status_2.valrevexDisableText = True
        Me.Sts3_3_Status_2.valrevexDpArrayIndex = 7
        Me.Sts3_3_Status_2.valrevexDpName = "StsStatus"
        Me.Sts3_3_Status_2.valrevexGrpIndex = 2
        '
        'Sts3_3_Status_1
        '
        Me.Sts3_3_Status_1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Status_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Status_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Status_1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Status_1.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Status_1.Location = New System.Drawing.Point(184, 256)
        Me.Sts3_3_Status_1.Name = "Sts3_3_Status_1"
        Me.Sts3_3_Status_1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_3_Status_1.TabIndex = 119
        Me.Sts3_3_Status_1.Text = "-"
        Me.Sts3_3_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Status_1.valrevexDisableBackColor = False
        Me.Sts3_3_Status_1.valrevexDisableText = True
        Me.Sts3_3_Status_1.valrevexDpArrayIndex = 6
        Me.Sts3_3_Status_1.valrevexDpName = "StsStatus"
        Me.Sts3_3_Status_1.valrevexGrpIndex = 2
        '
        'Sts3_2_Status_3
        '
        Me.Sts3_2_Status_3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Status_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Status_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Status_3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Status_3.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Status_3.Location = New System.Drawing.Point(184, 216)
        Me.Sts3_2_Status_3.Name = "Sts3_2_Status_3"
        Me.Sts3_2_Status_3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_2_Status_3.TabIndex = 112
        Me.Sts3_2_Status_3.Text = "-"
        Me.Sts3_2_Status_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Status_3.valrevexDisableBackColor = False
        Me.Sts3_2_Status_3.valrevexDisableText = True
        Me.Sts3_2_Status_3.valrevexDpArrayIndex = 5
        Me.Sts3_2_Status_3.valrevexDpName = "StsStatus"
        Me.Sts3_2_Status_3.valrevexGrpIndex = 2
        '
        'Sts3_2_Status_2
        '
        Me.Sts3_2_Status_2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Status_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Status_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Status_2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Status_2.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Status_2.Location = New System.Drawing.Point(184, 184)
        Me.Sts3_2_Status_2.Name = "Sts3_2_Status_2"
        Me.Sts3_2_Status_2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_2_Status_2.TabIndex = 105
        Me.Sts3_2_Status_2.Text = "-"
        Me.Sts3_2_Status_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Status_2.valrevexDisableBackColor = False
        Me.Sts3_2_Status_2.valrevexDisableText = True
        Me.Sts3_2_Status_2.valrevexDpArrayIndex = 4
        Me.Sts3_2_Status_2.valrevexDpName = "StsStatus"
        Me.Sts3_2_Status_2.valrevexGrpIndex = 2
        '
        'Sts3_2_Status_1
        '
        Me.Sts3_2_Status_1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Status_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Status_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Status_1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Status_1.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Status_1.Location = New System.Drawing.Point(184, 152)
        Me.Sts3_2_Status_1.Name = "Sts3_2_Status_1"
        Me.Sts3_2_Status_1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_2_Status_1.TabIndex = 98
        Me.Sts3_2_Status_1.Text = "-"
        Me.Sts3_2_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Status_1.valrevexDisableBackColor = False
        Me.Sts3_2_Status_1.valrevexDisableText = True
        Me.Sts3_2_Status_1.valrevexDpArrayIndex = 3
        Me.Sts3_2_Status_1.valrevexDpName = "StsStatus"
        Me.Sts3_2_Status_1.valrevexGrpIndex = 2
        '
        'Sts3_1_Status_3
        '
        Me.Sts3_1_Status_3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Status_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Status_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Status_3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Status_3.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Status_3.Location = New System.Drawing.Point(184, 112)
        Me.Sts3_1_Status_3.Name = "Sts3_1_Status_3"
        Me.Sts3_1_Status_3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_1_Status_3.TabIndex = 91
        Me.Sts3_1_Status_3.Text = "-"
        Me.Sts3_1_Status_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Status_3.valrevexDisableBackColor = False
        Me.Sts3_1_Status_3.valrevexDisableText = True
        Me.Sts3_1_Status_3.valrevexDpArrayIndex = 2
        Me.Sts3_1_Status_3.valrevexDpName = "StsStatus"
        Me.Sts3_1_Status_3.valrevexGrpIndex = 2
        '
        'Sts3_1_Status_2
        '
        Me.Sts3_1_Status_2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Status_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Status_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Status_2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Status_2.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Status_2.Location = New System.Drawing.Point(184, 80)
        Me.Sts3_1_Status_2.Name = "Sts3_1_Status_2"
        Me.Sts3_1_Status_2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_1_Status_2.TabIndex = 84
        Me.Sts3_1_Status_2.Text = "-"
        Me.Sts3_1_Status_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Status_2.valrevexDisableBackColor = False
        Me.Sts3_1_Status_2.valrevexDisableText = True
        Me.Sts3_1_Status_2.valrevexDpArrayIndex = 1
        Me.Sts3_1_Status_2.valrevexDpName = "StsStatus"
        Me.Sts3_1_Status_2.valrevexGrpIndex = 2
        '
        'Sts3_1_Status_1
        '
        Me.Sts3_1_Status_1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Status_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Status_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Status_1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Status_1.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Status_1.Location = New System.Drawing.Point(184, 51)
        Me.Sts3_1_Status_1.Name = "Sts3_1_Status_1"
        Me.Sts3_1_Status_1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3_1_Status_1.TabIndex = 77
        Me.Sts3_1_Status_1.Text = "-"
        Me.Sts3_1_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Status_1.valrevexDisableBackColor = False
        Me.Sts3_1_Status_1.valrevexDisableText = True
        Me.Sts3_1_Status_1.valrevexDpName = "StsStatus"
        Me.Sts3_1_Status_1.valrevexGrpIndex = 2
        '
        'Sts3_4_ForceAis3
        '
        Me.Sts3_4_ForceAis3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_ForceAis3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_ForceAis3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_ForceAis3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_ForceAis3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_ForceAis3.ItemHeight = 13
        Me.Sts3_4_ForceAis3.Location = New System.Drawing.Point(488, 424)
        Me.Sts3_4_ForceAis3.MaxDropDownItems = 15
        Me.Sts3_4_ForceAis3.Name = "Sts3_4_ForceAis3"
        Me.Sts3_4_ForceAis3.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_4_ForceAis3.TabIndex = 157
        Me.Sts3_4_ForceAis3.Text = "-"
        Me.Sts3_4_ForceAis3.valrevexDisableText = True
        Me.Sts3_4_ForceAis3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_ForceAis3.valrevexDpArrayIndex = 5
        Me.Sts3_4_ForceAis3.valrevexDpMax = 0
        Me.Sts3_4_ForceAis3.valrevexDpMin = 0
        Me.Sts3_4_ForceAis3.valrevexDpName = "ForceAisPath"
        Me.Sts3_4_ForceAis3.valrevexGrpIndex = 2
        '
        'Sts3_4_Loopback3
        '
        Me.Sts3_4_Loopback3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Loopback3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Loopback3.ItemHeight = 13
        Me.Sts3_4_Loopback3.Location = New System.Drawing.Point(368, 424)
        Me.Sts3_4_Loopback3.MaxDropDownItems = 15
        Me.Sts3_4_Loopback3.Name = "Sts3_4_Loopback3"
        Me.Sts3_4_Loopback3.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_4_Loopback3.TabIndex = 156
        Me.Sts3_4_Loopback3.Text = "-"
        Me.Sts3_4_Loopback3.valrevexDisableText = True
        Me.Sts3_4_Loopback3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Loopback3.valrevexDpArrayIndex = 5
        Me.Sts3_4_Loopback3.valrevexDpMax = 0
        Me.Sts3_4_Loopback3.valrevexDpMin = 0
        Me.Sts3_4_Loopback3.valrevexDpName = "LoopbackPath"
        Me.Sts3_4_Loopback3.valrevexGrpIndex = 2
        '
        'Sts3_4_ForceAis2
        '
        Me.Sts3_4_ForceAis2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_ForceAis2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_ForceAis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_ForceAis2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_ForceAis2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_ForceAis2.ItemHeight = 13
        Me.Sts3_4_ForceAis2.Location = New System.Drawing.Point(488, 392)
        Me.Sts3_4_ForceAis2.MaxDropDownItems = 15
        Me.Sts3_4_ForceAis2.Name = "Sts3_4_ForceAis2"
        Me.Sts3_4_ForceAis2.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_4_ForceAis2.TabIndex = 150
        Me.Sts3_4_ForceAis2.Text = "-"
        Me.Sts3_4_ForceAis2.valrevexDisableText = True
        Me.Sts3_4_ForceAis2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_ForceAis2.valrevexDpArrayIndex = 5
        Me.Sts3_4_ForceAis2.valrevexDpMax = 0
        Me.Sts3_4_ForceAis2.valrevexDpMin = 0
        Me.Sts3_4_ForceAis2.valrevexDpName = "ForceAisPath"
        Me.Sts3_4_ForceAis2.valrevexGrpIndex = 2
        '
        'Sts3_4_Loopback2
        '
        Me.Sts3_4_Loopback2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Loopback2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Loopback2.ItemHeight = 13
        Me.Sts3_4_Loopback2.Location = New System.Drawing.Point(368, 392)
        Me.Sts3_4_Loopback2.MaxDropDownItems = 15
        Me.Sts3_4_Loopback2.Name = "Sts3_4_Loopback2"
        Me.Sts3_4_Loopback2.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_4_Loopback2.TabIndex = 149
        Me.Sts3_4_Loopback2.Text = "-"
        Me.Sts3_4_Loopback2.valrevexDisableText = True
        Me.Sts3_4_Loopback2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Loopback2.valrevexDpArrayIndex = 5
        Me.Sts3_4_Loopback2.valrevexDpMax = 0
        Me.Sts3_4_Loopback2.valrevexDpMin = 0
        Me.Sts3_4_Loopback2.valrevexDpName = "LoopbackPath"
        Me.Sts3_4_Loopback2.valrevexGrpIndex = 2
        '
        'Sts3_4_ForceAis1
        '
        Me.Sts3_4_ForceAis1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_ForceAis1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_ForceAis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_ForceAis1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_ForceAis1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_ForceAis1.ItemHeight = 13
        Me.Sts3_4_ForceAis1.Location = New System.Drawing.Point(488, 360)
        Me.Sts3_4_ForceAis1.MaxDropDownItems = 15
        Me.Sts3_4_ForceAis1.Name = "Sts3_4_ForceAis1"
        Me.Sts3_4_ForceAis1.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_4_ForceAis1.TabIndex = 143
        Me.Sts3_4_ForceAis1.Text = "-"
        Me.Sts3_4_ForceAis1.valrevexDisableText = True
        Me.Sts3_4_ForceAis1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_ForceAis1.valrevexDpArrayIndex = 4
        Me.Sts3_4_ForceAis1.valrevexDpMax = 0
        Me.Sts3_4_ForceAis1.valrevexDpMin = 0
        Me.Sts3_4_ForceAis1.valrevexDpName = "ForceAisPath"
        Me.Sts3_4_ForceAis1.valrevexGrpIndex = 2
        '
        'Sts3_4_Loopback1
        '
        Me.Sts3_4_Loopback1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Loopback1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Loopback1.ItemHeight = 13
        Me.Sts3_4_Loopback1.Location = New System.Drawing.Point(368, 360)
        Me.Sts3_4_Loopback1.MaxDropDownItems = 15
        Me.Sts3_4_Loopback1.Name = "Sts3_4_Loopback1"
        Me.Sts3_4_Loopback1.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_4_Loopback1.TabIndex = 142
        Me.Sts3_4_Loopback1.Text = "-"
        Me.Sts3_4_Loopback1.valrevexDisableText = True
        Me.Sts3_4_Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Loopback1.valrevexDpArrayIndex = 4
        Me.Sts3_4_Loopback1.valrevexDpMax = 0
        Me.Sts3_4_Loopback1.valrevexDpMin = 0
        Me.Sts3_4_Loopback1.valrevexDpName = "LoopbackPath"
        Me.Sts3_4_Loopback1.valrevexGrpIndex = 2
        '
        'Sts3_3_ForceAis3
        '
        Me.Sts3_3_ForceAis3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_ForceAis3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_ForceAis3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_ForceAis3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_ForceAis3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_ForceAis3.ItemHeight = 13
        Me.Sts3_3_ForceAis3.Location = New System.Drawing.Point(488, 320)
        Me.Sts3_3_ForceAis3.MaxDropDownItems = 15
        Me.Sts3_3_ForceAis3.Name = "Sts3_3_ForceAis3"
        Me.Sts3_3_ForceAis3.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_3_ForceAis3.TabIndex = 136
        Me.Sts3_3_ForceAis3.Text = "-"
        Me.Sts3_3_ForceAis3.valrevexDisableText = True
        Me.Sts3_3_ForceAis3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_ForceAis3.valrevexDpArrayIndex = 4
        Me.Sts3_3_ForceAis3.valrevexDpMax = 0
        Me.Sts3_3_ForceAis3.valrevexDpMin = 0
        Me.Sts3_3_ForceAis3.valrevexDpName = "ForceAisPath"
        Me.Sts3_3_ForceAis3.valrevexGrpIndex = 2
        '
        'Sts3_3_Loopback3
        '
        Me.Sts3_3_Loopback3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Loopback3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Loopback3.ItemHeight = 13
        Me.Sts3_3_Loopback3.Location = New System.Drawing.Point(368, 320)
        Me.Sts3_3_Loopback3.MaxDropDownItems = 15
        Me.Sts3_3_Loopback3.Name = "Sts3_3_Loopback3"
        Me.Sts3_3_Loopback3.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_3_Loopback3.TabIndex = 135
        Me.Sts3_3_Loopback3.Text = "-"
        Me.Sts3_3_Loopback3.valrevexDisableText = True
        Me.Sts3_3_Loopback3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Loopback3.valrevexDpArrayIndex = 4
        Me.Sts3_3_Loopback3.valrevexDpMax = 0
        Me.Sts3_3_Loopback3.valrevexDpMin = 0
        Me.Sts3_3_Loopback3.valrevexDpName = "LoopbackPath"
        Me.Sts3_3_Loopback3.valrevexGrpIndex = 2
        '
        'Sts3_3_ForceAis2
        '
        Me.Sts3_3_ForceAis2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_ForceAis2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_ForceAis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_ForceAis2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_ForceAis2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_ForceAis2.ItemHeight = 13
        Me.Sts3_3_ForceAis2.Location = New System.Drawing.Point(488, 288)
        Me.Sts3_3_ForceAis2.MaxDropDownItems = 15
        Me.Sts3_3_ForceAis2.Name = "Sts3_3_ForceAis2"
        Me.Sts3_3_ForceAis2.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_3_ForceAis2.TabIndex = 129
        Me.Sts3_3_ForceAis2.Text = "-"
        Me.Sts3_3_ForceAis2.valrevexDisableText = True
        Me.Sts3_3_ForceAis2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_ForceAis2.valrevexDpArrayIndex = 3
        Me.Sts3_3_ForceAis2.valrevexDpMax = 0
        Me.Sts3_3_ForceAis2.valrevexDpMin = 0
        Me.Sts3_3_ForceAis2.valrevexDpName = "ForceAisPath"
        Me.Sts3_3_ForceAis2.valrevexGrpIndex = 2
        '
        'Sts3_3_Loopback2
        '
        Me.Sts3_3_Loopback2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Loopback2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Loopback2.ItemHeight = 13
        Me.Sts3_3_Loopback2.Location = New System.Drawing.Point(368, 288)
        Me.Sts3_3_Loopback2.MaxDropDownItems = 15
        Me.Sts3_3_Loopback2.Name = "Sts3_3_Loopback2"
        Me.Sts3_3_Loopback2.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_3_Loopback2.TabIndex = 128
        Me.Sts3_3_Loopback2.Text = "-"
        Me.Sts3_3_Loopback2.valrevexDisableText = True
        Me.Sts3_3_Loopback2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Loopback2.valrevexDpArrayIndex = 3
        Me.Sts3_3_Loopback2.valrevexDpMax = 0
        Me.Sts3_3_Loopback2.valrevexDpMin = 0
        Me.Sts3_3_Loopback2.valrevexDpName = "LoopbackPath"
        Me.Sts3_3_Loopback2.valrevexGrpIndex = 2
        '
        'Sts3_3_ForceAis1
        '
        Me.Sts3_3_ForceAis1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_ForceAis1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_ForceAis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_ForceAis1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_ForceAis1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_ForceAis1.ItemHeight = 13
        Me.Sts3_3_ForceAis1.Location = New System.Drawing.Point(488, 256)
        Me.Sts3_3_ForceAis1.MaxDropDownItems = 15
        Me.Sts3_3_ForceAis1.Name = "Sts3_3_ForceAis1"
        Me.Sts3_3_ForceAis1.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_3_ForceAis1.TabIndex = 122
        Me.Sts3_3_ForceAis1.Text = "-"
        Me.Sts3_3_ForceAis1.valrevexDisableText = True
        Me.Sts3_3_ForceAis1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_ForceAis1.valrevexDpArrayIndex = 3
        Me.Sts3_3_ForceAis1.valrevexDpMax = 0
        Me.Sts3_3_ForceAis1.valrevexDpMin = 0
        Me.Sts3_3_ForceAis1.valrevexDpName = "ForceAisPath"
        Me.Sts3_3_ForceAis1.valrevexGrpIndex = 2
        '
        'Sts3_3_Loopback1
        '
        Me.Sts3_3_Loopback1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Loopback1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Loopback1.ItemHeight = 13
        Me.Sts3_3_Loopback1.Location = New System.Drawing.Point(368, 256)
        Me.Sts3_3_Loopback1.MaxDropDownItems = 15
        Me.Sts3_3_Loopback1.Name = "Sts3_3_Loopback1"
        Me.Sts3_3_Loopback1.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_3_Loopback1.TabIndex = 121
        Me.Sts3_3_Loopback1.Text = "-"
        Me.Sts3_3_Loopback1.valrevexDisableText = True
        Me.Sts3_3_Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Loopback1.valrevexDpArrayIndex = 3
        Me.Sts3_3_Loopback1.valrevexDpMax = 0
        Me.Sts3_3_Loopback1.valrevexDpMin = 0
        Me.Sts3_3_Loopback1.valrevexDpName = "LoopbackPath"
        Me.Sts3_3_Loopback1.valrevexGrpIndex = 2
        '
        'Sts3_2_ForceAis3
        '
        Me.Sts3_2_ForceAis3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_ForceAis3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_ForceAis3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_ForceAis3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_ForceAis3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_ForceAis3.ItemHeight = 13
        Me.Sts3_2_ForceAis3.Location = New System.Drawing.Point(488, 216)
        Me.Sts3_2_ForceAis3.MaxDropDownItems = 15
        Me.Sts3_2_ForceAis3.Name = "Sts3_2_ForceAis3"
        Me.Sts3_2_ForceAis3.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_2_ForceAis3.TabIndex = 115
        Me.Sts3_2_ForceAis3.Text = "-"
        Me.Sts3_2_ForceAis3.valrevexDisableText = True
        Me.Sts3_2_ForceAis3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_ForceAis3.valrevexDpArrayIndex = 2
        Me.Sts3_2_ForceAis3.valrevexDpMax = 0
        Me.Sts3_2_ForceAis3.valrevexDpMin = 0
        Me.Sts3_2_ForceAis3.valrevexDpName = "ForceAisPath"
        Me.Sts3_2_ForceAis3.valrevexGrpIndex = 2
        '
        'Sts3_2_Loopback3
        '
        Me.Sts3_2_Loopback3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Loopback3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Loopback3.ItemHeight = 13
        Me.Sts3_2_Loopback3.Location = New System.Drawing.Point(368, 216)
        Me.Sts3_2_Loopback3.MaxDropDownItems = 15
        Me.Sts3_2_Loopback3.Name = "Sts3_2_Loopback3"
        Me.Sts3_2_Loopback3.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_2_Loopback3.TabIndex = 114
        Me.Sts3_2_Loopback3.Text = "-"
        Me.Sts3_2_Loopback3.valrevexDisableText = True
        Me.Sts3_2_Loopback3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Loopback3.valrevexDpArrayIndex = 2
        Me.Sts3_2_Loopback3.valrevexDpMax = 0
        Me.Sts3_2_Loopback3.valrevexDpMin = 0
        Me.Sts3_2_Loopback3.valrevexDpName = "LoopbackPath"
        Me.Sts3_2_Loopback3.valrevexGrpIndex = 2
        '
        'Sts3_2_ForceAis2
        '
        Me.Sts3_2_ForceAis2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_ForceAis2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_ForceAis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_ForceAis2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_ForceAis2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_ForceAis2.ItemHeight = 13
        Me.Sts3_2_ForceAis2.Location = New System.Drawing.Point(488, 184)
        Me.Sts3_2_ForceAis2.MaxDropDownItems = 15
        Me.Sts3_2_ForceAis2.Name = "Sts3_2_ForceAis2"
        Me.Sts3_2_ForceAis2.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_2_ForceAis2.TabIndex = 108
        Me.Sts3_2_ForceAis2.Text = "-"
        Me.Sts3_2_ForceAis2.valrevexDisableText = True
        Me.Sts3_2_ForceAis2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_ForceAis2.valrevexDpArrayIndex = 2
        Me.Sts3_2_ForceAis2.valrevexDpMax = 0
        Me.Sts3_2_ForceAis2.valrevexDpMin = 0
        Me.Sts3_2_ForceAis2.valrevexDpName = "ForceAisPath"
        Me.Sts3_2_ForceAis2.valrevexGrpIndex = 2
        '
        'Sts3_2_Loopback2
        '
        Me.Sts3_2_Loopback2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Loopback2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Loopback2.ItemHeight = 13
        Me.Sts3_2_Loopback2.Location = New System.Drawing.Point(368, 184)
        Me.Sts3_2_Loopback2.MaxDropDownItems = 15
        Me.Sts3_2_Loopback2.Name = "Sts3_2_Loopback2"
        Me.Sts3_2_Loopback2.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_2_Loopback2.TabIndex = 107
        Me.Sts3_2_Loopback2.Text = "-"
        Me.Sts3_2_Loopback2.valrevexDisableText = True
        Me.Sts3_2_Loopback2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Loopback2.valrevexDpArrayIndex = 2
        Me.Sts3_2_Loopback2.valrevexDpMax = 0
        Me.Sts3_2_Loopback2.valrevexDpMin = 0
        Me.Sts3_2_Loopback2.valrevexDpName = "LoopbackPath"
        Me.Sts3_2_Loopback2.valrevexGrpIndex = 2
        '
        'Sts3_2_ForceAis1
        '
        Me.Sts3_2_ForceAis1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_ForceAis1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_ForceAis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_ForceAis1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_ForceAis1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_ForceAis1.ItemHeight = 13
        Me.Sts3_2_ForceAis1.Location = New System.Drawing.Point(488, 152)
        Me.Sts3_2_ForceAis1.MaxDropDownItems = 15
        Me.Sts3_2_ForceAis1.Name = "Sts3_2_ForceAis1"
        Me.Sts3_2_ForceAis1.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_2_ForceAis1.TabIndex = 101
        Me.Sts3_2_ForceAis1.Text = "-"
        Me.Sts3_2_ForceAis1.valrevexDisableText = True
        Me.Sts3_2_ForceAis1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_ForceAis1.valrevexDpArrayIndex = 1
        Me.Sts3_2_ForceAis1.valrevexDpMax = 0
        Me.Sts3_2_ForceAis1.valrevexDpMin = 0
        Me.Sts3_2_ForceAis1.valrevexDpName = "ForceAisPath"
        Me.Sts3_2_ForceAis1.valrevexGrpIndex = 2
        '
        'Sts3_2_Loopback1
        '
        Me.Sts3_2_Loopback1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Loopback1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Loopback1.ItemHeight = 13
        Me.Sts3_2_Loopback1.Location = New System.Drawing.Point(368, 152)
        Me.Sts3_2_Loopback1.MaxDropDownItems = 15
        Me.Sts3_2_Loopback1.Name = "Sts3_2_Loopback1"
        Me.Sts3_2_Loopback1.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_2_Loopback1.TabIndex = 100
        Me.Sts3_2_Loopback1.Text = "-"
        Me.Sts3_2_Loopback1.valrevexDisableText = True
        Me.Sts3_2_Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Loopback1.valrevexDpArrayIndex = 1
        Me.Sts3_2_Loopback1.valrevexDpMax = 0
        Me.Sts3_2_Loopback1.valrevexDpMin = 0
        Me.Sts3_2_Loopback1.valrevexDpName = "LoopbackPath"
        Me.Sts3_2_Loopback1.valrevexGrpIndex = 2
        '
        'Sts3_1_ForceAis3
        '
        Me.Sts3_1_ForceAis3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_ForceAis3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_ForceAis3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_ForceAis3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_ForceAis3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_ForceAis3.ItemHeight = 13
        Me.Sts3_1_ForceAis3.Location = New System.Drawing.Point(488, 112)
        Me.Sts3_1_ForceAis3.MaxDropDownItems = 15
        Me.Sts3_1_ForceAis3.Name = "Sts3_1_ForceAis3"
        Me.Sts3_1_ForceAis3.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_1_ForceAis3.TabIndex = 94
        Me.Sts3_1_ForceAis3.Text = "-"
        Me.Sts3_1_ForceAis3.valrevexDisableText = True
        Me.Sts3_1_ForceAis3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_ForceAis3.valrevexDpArrayIndex = 1
        Me.Sts3_1_ForceAis3.valrevexDpMax = 0
        Me.Sts3_1_ForceAis3.valrevexDpMin = 0
        Me.Sts3_1_ForceAis3.valrevexDpName = "ForceAisPath"
        Me.Sts3_1_ForceAis3.valrevexGrpIndex = 2
        '
        'Sts3_1_Loopback3
        '
        Me.Sts3_1_Loopback3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Loopback3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Loopback3.ItemHeight = 13
        Me.Sts3_1_Loopback3.Location = New System.Drawing.Point(368, 112)
        Me.Sts3_1_Loopback3.MaxDropDownItems = 15
        Me.Sts3_1_Loopback3.Name = "Sts3_1_Loopback3"
        Me.Sts3_1_Loopback3.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_1_Loopback3.TabIndex = 93
        Me.Sts3_1_Loopback3.Text = "-"
        Me.Sts3_1_Loopback3.valrevexDisableText = True
        Me.Sts3_1_Loopback3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Loopback3.valrevexDpArrayIndex = 1
        Me.Sts3_1_Loopback3.valrevexDpMax = 0
        Me.Sts3_1_Loopback3.valrevexDpMin = 0
        Me.Sts3_1_Loopback3.valrevexDpName = "LoopbackPath"
        Me.Sts3_1_Loopback3.valrevexGrpIndex = 2
        '
        'Sts3_1_ForceAis2
        '
        Me.Sts3_1_ForceAis2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_ForceAis2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_ForceAis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_ForceAis2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_ForceAis2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_ForceAis2.ItemHeight = 13
        Me.Sts3_1_ForceAis2.Location = New System.Drawing.Point(488, 80)
        Me.Sts3_1_ForceAis2.MaxDropDownItems = 15
        Me.Sts3_1_ForceAis2.Name = "Sts3_1_ForceAis2"
        Me.Sts3_1_ForceAis2.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_1_ForceAis2.TabIndex = 87
        Me.Sts3_1_ForceAis2.Text = "-"
        Me.Sts3_1_ForceAis2.valrevexDisableText = True
        Me.Sts3_1_ForceAis2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_ForceAis2.valrevexDpMax = 0
        Me.Sts3_1_ForceAis2.valrevexDpMin = 0
        Me.Sts3_1_ForceAis2.valrevexDpName = "ForceAis1to4b"
        Me.Sts3_1_ForceAis2.valrevexGrpIndex = 2
        '
        'Sts3_1_Loopback2
        '
        Me.Sts3_1_Loopback2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Loopback2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Loopback2.ItemHeight = 13
        Me.Sts3_1_Loopback2.Location = New System.Drawing.Point(368, 80)
        Me.Sts3_1_Loopback2.MaxDropDownItems = 15
        Me.Sts3_1_Loopback2.Name = "Sts3_1_Loopback2"
        Me.Sts3_1_Loopback2.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_1_Loopback2.TabIndex = 86
        Me.Sts3_1_Loopback2.Text = "-"
        Me.Sts3_1_Loopback2.valrevexDisableText = True
        Me.Sts3_1_Loopback2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Loopback2.valrevexDpMax = 0
        Me.Sts3_1_Loopback2.valrevexDpMin = 0
        Me.Sts3_1_Loopback2.valrevexDpName = "LoopbackPath"
        Me.Sts3_1_Loopback2.valrevexGrpIndex = 2
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(488, 30)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(111, 12)
        Me.lblForceAis.TabIndex = 73
        Me.lblForceAis.Text = "Force AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblForceAis.valrevexDpName = "ForceAisPath"
        Me.lblForceAis.valrevexGrpIndex = 2
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(368, 30)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(112, 12)
        Me.lblLoopback.TabIndex = 72
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoopback.valrevexDpName = "LoopbackPath"
        Me.lblLoopback.valrevexGrpIndex = 2
        '
        'Sts3_1_ForceAis1
        '
        Me.Sts3_1_ForceAis1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_ForceAis1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_ForceAis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_ForceAis1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_ForceAis1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_ForceAis1.ItemHeight = 13
        Me.Sts3_1_ForceAis1.Location = New System.Drawing.Point(488, 51)
        Me.Sts3_1_ForceAis1.MaxDropDownItems = 15
        Me.Sts3_1_ForceAis1.Name = "Sts3_1_ForceAis1"
        Me.Sts3_1_ForceAis1.Size = New System.Drawing.Size(111, 21)
        Me.Sts3_1_ForceAis1.TabIndex = 80
        Me.Sts3_1_ForceAis1.Text = "-"
        Me.Sts3_1_ForceAis1.valrevexDisableText = True
        Me.Sts3_1_ForceAis1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_ForceAis1.valrevexDpMax = 0
        Me.Sts3_1_ForceAis1.valrevexDpMin = 0
        Me.Sts3_1_ForceAis1.valrevexDpName = "ForceAis1to4a"
        Me.Sts3_1_ForceAis1.valrevexGrpIndex = 2
        '
        'Sts3_1_Loopback1
        '
        Me.Sts3_1_Loopback1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Loopback1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Loopback1.ItemHeight = 13
        Me.Sts3_1_Loopback1.Location = New System.Drawing.Point(368, 51)
        Me.Sts3_1_Loopback1.MaxDropDownItems = 15
        Me.Sts3_1_Loopback1.Name = "Sts3_1_Loopback1"
        Me.Sts3_1_Loopback1.Size = New System.Drawing.Size(112, 21)
        Me.Sts3_1_Loopback1.TabIndex = 79
        Me.Sts3_1_Loopback1.Text = "-"
        Me.Sts3_1_Loopback1.valrevexDisableText = True
        Me.Sts3_1_Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Loopback1.valrevexDpMax = 0
        Me.Sts3_1_Loopback1.valrevexDpMin = 0
        Me.Sts3_1_Loopback1.valrevexDpName = "LoopbackPath"
        Me.Sts3_1_Loopback1.valrevexGrpIndex = 2
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(600, 2)
        Me.Label43.TabIndex = 164
        '
        'Sts3_4_Sts_1Type3
        '
        Me.Sts3_4_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type3.ItemHeight = 13
        Me.Sts3_4_Sts_1Type3.Location = New System.Drawing.Point(280, 424)
        Me.Sts3_4_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type3.Name = "Sts3_4_Sts_1Type3"
        Me.Sts3_4_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type3.TabIndex = 155
        Me.Sts3_4_Sts_1Type3.Text = "-"
        Me.Sts3_4_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type3.valrevexDpName = "Sts1Type12"
        Me.Sts3_4_Sts_1Type3.valrevexGrpIndex = 2
        '
        'Sts3_4_Sts_1Type2
        '
        Me.Sts3_4_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type2.ItemHeight = 13
        Me.Sts3_4_Sts_1Type2.Location = New System.Drawing.Point(280, 392)
        Me.Sts3_4_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type2.Name = "Sts3_4_Sts_1Type2"
        Me.Sts3_4_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type2.TabIndex = 148
        Me.Sts3_4_Sts_1Type2.Text = "-"
        Me.Sts3_4_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type2.valrevexDpName = "Sts1Type11"
        Me.Sts3_4_Sts_1Type2.valrevexGrpIndex = 2
        '
        'Sts3_4_Sts_1Type1
        '
        Me.Sts3_4_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type1.ItemHeight = 13
        Me.Sts3_4_Sts_1Type1.Location = New System.Drawing.Point(280, 360)
        Me.Sts3_4_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type1.Name = "Sts3_4_Sts_1Type1"
        Me.Sts3_4_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type1.TabIndex = 141
        Me.Sts3_4_Sts_1Type1.Text = "-"
        Me.Sts3_4_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type1.valrevexDpName = "Sts1Type10"
        Me.Sts3_4_Sts_1Type1.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type3
        '
        Me.Sts3_3_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type3.ItemHeight = 13
        Me.Sts3_3_Sts_1Type3.Location = New System.Drawing.Point(280, 320)
        Me.Sts3_3_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type3.Name = "Sts3_3_Sts_1Type3"
        Me.Sts3_3_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type3.TabIndex = 134
        Me.Sts3_3_Sts_1Type3.Text = "-"
        Me.Sts3_3_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type3.valrevexDpName = "Sts1Type9"
        Me.Sts3_3_Sts_1Type3.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type2
        '
        Me.Sts3_3_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type2.ItemHeight = 13
        Me.Sts3_3_Sts_1Type2.Location = New System.Drawing.Point(280, 288)
        Me.Sts3_3_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type2.Name = "Sts3_3_Sts_1Type2"
        Me.Sts3_3_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type2.TabIndex = 127
        Me.Sts3_3_Sts_1Type2.Text = "-"
        Me.Sts3_3_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type2.valrevexDpName = "Sts1Type8"
        Me.Sts3_3_Sts_1Type2.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type1
        '
        Me.Sts3_3_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type1.ItemHeight = 13
        Me.Sts3_3_Sts_1Type1.Location = New System.Drawing.Point(280, 256)
        Me.Sts3_3_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type1.Name = "Sts3_3_Sts_1Type1"
        Me.Sts3_3_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type1.TabIndex = 120
        Me.Sts3_3_Sts_1Type1.Text = "-"
        Me.Sts3_3_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type1.valrevexDpName = "Sts1Type7"
        Me.Sts3_3_Sts_1Type1.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type3
        '
        Me.Sts3_2_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type3.ItemHeight = 13
        Me.Sts3_2_Sts_1Type3.Location = New System.Drawing.Point(280, 216)
        Me.Sts3_2_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type3.Name = "Sts3_2_Sts_1Type3"
        Me.Sts3_2_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type3.TabIndex = 113
        Me.Sts3_2_Sts_1Type3.Text = "-"
        Me.Sts3_2_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type3.valrevexDpName = "Sts1Type6"
        Me.Sts3_2_Sts_1Type3.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type2
        '
        Me.Sts3_2_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type2.ItemHeight = 13
        Me.Sts3_2_Sts_1Type2.Location = New System.Drawing.Point(280, 184)
        Me.Sts3_2_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type2.Name = "Sts3_2_Sts_1Type2"
        Me.Sts3_2_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type2.TabIndex = 106
        Me.Sts3_2_Sts_1Type2.Text = "-"
        Me.Sts3_2_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type2.valrevexDpName = "Sts1Type5"
        Me.Sts3_2_Sts_1Type2.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type1
        '
        Me.Sts3_2_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type1.ItemHeight = 13
        Me.Sts3_2_Sts_1Type1.Location = New System.Drawing.Point(280, 152)
        Me.Sts3_2_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type1.Name = "Sts3_2_Sts_1Type1"
        Me.Sts3_2_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type1.TabIndex = 99
        Me.Sts3_2_Sts_1Type1.Text = "-"
        Me.Sts3_2_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type1.valrevexDpName = "Sts1Type4"
        Me.Sts3_2_Sts_1Type1.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type3
        '
        Me.Sts3_1_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type3.ItemHeight = 13
        Me.Sts3_1_Sts_1Type3.Location = New System.Drawing.Point(280, 112)
        Me.Sts3_1_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type3.Name = "Sts3_1_Sts_1Type3"
        Me.Sts3_1_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type3.TabIndex = 92
        Me.Sts3_1_Sts_1Type3.Text = "-"
        Me.Sts3_1_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type3.valrevexDpName = "Sts1Type3"
        Me.Sts3_1_Sts_1Type3.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type2
        '
        Me.Sts3_1_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type2.ItemHeight = 13
        Me.Sts3_1_Sts_1Type2.Location = New System.Drawing.Point(280, 80)
        Me.Sts3_1_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type2.Name = "Sts3_1_Sts_1Type2"
        Me.Sts3_1_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type2.TabIndex = 85
        Me.Sts3_1_Sts_1Type2.Text = "-"
        Me.Sts3_1_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type2.valrevexDpName = "Sts1Type2"
        Me.Sts3_1_Sts_1Type2.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type1
        '
        Me.Sts3_1_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type1.ItemHeight = 13
        Me.Sts3_1_Sts_1Type1.Location = New System.Drawing.Point(280, 51)
        Me.Sts3_1_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type1.Name = "Sts3_1_Sts_1Type1"
        Me.Sts3_1_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type1.TabIndex = 78
        Me.Sts3_1_Sts_1Type1.Text = "-"
        Me.Sts3_1_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type1.valrevexDpName = "Sts1Type1"
        Me.Sts3_1_Sts_1Type1.valrevexGrpIndex = 2
        '
        'Sts3_4_Sts_1Type3lbl
        '
        Me.Sts3_4_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type3lbl.Location = New System.Drawing.Point(280, 424)
        Me.Sts3_4_Sts_1Type3lbl.Name = "Sts3_4_Sts_1Type3lbl"
        Me.Sts3_4_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type3lbl.TabIndex = 185
        Me.Sts3_4_Sts_1Type3lbl.Text = "-"
        Me.Sts3_4_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type3lbl.valrevexGrpIndex = 2
        '
        'Sts3_4_Sts_1Type2lbl
        '
        Me.Sts3_4_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type2lbl.Location = New System.Drawing.Point(280, 392)
        Me.Sts3_4_Sts_1Type2lbl.Name = "Sts3_4_Sts_1Type2lbl"
        Me.Sts3_4_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type2lbl.TabIndex = 184
        Me.Sts3_4_Sts_1Type2lbl.Text = "-"
        Me.Sts3_4_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type2lbl.valrevexGrpIndex = 2
        '
        'Sts3_4_Sts_1Type1lbl
        '
        Me.Sts3_4_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type1lbl.Location = New System.Drawing.Point(280, 360)
        Me.Sts3_4_Sts_1Type1lbl.Name = "Sts3_4_Sts_1Type1lbl"
        Me.Sts3_4_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type1lbl.TabIndex = 183
        Me.Sts3_4_Sts_1Type1lbl.Text = "-"
        Me.Sts3_4_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type1lbl.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type3lbl
        '
        Me.Sts3_3_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type3lbl.Location = New System.Drawing.Point(280, 320)
        Me.Sts3_3_Sts_1Type3lbl.Name = "Sts3_3_Sts_1Type3lbl"
        Me.Sts3_3_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type3lbl.TabIndex = 182
        Me.Sts3_3_Sts_1Type3lbl.Text = "-"
        Me.Sts3_3_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type3lbl.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type2lbl
        '
        Me.Sts3_3_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type2lbl.Location = New System.Drawing.Point(280, 288)
        Me.Sts3_3_Sts_1Type2lbl.Name = "Sts3_3_Sts_1Type2lbl"
        Me.Sts3_3_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type2lbl.TabIndex = 181
        Me.Sts3_3_Sts_1Type2lbl.Text = "-"
        Me.Sts3_3_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type2lbl.valrevexGrpIndex = 2
        '
        'Sts3_3_Sts_1Type1lbl
        '
        Me.Sts3_3_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type1lbl.Location = New System.Drawing.Point(280, 256)
        Me.Sts3_3_Sts_1Type1lbl.Name = "Sts3_3_Sts_1Type1lbl"
        Me.Sts3_3_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type1lbl.TabIndex = 180
        Me.Sts3_3_Sts_1Type1lbl.Text = "-"
        Me.Sts3_3_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type1lbl.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type3lbl
        '
        Me.Sts3_2_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type3lbl.Location = New System.Drawing.Point(280, 216)
        Me.Sts3_2_Sts_1Type3lbl.Name = "Sts3_2_Sts_1Type3lbl"
        Me.Sts3_2_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type3lbl.TabIndex = 179
        Me.Sts3_2_Sts_1Type3lbl.Text = "-"
        Me.Sts3_2_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type3lbl.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type2lbl
        '
        Me.Sts3_2_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type2lbl.Location = New System.Drawing.Point(280, 184)
        Me.Sts3_2_Sts_1Type2lbl.Name = "Sts3_2_Sts_1Type2lbl"
        Me.Sts3_2_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type2lbl.TabIndex = 178
        Me.Sts3_2_Sts_1Type2lbl.Text = "-"
        Me.Sts3_2_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type2lbl.valrevexGrpIndex = 2
        '
        'Sts3_2_Sts_1Type1lbl
        '
        Me.Sts3_2_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type1lbl.Location = New System.Drawing.Point(280, 152)
        Me.Sts3_2_Sts_1Type1lbl.Name = "Sts3_2_Sts_1Type1lbl"
        Me.Sts3_2_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type1lbl.TabIndex = 177
        Me.Sts3_2_Sts_1Type1lbl.Text = "-"
        Me.Sts3_2_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type1lbl.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type3lbl
        '
        Me.Sts3_1_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type3lbl.Location = New System.Drawing.Point(280, 112)
        Me.Sts3_1_Sts_1Type3lbl.Name = "Sts3_1_Sts_1Type3lbl"
        Me.Sts3_1_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type3lbl.TabIndex = 176
        Me.Sts3_1_Sts_1Type3lbl.Text = "-"
        Me.Sts3_1_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type3lbl.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type2lbl
        '
        Me.Sts3_1_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type2lbl.Location = New System.Drawing.Point(280, 80)
        Me.Sts3_1_Sts_1Type2lbl.Name = "Sts3_1_Sts_1Type2lbl"
        Me.Sts3_1_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type2lbl.TabIndex = 175
        Me.Sts3_1_Sts_1Type2lbl.Text = "-"
        Me.Sts3_1_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type2lbl.valrevexGrpIndex = 2
        '
        'Sts3_1_Sts_1Type1lbl
        '
        Me.Sts3_1_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type1lbl.Location = New System.Drawing.Point(280, 51)
        Me.Sts3_1_Sts_1Type1lbl.Name = "Sts3_1_Sts_1Type1lbl"
        Me.Sts3_1_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type1lbl.TabIndex = 174
        Me.Sts3_1_Sts_1Type1lbl.Text = "-"
        Me.Sts3_1_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type1lbl.valrevexGrpIndex = 2
        '
        'StsContainer
        '
        Me.Controls.Add(Me.grpSTS1)
        Me.Name = "StsContainer"
        Me.Size = New System.Drawing.Size(617, 457)
        Me.grpSTS1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
