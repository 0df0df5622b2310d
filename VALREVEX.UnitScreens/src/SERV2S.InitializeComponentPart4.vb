Option Strict On
Imports ValrevexControls


Partial Public Class SERV2S
    Inherits UnitBaseControl

#Region "Windows Form Designer generated code "
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'ExtInput4
        '
        Me.ExtInput4.TabIndex = 82
        Me.ExtInput4.Text = "-"
        Me.ExtInput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput4.valrevexDisableBackColor = False
        Me.ExtInput4.valrevexDisableText = False
        Me.ExtInput4.valrevexDpArrayIndex = 3
        Me.ExtInput4.valrevexDpName = "External Input"
        Me.ExtInput4.valrevexGrpIndex = 1
        '
        'lblInputContact4
        '
        Me.lblInputContact4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact4.Location = New System.Drawing.Point(5, 116)
        Me.lblInputContact4.Name = "lblInputContact4"
        Me.lblInputContact4.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact4.TabIndex = 80
        Me.lblInputContact4.Text = "#4"
        Me.lblInputContact4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias4
        '
        Me.Alias4.BackColor = System.Drawing.SystemColors.Window
        Me.Alias4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias4.ForeColor = System.Drawing.Color.Black
        Me.Alias4.Location = New System.Drawing.Point(31, 116)
        Me.Alias4.MaxLength = 20
        Me.Alias4.Name = "Alias4"
        Me.Alias4.Size = New System.Drawing.Size(90, 20)
        Me.Alias4.TabIndex = 81
        Me.Alias4.valrevexDisableText = False
        Me.Alias4.valrevexDpArrayIndex = 3
        Me.Alias4.valrevexDpName = "Input Contact Alias"
        Me.Alias4.valrevexGrpIndex = 1
        '
        'NMSAlert3
        '
        Me.NMSAlert3.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert3.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert3.Location = New System.Drawing.Point(317, 92)
        Me.NMSAlert3.Name = "NMSAlert3"
        Me.NMSAlert3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert3.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert3.TabIndex = 79
        Me.NMSAlert3.UseVisualStyleBackColor = False
        Me.NMSAlert3.valrevexAllowCheckedWhenDisabled = False
        Me.NMSAlert3.valrevexDisableBackColor = False
        Me.NMSAlert3.valrevexDisableText = False
        Me.NMSAlert3.valrevexDpArrayIndex = 2
        Me.NMSAlert3.valrevexDpName = "NMS Alert"
        Me.NMSAlert3.valrevexGrpIndex = 1
        '
        'Invert3
        '
        Me.Invert3.BackColor = System.Drawing.SystemColors.Window
        Me.Invert3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert3.ForeColor = System.Drawing.Color.Black
        Me.Invert3.Location = New System.Drawing.Point(209, 92)
        Me.Invert3.Name = "Invert3"
        Me.Invert3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert3.Size = New System.Drawing.Size(21, 20)
        Me.Invert3.TabIndex = 77
        Me.Invert3.UseVisualStyleBackColor = False
        Me.Invert3.valrevexAllowCheckedWhenDisabled = False
        Me.Invert3.valrevexDisableBackColor = False
        Me.Invert3.valrevexDisableText = False
        Me.Invert3.valrevexDpArrayIndex = 2
        Me.Invert3.valrevexDpName = "Invert"
        Me.Invert3.valrevexGrpIndex = 1
        '
        'DeclaredState3
        '
        Me.DeclaredState3.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState3.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState3.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState3.Location = New System.Drawing.Point(241, 92)
        Me.DeclaredState3.Name = "DeclaredState3"
        Me.DeclaredState3.Size = New System.Drawing.Size(58, 20)
        Me.DeclaredState3.TabIndex = 78
        Me.DeclaredState3.Text = "-"
        Me.DeclaredState3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState3.valrevexDisableBackColor = False
        Me.DeclaredState3.valrevexDisableText = False
        Me.DeclaredState3.valrevexDpArrayIndex = 2
        Me.DeclaredState3.valrevexDpName = "Declared State"
        Me.DeclaredState3.valrevexGrpIndex = 1
        '
        'ExtInput3
        '
        Me.ExtInput3.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput3.ForeColor = System.Drawing.Color.Black
        Me.ExtInput3.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput3.Location = New System.Drawing.Point(131, 92)
        Me.ExtInput3.Name = "ExtInput3"
        Me.ExtInput3.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput3.TabIndex = 76
        Me.ExtInput3.Text = "-"
        Me.ExtInput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput3.valrevexDisableBackColor = False
        Me.ExtInput3.valrevexDisableText = False
        Me.ExtInput3.valrevexDpArrayIndex = 2
        Me.ExtInput3.valrevexDpName = "External Input"
        Me.ExtInput3.valrevexGrpIndex = 1
        '
        'lblInputContact3
        '
        Me.lblInputContact3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact3.Location = New System.Drawing.Point(5, 92)
        Me.lblInputContact3.Name = "lblInputContact3"
        Me.lblInputContact3.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact3.TabIndex = 74
        Me.lblInputContact3.Text = "#3"
        Me.lblInputContact3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias3
        '
        Me.Alias3.BackColor = System.Drawing.SystemColors.Window
        Me.Alias3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias3.ForeColor = System.Drawing.Color.Black
        Me.Alias3.Location = New System.Drawing.Point(31, 92)
        Me.Alias3.MaxLength = 20
        Me.Alias3.Name = "Alias3"
        Me.Alias3.Size = New System.Drawing.Size(90, 20)
        Me.Alias3.TabIndex = 75
        Me.Alias3.valrevexDisableText = False
        Me.Alias3.valrevexDpArrayIndex = 2
        Me.Alias3.valrevexDpName = "Input Contact Alias"
        Me.Alias3.valrevexGrpIndex = 1
        '
        'NMSAlert2
        '
        Me.NMSAlert2.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert2.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert2.Location = New System.Drawing.Point(317, 68)
        Me.NMSAlert2.Name = "NMSAlert2"
        Me.NMSAlert2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert2.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert2.TabIndex = 73
        Me.NMSAlert2.UseVisualStyleBackColor = False
        Me.NMSAlert2.valrevexAllowCheckedWhenDisabled = False
        Me.NMSAlert2.valrevexDisableBackColor = False
        Me.NMSAlert2.valrevexDisableText = False
        Me.NMSAlert2.valrevexDpArrayIndex = 1
        Me.NMSAlert2.valrevexDpName = "NMS Alert"
        Me.NMSAlert2.valrevexGrpIndex = 1
        '
        'Invert2
        '
        Me.Invert2.BackColor = System.Drawing.SystemColors.Window
        Me.Invert2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert2.ForeColor = System.Drawing.Color.Black
        Me.Invert2.Location = New System.Drawing.Point(209, 68)
        Me.Invert2.Name = "Invert2"
        Me.Invert2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert2.Size = New System.Drawing.Size(21, 20)
        Me.Invert2.TabIndex = 71
        Me.Invert2.UseVisualStyleBackColor = False
        Me.Invert2.valrevexAllowCheckedWhenDisabled = False
        Me.Invert2.valrevexDisableBackColor = False
        Me.Invert2.valrevexDisableText = False
        Me.Invert2.valrevexDpArrayIndex = 1
        Me.Invert2.valrevexDpName = "Invert"
        Me.Invert2.valrevexGrpIndex = 1
        '
        'DeclaredState2
        '
        Me.DeclaredState2.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState2.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState2.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState2.Location = New System.Drawing.Point(241, 68)
        Me.DeclaredState2.Name = "DeclaredState2"
        Me.DeclaredState2.Size = New System.Drawing.Size(58, 20)
        Me.DeclaredState2.TabIndex = 72
        Me.DeclaredState2.Text = "-"
        Me.DeclaredState2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState2.valrevexDisableBackColor = False
        Me.DeclaredState2.valrevexDisableText = False
        Me.DeclaredState2.valrevexDpArrayIndex = 1
        Me.DeclaredState2.valrevexDpName = "Declared State"
        Me.DeclaredState2.valrevexGrpIndex = 1
        '
        'ExtInput2
        '
        Me.ExtInput2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput2.ForeColor = System.Drawing.Color.Black
        Me.ExtInput2.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput2.Location = New System.Drawing.Point(131, 68)
        Me.ExtInput2.Name = "ExtInput2"
        Me.ExtInput2.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput2.TabIndex = 70
        Me.ExtInput2.Text = "-"
        Me.ExtInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput2.valrevexDisableBackColor = False
        Me.ExtInput2.valrevexDisableText = False
        Me.ExtInput2.valrevexDpArrayIndex = 1
        Me.ExtInput2.valrevexDpName = "External Input"
        Me.ExtInput2.valrevexGrpIndex = 1
        '
        'lblInputContact2
        '
        Me.lblInputContact2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact2.Location = New System.Drawing.Point(5, 68)
        Me.lblInputContact2.Name = "lblInputContact2"
        Me.lblInputContact2.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact2.TabIndex = 68
        Me.lblInputContact2.Text = "#2"
        Me.lblInputContact2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias2
        '
        Me.Alias2.BackColor = System.Drawing.SystemColors.Window
        Me.Alias2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias2.ForeColor = System.Drawing.Color.Black
        Me.Alias2.Location = New System.Drawing.Point(31, 68)
        Me.Alias2.MaxLength = 20
        Me.Alias2.Name = "Alias2"
        Me.Alias2.Size = New System.Drawing.Size(90, 20)
        Me.Alias2.TabIndex = 69
        Me.Alias2.valrevexDisableText = False
        Me.Alias2.valrevexDpArrayIndex = 1
        Me.Alias2.valrevexDpName = "Input Contact Alias"
        Me.Alias2.valrevexGrpIndex = 1
        '
        'lblInvert
        '
        Me.lblInvert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvert.Location = New System.Drawing.Point(192, 25)
        Me.lblInvert.Name = "lblInvert"
        Me.lblInvert.Size = New System.Drawing.Size(51, 16)
        Me.lblInvert.TabIndex = 134
        Me.lblInvert.Text = "Invert"
        Me.lblInvert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInvert.valrevexDpName = "Invert"
        Me.lblInvert.valrevexGrpIndex = 1
        '
        'lblNMSAlert
        '
        Me.lblNMSAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMSAlert.Location = New System.Drawing.Point(301, 12)
        Me.lblNMSAlert.Name = "lblNMSAlert"
        Me.lblNMSAlert.Size = New System.Drawing.Size(44, 29)
        Me.lblNMSAlert.TabIndex = 134
        Me.lblNMSAlert.Text = "NMS Alert"
        Me.lblNMSAlert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNMSAlert.valrevexDpName = "NMS Alert"
        Me.lblNMSAlert.valrevexGrpIndex = 1
        '
        'lblExtInput
        '
        Me.lblExtInput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtInput.Location = New System.Drawing.Point(131, 12)
        Me.lblExtInput.Name = "lblExtInput"
        Me.lblExtInput.Size = New System.Drawing.Size(58, 29)
        Me.lblExtInput.TabIndex = 134
        Me.lblExtInput.Text = "Ext. Input"
        Me.lblExtInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExtInput.valrevexDpName = "External Input"
        Me.lblExtInput.valrevexGrpIndex = 1
        '
        'lblAlias
        '
        Me.lblAlias.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlias.Location = New System.Drawing.Point(31, 25)
        Me.lblAlias.Name = "lblAlias"
        Me.lblAlias.Size = New System.Drawing.Size(92, 16)
        Me.lblAlias.TabIndex = 134
        Me.lblAlias.Text = "Alias"
        Me.lblAlias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAlias.valrevexDpName = "Input Contact Alias"
        Me.lblAlias.valrevexGrpIndex = 1
        '
        'NMSAlert1
        '
        Me.NMSAlert1.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert1.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert1.Location = New System.Drawing.Point(317, 45)
        Me.NMSAlert1.Name = "NMSAlert1"
        Me.NMSAlert1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert1.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert1.TabIndex = 67
        Me.NMSAlert1.UseVisualStyleBackColor = False
        Me.NMSAlert1.valrevexAllowCheckedWhenDisabled = False
        Me.NMSAlert1.valrevexDisableBackColor = False
        Me.NMSAlert1.valrevexDisableText = False
        Me.NMSAlert1.valrevexDpName = "NMS Alert"
        Me.NMSAlert1.valrevexGrpIndex = 1
        '
        'Invert1
        '
        Me.Invert1.BackColor = System.Drawing.SystemColors.Window
        Me.Invert1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert1.ForeColor = System.Drawing.Color.Black
        Me.Invert1.Location = New System.Drawing.Point(209, 45)
        Me.Invert1.Name = "Invert1"
        Me.Invert1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert1.Size = New System.Drawing.Size(21, 20)
        Me.Invert1.TabIndex = 65
        Me.Invert1.UseVisualStyleBackColor = False
        Me.Invert1.valrevexAllowCheckedWhenDisabled = False
        Me.Invert1.valrevexDisableBackColor = False
        Me.Invert1.valrevexDisableText = False
        Me.Invert1.valrevexDpName = "Invert"
        Me.Invert1.valrevexGrpIndex = 1
        '
        'DeclaredState1
        '
        Me.DeclaredState1.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState1.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState1.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState1.Location = New System.Drawing.Point(241, 45)
        Me.DeclaredState1.Name = "DeclaredState1"
        Me.DeclaredState1.Size = New System.Drawing.Size(58, 20)
        Me.DeclaredState1.TabIndex = 66
        Me.DeclaredState1.Text = "-"
        Me.DeclaredState1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState1.valrevexDisableBackColor = False
        Me.DeclaredState1.valrevexDisableText = False
        Me.DeclaredState1.valrevexDpName = "Declared State"
        Me.DeclaredState1.valrevexGrpIndex = 1
        '
        'ExtInput1
        '
        Me.ExtInput1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput1.ForeColor = System.Drawing.Color.Black
        Me.ExtInput1.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput1.Location = New System.Drawing.Point(131, 45)
        Me.ExtInput1.Name = "ExtInput1"
        Me.ExtInput1.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput1.TabIndex = 64
        Me.ExtInput1.Text = "-"
        Me.ExtInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput1.valrevexDisableBackColor = False
        Me.ExtInput1.valrevexDisableText = False
        Me.ExtInput1.valrevexDpName = "External Input"
        Me.ExtInput1.valrevexGrpIndex = 1
        '
        'lblInputContact1
        '
        Me.lblInputContact1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact1.Location = New System.Drawing.Point(5, 45)
        Me.lblInputContact1.Name = "lblInputContact1"
        Me.lblInputContact1.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact1.TabIndex = 62
        Me.lblInputContact1.Text = "#1"
        Me.lblInputContact1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias1
        '
        Me.Alias1.BackColor = System.Drawing.SystemColors.Window
        Me.Alias1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias1.ForeColor = System.Drawing.Color.Black
        Me.Alias1.Location = New System.Drawing.Point(31, 45)
        Me.Alias1.MaxLength = 20
        Me.Alias1.Name = "Alias1"
        Me.Alias1.Size = New System.Drawing.Size(90, 20)
        Me.Alias1.TabIndex = 63
        Me.Alias1.valrevexDisableText = False
        Me.Alias1.valrevexDpName = "Input Contact Alias"
        Me.Alias1.valrevexGrpIndex = 1
        '
        'lblDeclaredState
        '
        Me.lblDeclaredState.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclaredState.Location = New System.Drawing.Point(234, 9)
        Me.lblDeclaredState.Name = "lblDeclaredState"
        Me.lblDeclaredState.Size = New System.Drawing.Size(75, 32)
        Me.lblDeclaredState.TabIndex = 134
        Me.lblDeclaredState.Text = "Declared State"
        Me.lblDeclaredState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDeclaredState.valrevexDpName = "Declared State"
        Me.lblDeclaredState.valrevexGrpIndex = 1
        '
        'grbSetupOverhead
        '
        Me.grbSetupOverhead.Controls.Add(Me.grbLegacyOverheadSetup)
        Me.grbSetupOverhead.Controls.Add(Me.OverheadAllocS)
        Me.grbSetupOverhead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupOverhead.Location = New System.Drawing.Point(5, 10)
        Me.grbSetupOverhead.Name = "grbSetupOverhead"
        Me.grbSetupOverhead.Size = New System.Drawing.Size(359, 271)
        Me.grbSetupOverhead.TabIndex = 42
        Me.grbSetupOverhead.TabStop = False
        Me.grbSetupOverhead.Text = " Overhead Allocation"
        '
        'grbLegacyOverheadSetup
        '
        Me.grbLegacyOverheadSetup.Controls.Add(Me.OverheadAlloc)
        Me.grbLegacyOverheadSetup.Location = New System.Drawing.Point(0, 0)
        Me.grbLegacyOverheadSetup.Name = "grbLegacyOverheadSetup"
        Me.grbLegacyOverheadSetup.Size = New System.Drawing.Size(320, 271)
        Me.grbLegacyOverheadSetup.TabIndex = 46
        Me.grbLegacyOverheadSetup.TabStop = False
        Me.grbLegacyOverheadSetup.Text = "Overhead Allocation"
        Me.grbLegacyOverheadSetup.Visible = False
        '
        'OverheadAlloc
        '
        Me.OverheadAlloc.Location = New System.Drawing.Point(40, 20)
        Me.OverheadAlloc.Name = "OverheadAlloc"
        Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
        Me.OverheadAlloc.Size = New System.Drawing.Size(200, 224)
        Me.OverheadAlloc.TabIndex = 0
        Me.OverheadAlloc.valrevexDpArrayIndex = 0
        Me.OverheadAlloc.valrevexGrpIndex = 1
        '
        'OverheadAllocS
        '
        Me.OverheadAllocS.IsLocal = False
        Me.OverheadAllocS.IsSonet = False
        Me.OverheadAllocS.Location = New System.Drawing.Point(7, 19)
        Me.OverheadAllocS.Name = "OverheadAllocS"
        Me.OverheadAllocS.OpticRate = valrevexOverheadAllocS.OpticRates.OC
        Me.OverheadAllocS.Size = New System.Drawing.Size(350, 249)
        Me.OverheadAllocS.TabIndex = 45
        '
        'grbSetupNode
        '
        Me.grbSetupNode.Controls.Add(Me.SyncRight)
        Me.grbSetupNode.Controls.Add(Me.JmuxRight)
        Me.grbSetupNode.Controls.Add(Me.SyncLeft)
        Me.grbSetupNode.Controls.Add(Me.JmuxLeft)
        Me.grbSetupNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupNode.Location = New System.Drawing.Point(378, 194)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(220, 87)
        Me.grbSetupNode.TabIndex = 44
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Equipped Units"
        '
        'SyncRight
        '
        Me.SyncRight.BackColor = System.Drawing.SystemColors.Window
        Me.SyncRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRight.ForeColor = System.Drawing.Color.Black
        Me.SyncRight.Location = New System.Drawing.Point(119, 52)
        Me.SyncRight.Name = "SyncRight"
        Me.SyncRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncRight.Size = New System.Drawing.Size(85, 20)
        Me.SyncRight.TabIndex = 61
        Me.SyncRight.Text = "Sync Right"
        Me.SyncRight.UseVisualStyleBackColor = False
        Me.SyncRight.valrevexAllowCheckedWhenDisabled = False
        Me.SyncRight.valrevexDisableBackColor = False
        Me.SyncRight.valrevexDisableText = False
        Me.SyncRight.valrevexDpName = "SyncRightEquipped"
        Me.SyncRight.valrevexGrpIndex = 1
        '
        'JmuxRight
        '
        Me.JmuxRight.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRight.ForeColor = System.Drawing.Color.Black
        Me.JmuxRight.Location = New System.Drawing.Point(119, 26)
        Me.JmuxRight.Name = "JmuxRight"
        Me.JmuxRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxRight.Size = New System.Drawing.Size(85, 20)
        Me.JmuxRight.TabIndex = 59
        Me.JmuxRight.Text = "JMUX Right"
        Me.JmuxRight.UseVisualStyleBackColor = False
        Me.JmuxRight.valrevexAllowCheckedWhenDisabled = False
        Me.JmuxRight.valrevexDisableBackColor = False
        Me.JmuxRight.valrevexDisableText = False
        Me.JmuxRight.valrevexDpName = "JmuxRightEquipped"
        Me.JmuxRight.valrevexGrpIndex = 1
        '
        'SyncLeft
        '
        Me.SyncLeft.BackColor = System.Drawing.SystemColors.Window
        Me.SyncLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeft.ForeColor = System.Drawing.Color.Black
        Me.SyncLeft.Location = New System.Drawing.Point(19, 52)
        Me.SyncLeft.Name = "SyncLeft"
        Me.SyncLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncLeft.Size = New System.Drawing.Size(80, 20)
        Me.SyncLeft.TabIndex = 60
        Me.SyncLeft.Text = "Sync Left"
        Me.SyncLeft.UseVisualStyleBackColor = False
        Me.SyncLeft.valrevexAllowCheckedWhenDisabled = False
        Me.SyncLeft.valrevexDisableBackColor = False
        Me.SyncLeft.valrevexDisableText = False
        Me.SyncLeft.valrevexDpName = "SyncLeftEquipped"
        Me.SyncLeft.valrevexGrpIndex = 1
        '
        'JmuxLeft
        '
        Me.JmuxLeft.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeft.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeft.Location = New System.Drawing.Point(19, 26)
        Me.JmuxLeft.Name = "JmuxLeft"
        Me.JmuxLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxLeft.Size = New System.Drawing.Size(80, 20)
        Me.JmuxLeft.TabIndex = 58
        Me.JmuxLeft.Text = "JMUX Left"
        Me.JmuxLeft.UseVisualStyleBackColor = False
        Me.JmuxLeft.valrevexAllowCheckedWhenDisabled = False
        Me.JmuxLeft.valrevexDisableBackColor = False
        Me.JmuxLeft.valrevexDisableText = False
        Me.JmuxLeft.valrevexDpName = "JmuxLeftEquipped"
        Me.JmuxLeft.valrevexGrpIndex = 1
        '
        'grbSetupServiceUnit
        '
        Me.grbSetupServiceUnit.Controls.Add(Me.NodeNameSNMP)
        Me.grbSetupServiceUnit.Controls.Add(Me.OpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.SentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblOpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblSentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.MaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.Ring)
        Me.grbSetupServiceUnit.Controls.Add(Me.Node)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblNode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblMaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblRing)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblNodeNameSNMP)
        Me.grbSetupServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupServiceUnit.Location = New System.Drawing.Point(378, 10)
        Me.grbSetupServiceUnit.Name = "grbSetupServiceUnit"
        Me.grbSetupServiceUnit.Size = New System.Drawing.Size(220, 170)
        Me.grbSetupServiceUnit.TabIndex = 43
        Me.grbSetupServiceUnit.TabStop = False
        Me.grbSetupServiceUnit.Text = "CS Service Unit"
        '
        'NodeNameSNMP
        '
        Me.NodeNameSNMP.BackColor = System.Drawing.SystemColors.Window
        Me.NodeNameSNMP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeNameSNMP.ForeColor = System.Drawing.Color.Black
        Me.NodeNameSNMP.Location = New System.Drawing.Point(106, 17)
        Me.NodeNameSNMP.MaxLength = 20
        Me.NodeNameSNMP.Name = "NodeNameSNMP"
        Me.NodeNameSNMP.Size = New System.Drawing.Size(104, 20)
        Me.NodeNameSNMP.TabIndex = 47
        Me.NodeNameSNMP.valrevexDisableText = False
        Me.NodeNameSNMP.valrevexDpName = "Node Name SNMP"
        Me.NodeNameSNMP.valrevexGrpIndex = 1
        '
        'OpticRate
        '
        Me.OpticRate.BackColor = System.Drawing.SystemColors.Window
        Me.OpticRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpticRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRate.ForeColor = System.Drawing.Color.Black
        Me.OpticRate.FormatToType = valrevexComboBox.FormatType.None
        Me.OpticRate.ItemHeight = 13
        Me.OpticRate.Location = New System.Drawing.Point(106, 116)
        Me.OpticRate.MaxDropDownItems = 15
        Me.OpticRate.Name = "OpticRate"
        Me.OpticRate.Size = New System.Drawing.Size(104, 21)
        Me.OpticRate.TabIndex = 55
        Me.OpticRate.ValuesToDiscard = Nothing
        Me.OpticRate.ValuesToKeep = Nothing
        Me.OpticRate.valrevexDisableText = False
        Me.OpticRate.valrevexDpAdditionalValue = Nothing
        Me.OpticRate.valrevexDpMax = 0
        Me.OpticRate.valrevexDpMin = 0
        Me.OpticRate.valrevexDpName = "OpticRate"
        Me.OpticRate.valrevexGrpIndex = 1
        '
        'SentinelMode
        '
        Me.SentinelMode.BackColor = System.Drawing.SystemColors.Window
        Me.SentinelMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SentinelMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelMode.ForeColor = System.Drawing.Color.Black
        Me.SentinelMode.FormatToType = valrevexComboBox.FormatType.None
        Me.SentinelMode.ItemHeight = 13
        Me.SentinelMode.Location = New System.Drawing.Point(106, 140)
        Me.SentinelMode.MaxDropDownItems = 15
        Me.SentinelMode.Name = "SentinelMode"
        Me.SentinelMode.Size = New System.Drawing.Size(104, 21)
        Me.SentinelMode.TabIndex = 57
        Me.SentinelMode.ValuesToDiscard = Nothing
        Me.SentinelMode.ValuesToKeep = Nothing
        Me.SentinelMode.valrevexDisableText = False
        Me.SentinelMode.valrevexDpAdditionalValue = Nothing
        Me.SentinelMode.valrevexDpMax = 0
        Me.SentinelMode.valrevexDpMin = 0
        Me.SentinelMode.valrevexDpName = "SentinelMode"
        Me.SentinelMode.valrevexGrpIndex = 1
        '
        'lblOpticRate
        '
        Me.lblOpticRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRate.Location = New System.Drawing.Point(8, 116)
        Me.lblOpticRate.Name = "lblOpticRate"
        Me.lblOpticRate.Size = New System.Drawing.Size(144, 21)
        Me.lblOpticRate.TabIndex = 54
        Me.lblOpticRate.Text = "Optic Rate"
        Me.lblOpticRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRate.valrevexDpName = "OpticRate"
        Me.lblOpticRate.valrevexGrpIndex = 1
        '
        'lblSentinelMode
        '
        Me.lblSentinelMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelMode.Location = New System.Drawing.Point(8, 140)
        Me.lblSentinelMode.Name = "lblSentinelMode"
        Me.lblSentinelMode.Size = New System.Drawing.Size(145, 21)
        Me.lblSentinelMode.TabIndex = 56
        Me.lblSentinelMode.Text = "Sentinel Mode"
        Me.lblSentinelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentinelMode.valrevexDpName = "SentinelMode"
        Me.lblSentinelMode.valrevexGrpIndex = 1
        '
        'MaxHops
        '
        Me.MaxHops.BackColor = System.Drawing.SystemColors.Window
        Me.MaxHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHops.ForeColor = System.Drawing.Color.Black
        Me.MaxHops.Location = New System.Drawing.Point(106, 91)
        Me.MaxHops.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MaxHops.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(104, 21)
        Me.MaxHops.TabIndex = 53
        Me.MaxHops.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaxHops.valrevexDpMax = 255
        Me.MaxHops.valrevexDpMin = 1
        Me.MaxHops.valrevexDpName = "MaxHops"
        Me.MaxHops.valrevexGrpIndex = 1
        '
        'Ring
        '
        Me.Ring.BackColor = System.Drawing.SystemColors.Window
        Me.Ring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ring.ForeColor = System.Drawing.Color.Black
        Me.Ring.Location = New System.Drawing.Point(106, 41)
        Me.Ring.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Ring.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Ring.Name = "Ring"
        Me.Ring.Size = New System.Drawing.Size(104, 21)
        Me.Ring.TabIndex = 49
        Me.Ring.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ring.valrevexDpMax = 254
        Me.Ring.valrevexDpMin = 1
        Me.Ring.valrevexDpName = "Ring"
        Me.Ring.valrevexGrpIndex = 1
        '
        'Node
        '
        Me.Node.BackColor = System.Drawing.SystemColors.Window
        Me.Node.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node.ForeColor = System.Drawing.Color.Black
        Me.Node.Location = New System.Drawing.Point(106, 66)
        Me.Node.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Node.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Node.Name = "Node"
        Me.Node.Size = New System.Drawing.Size(104, 21)
        Me.Node.TabIndex = 51
        Me.Node.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Node.valrevexDpMax = 254
        Me.Node.valrevexDpMin = 1
        Me.Node.valrevexDpName = "Node"
        Me.Node.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(7, 66)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(145, 21)
        Me.lblNode.TabIndex = 50
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNode.valrevexDpName = "Node"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(7, 91)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(145, 21)
        Me.lblMaxHops.TabIndex = 52
        Me.lblMaxHops.Text = "Max Node Hops"
        Me.lblMaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 1
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(7, 41)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(145, 21)
        Me.lblRing.TabIndex = 48
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRing.valrevexDpName = "Ring"
        Me.lblRing.valrevexGrpIndex = 1
        '
        'lblNodeNameSNMP
        '
        Me.lblNodeNameSNMP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNodeNameSNMP.Location = New System.Drawing.Point(7, 17)
        Me.lblNodeNameSNMP.Name = "lblNodeNameSNMP"
        Me.lblNodeNameSNMP.Size = New System.Drawing.Size(145, 21)
        Me.lblNodeNameSNMP.TabIndex = 46
        Me.lblNodeNameSNMP.Text = "Node Name"
        Me.lblNodeNameSNMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNodeNameSNMP.valrevexDpName = "Node Name SNMP"
        Me.lblNodeNameSNMP.valrevexGrpIndex = 1
        '
        'NetworkSetup
        '
        Me.NetworkSetup.BackColor = System.Drawing.SystemColors.Control
        Me.NetworkSetup.Controls.Add(Me.grbMasterCSSU)
        Me.NetworkSetup.Controls.Add(Me.grbTCPUDPPorts)
        Me.NetworkSetup.Controls.Add(Me.grbRearEthernetPort)
        Me.NetworkSetup.Controls.Add(Me.grbFrontEthernetPort)
        Me.NetworkSetup.Location = New System.Drawing.Point(4, 23)
        Me.NetworkSetup.Name = "NetworkSetup"
        Me.NetworkSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.NetworkSetup.Size = New System.Drawing.Size(611, 496)
        Me.NetworkSetup.TabIndex = 3
        Me.NetworkSetup.Text = "Network Setup"
        '
        'grbMasterCSSU
        '
        Me.grbMasterCSSU.Controls.Add(Me.SecondaryMasterNode)
        Me.grbMasterCSSU.Controls.Add(Me.SecondaryMasterRing)
        Me.grbMasterCSSU.Controls.Add(Me.PrimaryMasterNode)
        Me.grbMasterCSSU.Controls.Add(Me.PrimaryMasterRing)
        Me.grbMasterCSSU.Controls.Add(Me.lblSecondaryMaster)
        Me.grbMasterCSSU.Controls.Add(Me.lblPrimaryMaster)
        Me.grbMasterCSSU.Controls.Add(Me.lblNodeNumber)
        Me.grbMasterCSSU.Controls.Add(Me.lblRingNumber)
        Me.grbMasterCSSU.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.grbMasterCSSU.Location = New System.Drawing.Point(302, 248)
        Me.grbMasterCSSU.Name = "grbMasterCSSU"
        Me.grbMasterCSSU.Size = New System.Drawing.Size(270, 99)
        Me.grbMasterCSSU.TabIndex = 143
        Me.grbMasterCSSU.TabStop = False
        Me.grbMasterCSSU.Text = "Master CSSUs"
        '
        'SecondaryMasterNode
        '
        Me.SecondaryMasterNode.BackColor = System.Drawing.SystemColors.Control
        Me.SecondaryMasterNode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecondaryMasterNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.SecondaryMasterNode.ForeColor = System.Drawing.Color.Black
        Me.SecondaryMasterNode.FormatToType = valrevexLabel.FormatType.None
        Me.SecondaryMasterNode.Location = New System.Drawing.Point(191, 65)
        Me.SecondaryMasterNode.Name = "SecondaryMasterNode"
        Me.SecondaryMasterNode.Size = New System.Drawing.Size(54, 21)
        Me.SecondaryMasterNode.TabIndex = 17
        Me.SecondaryMasterNode.Text = "-"
        Me.SecondaryMasterNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondaryMasterNode.valrevexDisableBackColor = False
        Me.SecondaryMasterNode.valrevexDisableText = False
        Me.SecondaryMasterNode.valrevexDpName = "Secondary Master Node"
        Me.SecondaryMasterNode.valrevexGrpIndex = 2
        '
        'SecondaryMasterRing
        '
        Me.SecondaryMasterRing.BackColor = System.Drawing.SystemColors.Control
        Me.SecondaryMasterRing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecondaryMasterRing.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.SecondaryMasterRing.ForeColor = System.Drawing.Color.Black
        Me.SecondaryMasterRing.FormatToType = valrevexLabel.FormatType.None
        Me.SecondaryMasterRing.Location = New System.Drawing.Point(128, 65)
        Me.SecondaryMasterRing.Name = "SecondaryMasterRing"
        Me.SecondaryMasterRing.Size = New System.Drawing.Size(54, 21)
        Me.SecondaryMasterRing.TabIndex = 16
        Me.SecondaryMasterRing.Text = "-"
        Me.SecondaryMasterRing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondaryMasterRing.valrevexDisableBackColor = False
        Me.SecondaryMasterRing.valrevexDisableText = False
        Me.SecondaryMasterRing.valrevexDpName = "Secondary Master Ring"
        Me.SecondaryMasterRing.valrevexGrpIndex = 2
        '
        'PrimaryMasterNode
        '
        Me.PrimaryMasterNode.BackColor = System.Drawing.SystemColors.Control
        Me.PrimaryMasterNode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrimaryMasterNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.PrimaryMasterNode.ForeColor = System.Drawing.Color.Black
        Me.PrimaryMasterNode.FormatToType = valrevexLabel.FormatType.None
        Me.PrimaryMasterNode.Location = New System.Drawing.Point(191, 39)
        Me.PrimaryMasterNode.Name = "PrimaryMasterNode"
        Me.PrimaryMasterNode.Size = New System.Drawing.Size(54, 21)
        Me.PrimaryMasterNode.TabIndex = 15
        Me.PrimaryMasterNode.Text = "-"
        Me.PrimaryMasterNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrimaryMasterNode.valrevexDisableBackColor = False
        Me.PrimaryMasterNode.valrevexDisableText = False
        Me.PrimaryMasterNode.valrevexDpName = "Primary Master Node"
        Me.PrimaryMasterNode.valrevexGrpIndex = 2
        '
        'PrimaryMasterRing
        '
        Me.PrimaryMasterRing.BackColor = System.Drawing.SystemColors.Control
        Me.PrimaryMasterRing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

#End Region

End Class
