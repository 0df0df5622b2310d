Partial Public Class E1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LocCntS
        '
        Me.LocCntS.ForeColor = System.Drawing.Color.Black
        Me.LocCntS.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntS.Location = New System.Drawing.Point(150, 201)
        Me.LocCntS.Name = "LocCntS"
        Me.LocCntS.Size = New System.Drawing.Size(39, 18)
        Me.LocCntS.TabIndex = 52
        Me.LocCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS.valrevexDisableBackColor = False
        Me.LocCntS.valrevexDisableText = False
        Me.LocCntS.valrevexDpName = "Bip2Count"
        Me.LocCntS.valrevexGrpIndex = 1
        '
        'FarBerP
        '
        Me.FarBerP.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerP.ForeColor = System.Drawing.Color.Black
        Me.FarBerP.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerP.Location = New System.Drawing.Point(386, 240)
        Me.FarBerP.Name = "FarBerP"
        Me.FarBerP.Size = New System.Drawing.Size(55, 18)
        Me.FarBerP.TabIndex = 71
        Me.FarBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerP.valrevexDisableBackColor = False
        Me.FarBerP.valrevexDisableText = False
        Me.FarBerP.valrevexDpArrayIndex = 3
        Me.FarBerP.valrevexDpName = "Bip2Feber"
        Me.FarBerP.valrevexGrpIndex = 1
        '
        'FarBerQ
        '
        Me.FarBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerQ.ForeColor = System.Drawing.Color.Black
        Me.FarBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerQ.Location = New System.Drawing.Point(289, 240)
        Me.FarBerQ.Name = "FarBerQ"
        Me.FarBerQ.Size = New System.Drawing.Size(55, 18)
        Me.FarBerQ.TabIndex = 69
        Me.FarBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerQ.valrevexDisableBackColor = False
        Me.FarBerQ.valrevexDisableText = False
        Me.FarBerQ.valrevexDpArrayIndex = 2
        Me.FarBerQ.valrevexDpName = "Bip2Feber"
        Me.FarBerQ.valrevexGrpIndex = 1
        '
        'FarBerR
        '
        Me.FarBerR.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR.ForeColor = System.Drawing.Color.Black
        Me.FarBerR.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerR.Location = New System.Drawing.Point(192, 240)
        Me.FarBerR.Name = "FarBerR"
        Me.FarBerR.Size = New System.Drawing.Size(55, 18)
        Me.FarBerR.TabIndex = 67
        Me.FarBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR.valrevexDisableBackColor = False
        Me.FarBerR.valrevexDisableText = False
        Me.FarBerR.valrevexDpArrayIndex = 1
        Me.FarBerR.valrevexDpName = "Bip2Feber"
        Me.FarBerR.valrevexGrpIndex = 1
        '
        'FarBerS
        '
        Me.FarBerS.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerS.ForeColor = System.Drawing.Color.Black
        Me.FarBerS.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerS.Location = New System.Drawing.Point(95, 240)
        Me.FarBerS.Name = "FarBerS"
        Me.FarBerS.Size = New System.Drawing.Size(55, 18)
        Me.FarBerS.TabIndex = 65
        Me.FarBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS.valrevexDisableBackColor = False
        Me.FarBerS.valrevexDisableText = False
        Me.FarBerS.valrevexDpName = "Bip2Feber"
        Me.FarBerS.valrevexGrpIndex = 1
        '
        'LocBerP
        '
        Me.LocBerP.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerP.ForeColor = System.Drawing.Color.Black
        Me.LocBerP.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerP.Location = New System.Drawing.Point(386, 201)
        Me.LocBerP.Name = "LocBerP"
        Me.LocBerP.Size = New System.Drawing.Size(55, 18)
        Me.LocBerP.TabIndex = 57
        Me.LocBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerP.valrevexDisableBackColor = False
        Me.LocBerP.valrevexDisableText = False
        Me.LocBerP.valrevexDpArrayIndex = 3
        Me.LocBerP.valrevexDpName = "Bip2Ber"
        Me.LocBerP.valrevexGrpIndex = 1
        '
        'LocBerQ
        '
        Me.LocBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerQ.Location = New System.Drawing.Point(289, 201)
        Me.LocBerQ.Name = "LocBerQ"
        Me.LocBerQ.Size = New System.Drawing.Size(55, 18)
        Me.LocBerQ.TabIndex = 55
        Me.LocBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ.valrevexDisableBackColor = False
        Me.LocBerQ.valrevexDisableText = False
        Me.LocBerQ.valrevexDpArrayIndex = 2
        Me.LocBerQ.valrevexDpName = "Bip2Ber"
        Me.LocBerQ.valrevexGrpIndex = 1
        '
        'LocBerR
        '
        Me.LocBerR.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR.ForeColor = System.Drawing.Color.Black
        Me.LocBerR.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerR.Location = New System.Drawing.Point(192, 201)
        Me.LocBerR.Name = "LocBerR"
        Me.LocBerR.Size = New System.Drawing.Size(55, 18)
        Me.LocBerR.TabIndex = 53
        Me.LocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR.valrevexDisableBackColor = False
        Me.LocBerR.valrevexDisableText = False
        Me.LocBerR.valrevexDpArrayIndex = 1
        Me.LocBerR.valrevexDpName = "Bip2Ber"
        Me.LocBerR.valrevexGrpIndex = 1
        '
        'LocBerS
        '
        Me.LocBerS.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS.ForeColor = System.Drawing.Color.Black
        Me.LocBerS.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerS.Location = New System.Drawing.Point(95, 201)
        Me.LocBerS.Name = "LocBerS"
        Me.LocBerS.Size = New System.Drawing.Size(55, 18)
        Me.LocBerS.TabIndex = 51
        Me.LocBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS.valrevexDisableBackColor = False
        Me.LocBerS.valrevexDisableText = False
        Me.LocBerS.valrevexDpName = "Bip2Ber"
        Me.LocBerS.valrevexGrpIndex = 1
        '
        'VtP
        '
        Me.VtP.BackColor = System.Drawing.SystemColors.Control
        Me.VtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtP.ForeColor = System.Drawing.Color.Black
        Me.VtP.FormatToType = valrevexLabel.FormatType.None
        Me.VtP.Location = New System.Drawing.Point(386, 60)
        Me.VtP.Name = "VtP"
        Me.VtP.Size = New System.Drawing.Size(94, 18)
        Me.VtP.TabIndex = 19
        Me.VtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtP.valrevexDisableBackColor = False
        Me.VtP.valrevexDisableText = False
        Me.VtP.valrevexDpArrayIndex = 3
        Me.VtP.valrevexDpName = "JvtVt"
        Me.VtP.valrevexGrpIndex = 1
        '
        'VtQ
        '
        Me.VtQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtQ.ForeColor = System.Drawing.Color.Black
        Me.VtQ.FormatToType = valrevexLabel.FormatType.None
        Me.VtQ.Location = New System.Drawing.Point(289, 60)
        Me.VtQ.Name = "VtQ"
        Me.VtQ.Size = New System.Drawing.Size(94, 18)
        Me.VtQ.TabIndex = 18
        Me.VtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtQ.valrevexDisableBackColor = False
        Me.VtQ.valrevexDisableText = False
        Me.VtQ.valrevexDpArrayIndex = 2
        Me.VtQ.valrevexDpName = "JvtVt"
        Me.VtQ.valrevexGrpIndex = 1
        '
        'VtR
        '
        Me.VtR.BackColor = System.Drawing.SystemColors.Control
        Me.VtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtR.ForeColor = System.Drawing.Color.Black
        Me.VtR.FormatToType = valrevexLabel.FormatType.None
        Me.VtR.Location = New System.Drawing.Point(192, 60)
        Me.VtR.Name = "VtR"
        Me.VtR.Size = New System.Drawing.Size(94, 18)
        Me.VtR.TabIndex = 17
        Me.VtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtR.valrevexDisableBackColor = False
        Me.VtR.valrevexDisableText = False
        Me.VtR.valrevexDpArrayIndex = 1
        Me.VtR.valrevexDpName = "JvtVt"
        Me.VtR.valrevexGrpIndex = 1
        '
        'VtS
        '
        Me.VtS.BackColor = System.Drawing.SystemColors.Control
        Me.VtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtS.ForeColor = System.Drawing.Color.Black
        Me.VtS.FormatToType = valrevexLabel.FormatType.None
        Me.VtS.Location = New System.Drawing.Point(95, 60)
        Me.VtS.Name = "VtS"
        Me.VtS.Size = New System.Drawing.Size(94, 18)
        Me.VtS.TabIndex = 16
        Me.VtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtS.valrevexDisableBackColor = False
        Me.VtS.valrevexDisableText = False
        Me.VtS.valrevexDpName = "JvtVt"
        Me.VtS.valrevexGrpIndex = 1
        '
        'StatusP
        '
        Me.StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusP.ForeColor = System.Drawing.Color.Black
        Me.StatusP.FormatToType = valrevexLabel.FormatType.None
        Me.StatusP.Location = New System.Drawing.Point(386, 24)
        Me.StatusP.Name = "StatusP"
        Me.StatusP.Size = New System.Drawing.Size(94, 18)
        Me.StatusP.TabIndex = 9
        Me.StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusP.valrevexDisableBackColor = False
        Me.StatusP.valrevexDisableText = False
        Me.StatusP.valrevexDpArrayIndex = 3
        Me.StatusP.valrevexDpName = "JvtStatus"
        Me.StatusP.valrevexGrpIndex = 1
        '
        'StatusQ
        '
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusQ.ForeColor = System.Drawing.Color.Black
        Me.StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.StatusQ.Location = New System.Drawing.Point(289, 24)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(94, 18)
        Me.StatusQ.TabIndex = 8
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpArrayIndex = 2
        Me.StatusQ.valrevexDpName = "JvtStatus"
        Me.StatusQ.valrevexGrpIndex = 1
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.StatusR.Location = New System.Drawing.Point(192, 24)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(94, 18)
        Me.StatusR.TabIndex = 7
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = 1
        Me.StatusR.valrevexDpName = "JvtStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.StatusS.Location = New System.Drawing.Point(95, 24)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(94, 18)
        Me.StatusS.TabIndex = 6
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "JvtStatus"
        Me.StatusS.valrevexGrpIndex = 1
        '
        'PriorityP
        '
        Me.PriorityP.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityP.ForeColor = System.Drawing.Color.Black
        Me.PriorityP.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityP.ItemHeight = 13
        Me.PriorityP.Location = New System.Drawing.Point(386, 99)
        Me.PriorityP.MaxDropDownItems = 15
        Me.PriorityP.Name = "PriorityP"
        Me.PriorityP.Size = New System.Drawing.Size(94, 21)
        Me.PriorityP.TabIndex = 29
        Me.PriorityP.valrevexDisableText = False
        Me.PriorityP.valrevexDpAdditionalValue = ""
        Me.PriorityP.valrevexDpArrayIndex = 3
        Me.PriorityP.valrevexDpMax = CType(0, Long)
        Me.PriorityP.valrevexDpMin = CType(0, Long)
        Me.PriorityP.valrevexDpName = "JvtPriority"
        Me.PriorityP.valrevexGrpIndex = 1
        '
        'SoyP
        '
        Me.SoyP.BackColor = System.Drawing.SystemColors.Window
        Me.SoyP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyP.ForeColor = System.Drawing.Color.Black
        Me.SoyP.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyP.ItemHeight = 13
        Me.SoyP.Location = New System.Drawing.Point(386, 120)
        Me.SoyP.MaxDropDownItems = 15
        Me.SoyP.Name = "SoyP"
        Me.SoyP.Size = New System.Drawing.Size(94, 21)
        Me.SoyP.TabIndex = 34
        Me.SoyP.valrevexDisableText = False
        Me.SoyP.valrevexDpAdditionalValue = ""
        Me.SoyP.valrevexDpArrayIndex = 3
        Me.SoyP.valrevexDpMax = CType(0, Long)
        Me.SoyP.valrevexDpMin = CType(0, Long)
        Me.SoyP.valrevexDpName = "JvtSOY"
        Me.SoyP.valrevexGrpIndex = 1
        '
        'ForceP
        '
        Me.ForceP.BackColor = System.Drawing.SystemColors.Window
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = 13
        Me.ForceP.Location = New System.Drawing.Point(386, 141)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(94, 21)
        Me.ForceP.TabIndex = 39
        Me.ForceP.valrevexDisableText = False
        Me.ForceP.valrevexDpAdditionalValue = "-"
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = CType(0, Long)
        Me.ForceP.valrevexDpMin = CType(0, Long)
        Me.ForceP.valrevexDpName = "JvtForce"
        Me.ForceP.valrevexGrpIndex = 1
        '
        'XmtByteP
        '
        Me.XmtByteP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByteP.ItemHeight = 13
        Me.XmtByteP.Location = New System.Drawing.Point(386, 162)
        Me.XmtByteP.MaxDropDownItems = 20
        Me.XmtByteP.Name = "XmtByteP"
        Me.XmtByteP.Size = New System.Drawing.Size(94, 21)
        Me.XmtByteP.TabIndex = 44
        Me.XmtByteP.valrevexDisabledText = "-"
        Me.XmtByteP.valrevexDisableText = False
        Me.XmtByteP.vcidpArrayIndex = 3
        Me.XmtByteP.vcidpEnableArrayIndex = 3
        Me.XmtByteP.vcidpEnableName = "JvtXmtTest"
        Me.XmtByteP.vcidpName = "JvtXmtByte"
        Me.XmtByteP.valrevexGrpIndex = 1
        '
        'ThreshP
        '
        Me.ThreshP.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshP.ForeColor = System.Drawing.Color.Black
        Me.ThreshP.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshP.ItemHeight = 13
        Me.ThreshP.Location = New System.Drawing.Point(386, 219)
        Me.ThreshP.MaxDropDownItems = 15
        Me.ThreshP.Name = "ThreshP"
        Me.ThreshP.Size = New System.Drawing.Size(94, 21)
        Me.ThreshP.TabIndex = 63
        Me.ThreshP.valrevexDisableText = False
        Me.ThreshP.valrevexDpAdditionalValue = "-"
        Me.ThreshP.valrevexDpArrayIndex = 3
        Me.ThreshP.valrevexDpMax = CType(0, Long)
        Me.ThreshP.valrevexDpMin = CType(0, Long)
        Me.ThreshP.valrevexDpName = "Bip2Threshold"
        Me.ThreshP.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 240)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(88, 18)
        Me.lblFarBer.TabIndex = 64
        Me.lblFarBer.Text = "Far BER/Count"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 183)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(88, 18)
        Me.lblRTest.TabIndex = 45
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvByte"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 120)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(88, 21)
        Me.lblSoy.TabIndex = 30
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblVt
        '
        Me.lblVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVt.Location = New System.Drawing.Point(6, 60)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(88, 18)
        Me.lblVt.TabIndex = 15
        Me.lblVt.Text = "TU-12#"
        Me.lblVt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVt.valrevexDpName = "JvtVt"
        Me.lblVt.valrevexGrpIndex = 1
        '
        'lblJvtP
        '
        Me.lblJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtP.Location = New System.Drawing.Point(386, 11)
        Me.lblJvtP.Name = "lblJvtP"
        Me.lblJvtP.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtP.TabIndex = 4
        Me.lblJvtP.Text = "E1-P"
        Me.lblJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtQ.Location = New System.Drawing.Point(289, 11)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtQ.TabIndex = 3
        Me.lblJvtQ.Text = "E1-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtR.Location = New System.Drawing.Point(192, 11)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtR.TabIndex = 2
        Me.lblJvtR.Text = "E1-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtS.Location = New System.Drawing.Point(95, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtS.TabIndex = 1
        Me.lblJvtS.Text = "E1-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutputP
        '
        Me.OutputP.BackColor = System.Drawing.SystemColors.Control
        Me.OutputP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputP.ForeColor = System.Drawing.Color.Black
        Me.OutputP.FormatToType = valrevexLabel.FormatType.None
        Me.OutputP.Location = New System.Drawing.Point(386, 42)
        Me.OutputP.Name = "OutputP"
        Me.OutputP.Size = New System.Drawing.Size(94, 18)
        Me.OutputP.TabIndex = 14
        Me.OutputP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputP.valrevexDisableBackColor = False
        Me.OutputP.valrevexDisableText = False
        Me.OutputP.valrevexDpArrayIndex = 3
        Me.OutputP.valrevexDpName = "JvtOnline"
        Me.OutputP.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(289, 219)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(94, 21)
        Me.ThreshQ.TabIndex = 62
        Me.ThreshQ.valrevexDisableText = False
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpArrayIndex = 2
        Me.ThreshQ.valrevexDpMax = CType(0, Long)
        Me.ThreshQ.valrevexDpMin = CType(0, Long)
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = valrevexLabel.FormatType.None
        Me.OutputQ.Location = New System.Drawing.Point(289, 42)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(94, 18)
        Me.OutputQ.TabIndex = 13
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpArrayIndex = 2
        Me.OutputQ.valrevexDpName = "JvtOnline"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(289, 99)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(94, 21)
        Me.PriorityQ.TabIndex = 28
        Me.PriorityQ.valrevexDisableText = False
        Me.PriorityQ.valrevexDpAdditionalValue = ""
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = CType(0, Long)
        Me.PriorityQ.valrevexDpMin = CType(0, Long)
        Me.PriorityQ.valrevexDpName = "JvtPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(192, 219)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(94, 21)
        Me.ThreshR.TabIndex = 61
        Me.ThreshR.valrevexDisableText = False
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpArrayIndex = 1
        Me.ThreshR.valrevexDpMax = CType(0, Long)
        Me.ThreshR.valrevexDpMin = CType(0, Long)
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = valrevexLabel.FormatType.None
        Me.OutputR.Location = New System.Drawing.Point(192, 42)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(94, 18)
        Me.OutputR.TabIndex = 12
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpArrayIndex = 1
        Me.OutputR.valrevexDpName = "JvtOnline"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(192, 99)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(94, 21)
        Me.PriorityR.TabIndex = 27
        Me.PriorityR.valrevexDisableText = False
        Me.PriorityR.valrevexDpAdditionalValue = ""
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = CType(0, Long)
        Me.PriorityR.valrevexDpMin = CType(0, Long)
        Me.PriorityR.valrevexDpName = "JvtPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 141)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(88, 21)
        Me.lblForce.TabIndex = 35
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(6, 78)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(88, 21)
        Me.lblJvtSlot.TabIndex = 20
        Me.lblJvtSlot.Text = "TIFport Slot"
        Me.lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtSlot.valrevexDpName = "JvtSlot"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'ThreshS
        '
        Me.ThreshS.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshS.ForeColor = System.Drawing.Color.Black
        Me.ThreshS.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshS.ItemHeight = 13
        Me.ThreshS.Location = New System.Drawing.Point(95, 219)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(94, 21)
        Me.ThreshS.TabIndex = 60
        Me.ThreshS.valrevexDisableText = False
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = CType(0, Long)
        Me.ThreshS.valrevexDpMin = CType(0, Long)
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = valrevexLabel.FormatType.None
        Me.OutputS.Location = New System.Drawing.Point(95, 42)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(94, 18)
        Me.OutputS.TabIndex = 11
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "JvtOnline"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 219)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(88, 21)
        Me.lblThreshold.TabIndex = 59
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(6, 201)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(88, 18)
        Me.lblLocBer.TabIndex = 50
        Me.lblLocBer.Text = "BER/CV Count"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 24)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 18)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 42)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(88, 18)
        Me.lblOutput.TabIndex = 10
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "JvtOnline"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(6, 162)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(88, 21)
        Me.lblXTest.TabIndex = 40
        Me.lblXTest.Text = "Xmt Test Byte"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTest.valrevexDpName = "JvtXmtByte"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 99)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(88, 21)
        Me.lblPriority.TabIndex = 25
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "JvtPriority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(95, 99)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(94, 21)
        Me.PriorityS.TabIndex = 26
        Me.PriorityS.valrevexDisableText = False
        Me.PriorityS.valrevexDpAdditionalValue = ""
        Me.PriorityS.valrevexDpMax = CType(0, Long)
        Me.PriorityS.valrevexDpMin = CType(0, Long)
        Me.PriorityS.valrevexDpName = "JvtPriority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Window
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyS.ItemHeight = 13
        Me.SoyS.Location = New System.Drawing.Point(95, 120)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(94, 21)
        Me.SoyS.TabIndex = 31
        Me.SoyS.valrevexDisableText = False
        Me.SoyS.valrevexDpAdditionalValue = ""
        Me.SoyS.valrevexDpMax = CType(0, Long)
        Me.SoyS.valrevexDpMin = CType(0, Long)
        Me.SoyS.valrevexDpName = "JvtSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Window
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyR.ItemHeight = 13
        Me.SoyR.Location = New System.Drawing.Point(192, 120)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(94, 21)
        Me.SoyR.TabIndex = 32
        Me.SoyR.valrevexDisableText = False
        Me.SoyR.valrevexDpAdditionalValue = ""
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = CType(0, Long)
        Me.SoyR.valrevexDpMin = CType(0, Long)
        Me.SoyR.valrevexDpName = "JvtSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Window
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyQ.ItemHeight = 13
        Me.SoyQ.Location = New System.Drawing.Point(289, 120)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(94, 21)
        Me.SoyQ.TabIndex = 33
        Me.SoyQ.valrevexDisableText = False
        Me.SoyQ.valrevexDpAdditionalValue = ""
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = CType(0, Long)
        Me.SoyQ.valrevexDpMin = CType(0, Long)
        Me.SoyQ.valrevexDpName = "JvtSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'ForceS
        '
        Me.ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(95, 141)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(94, 21)
        Me.ForceS.TabIndex = 36
        Me.ForceS.valrevexDisableText = False
        Me.ForceS.valrevexDpAdditionalValue = "-"
        Me.ForceS.valrevexDpMax = CType(0, Long)
        Me.ForceS.valrevexDpMin = CType(0, Long)
        Me.ForceS.valrevexDpName = "JvtForce"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    End Sub

End Class
