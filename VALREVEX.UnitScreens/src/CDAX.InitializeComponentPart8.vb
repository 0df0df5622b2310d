Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Partial Class CDAX
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'SfpBERFarP
        '
        Me.SfpBERFarP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpBERFarP.Location = New System.Drawing.Point(130, 384)
        Me.SfpBERFarP.Name = "SfpBERFarP"
        Me.SfpBERFarP.Size = New System.Drawing.Size(72, 20)
        Me.SfpBERFarP.TabIndex = 201
        Me.SfpBERFarP.Text = "-"
        Me.SfpBERFarP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpBERFarP.valrevexDisableBackColor = False
        Me.SfpBERFarP.valrevexDisableText = True
        Me.SfpBERFarP.valrevexDpName = "BERFarP"
        Me.SfpBERFarP.valrevexGrpIndex = 15
        Me.SfpBERFarP.Visible = False
        '
        'SfpBERNearP
        '
        Me.SfpBERNearP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpBERNearP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpBERNearP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpBERNearP.ForeColor = System.Drawing.Color.Black
        Me.SfpBERNearP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpBERNearP.Location = New System.Drawing.Point(130, 360)
        Me.SfpBERNearP.Name = "SfpBERNearP"
        Me.SfpBERNearP.Size = New System.Drawing.Size(72, 20)
        Me.SfpBERNearP.TabIndex = 199
        Me.SfpBERNearP.Text = "-"
        Me.SfpBERNearP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpBERNearP.valrevexDisableBackColor = False
        Me.SfpBERNearP.valrevexDisableText = True
        Me.SfpBERNearP.valrevexDpName = "BERNearP"
        Me.SfpBERNearP.valrevexGrpIndex = 15
        Me.SfpBERNearP.Visible = False
        '
        'SfpCvFarP
        '
        Me.SfpCvFarP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCvFarP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCvFarP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCvFarP.ForeColor = System.Drawing.Color.Black
        Me.SfpCvFarP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpCvFarP.Location = New System.Drawing.Point(202, 384)
        Me.SfpCvFarP.Name = "SfpCvFarP"
        Me.SfpCvFarP.Size = New System.Drawing.Size(72, 20)
        Me.SfpCvFarP.TabIndex = 197
        Me.SfpCvFarP.Text = "-"
        Me.SfpCvFarP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCvFarP.valrevexDisableBackColor = False
        Me.SfpCvFarP.valrevexDisableText = True
        Me.SfpCvFarP.valrevexDpName = "CvFarP"
        Me.SfpCvFarP.valrevexGrpIndex = 15
        Me.SfpCvFarP.Visible = False
        '
        'SfpCvNearP
        '
        Me.SfpCvNearP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCvNearP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCvNearP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCvNearP.ForeColor = System.Drawing.Color.Black
        Me.SfpCvNearP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpCvNearP.Location = New System.Drawing.Point(202, 360)
        Me.SfpCvNearP.Name = "SfpCvNearP"
        Me.SfpCvNearP.Size = New System.Drawing.Size(72, 20)
        Me.SfpCvNearP.TabIndex = 195
        Me.SfpCvNearP.Text = "-"
        Me.SfpCvNearP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCvNearP.valrevexDisableBackColor = False
        Me.SfpCvNearP.valrevexDisableText = True
        Me.SfpCvNearP.valrevexDpName = "CvNearP"
        Me.SfpCvNearP.valrevexGrpIndex = 15
        Me.SfpCvNearP.Visible = False
        '
        'SfpForceAISP
        '
        Me.SfpForceAISP.BackColor = System.Drawing.SystemColors.Window
        Me.SfpForceAISP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SfpForceAISP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpForceAISP.ForeColor = System.Drawing.Color.Black
        Me.SfpForceAISP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SfpForceAISP.ItemHeight = Me.AlertsGroupIndex
        Me.SfpForceAISP.Location = New System.Drawing.Point(130, 336)
        Me.SfpForceAISP.MaxDropDownItems = 15
        Me.SfpForceAISP.Name = "SfpForceAISP"
        Me.SfpForceAISP.Size = New System.Drawing.Size(144, 21)
        Me.SfpForceAISP.TabIndex = 609
        Me.SfpForceAISP.ValuesToDiscard = Nothing
        Me.SfpForceAISP.ValuesToKeep = Nothing
        Me.SfpForceAISP.valrevexDisableText = False
        Me.SfpForceAISP.valrevexDpAdditionalValue = Nothing
        Me.SfpForceAISP.valrevexDpArrayIndex = 1
        Me.SfpForceAISP.valrevexDpMax = 0
        Me.SfpForceAISP.valrevexDpMin = 0
        Me.SfpForceAISP.valrevexDpName = "SfpForceAis"
        Me.SfpForceAISP.valrevexGrpIndex = 15
        Me.SfpForceAISP.Visible = False
        '
        'SfpLoopbackP
        '
        Me.SfpLoopbackP.BackColor = System.Drawing.SystemColors.Window
        Me.SfpLoopbackP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SfpLoopbackP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpLoopbackP.ForeColor = System.Drawing.Color.Black
        Me.SfpLoopbackP.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SfpLoopbackP.ItemHeight = Me.AlertsGroupIndex
        Me.SfpLoopbackP.Location = New System.Drawing.Point(130, 312)
        Me.SfpLoopbackP.MaxDropDownItems = 15
        Me.SfpLoopbackP.Name = "SfpLoopbackP"
        Me.SfpLoopbackP.Size = New System.Drawing.Size(144, 21)
        Me.SfpLoopbackP.TabIndex = 608
        Me.SfpLoopbackP.ValuesToDiscard = Nothing
        Me.SfpLoopbackP.ValuesToKeep = Nothing
        Me.SfpLoopbackP.valrevexDisableText = False
        Me.SfpLoopbackP.valrevexDpAdditionalValue = Nothing
        Me.SfpLoopbackP.valrevexDpArrayIndex = 1
        Me.SfpLoopbackP.valrevexDpMax = 0
        Me.SfpLoopbackP.valrevexDpMin = 0
        Me.SfpLoopbackP.valrevexDpName = "SfpLoopback"
        Me.SfpLoopbackP.valrevexGrpIndex = 15
        Me.SfpLoopbackP.Visible = False
        '
        'lblSfpLoopbackP
        '
        Me.lblSfpLoopbackP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpLoopbackP.Location = New System.Drawing.Point(8, 312)
        Me.lblSfpLoopbackP.Name = "lblSfpLoopbackP"
        Me.lblSfpLoopbackP.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpLoopbackP.TabIndex = 611
        Me.lblSfpLoopbackP.Text = "Loopback"
        Me.lblSfpLoopbackP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpLoopbackP.valrevexDpArrayIndex = 1
        Me.lblSfpLoopbackP.valrevexDpName = "SfpLoopback"
        Me.lblSfpLoopbackP.valrevexGrpIndex = 15
        Me.lblSfpLoopbackP.Visible = False
        '
        'lblSfpForceAISP
        '
        Me.lblSfpForceAISP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpForceAISP.Location = New System.Drawing.Point(8, 336)
        Me.lblSfpForceAISP.Name = "lblSfpForceAISP"
        Me.lblSfpForceAISP.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpForceAISP.TabIndex = 610
        Me.lblSfpForceAISP.Text = "Force AIS"
        Me.lblSfpForceAISP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpForceAISP.valrevexDpArrayIndex = 1
        Me.lblSfpForceAISP.valrevexDpName = "SfpForceAis"
        Me.lblSfpForceAISP.valrevexGrpIndex = 15
        Me.lblSfpForceAISP.Visible = False
        '
        'SfpClearCvP
        '
        Me.SfpClearCvP.Appearance = System.Windows.Forms.Appearance.Button
        Me.SfpClearCvP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpClearCvP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SfpClearCvP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SfpClearCvP.ForeColor = System.Drawing.Color.Black
        Me.SfpClearCvP.Location = New System.Drawing.Point(148, 414)
        Me.SfpClearCvP.Name = "SfpClearCvP"
        Me.SfpClearCvP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfpClearCvP.Size = New System.Drawing.Size(112, 20)
        Me.SfpClearCvP.TabIndex = 592
        Me.SfpClearCvP.Text = "Clear CV Counts"
        Me.SfpClearCvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpClearCvP.UseVisualStyleBackColor = False
        Me.SfpClearCvP.valrevexAllowCheckedWhenDisabled = False
        Me.SfpClearCvP.valrevexDisableBackColor = False
        Me.SfpClearCvP.valrevexDisableText = False
        Me.SfpClearCvP.valrevexDpName = "ClearCvP"
        Me.SfpClearCvP.valrevexGrpIndex = 15
        Me.SfpClearCvP.Visible = False
        '
        'SfpSendCvP
        '
        Me.SfpSendCvP.Appearance = System.Windows.Forms.Appearance.Button
        Me.SfpSendCvP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpSendCvP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SfpSendCvP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SfpSendCvP.ForeColor = System.Drawing.Color.Black
        Me.SfpSendCvP.Location = New System.Drawing.Point(20, 414)
        Me.SfpSendCvP.Name = "SfpSendCvP"
        Me.SfpSendCvP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfpSendCvP.Size = New System.Drawing.Size(112, 20)
        Me.SfpSendCvP.TabIndex = 591
        Me.SfpSendCvP.Text = "Insert Single CV"
        Me.SfpSendCvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpSendCvP.UseVisualStyleBackColor = False
        Me.SfpSendCvP.valrevexAllowCheckedWhenDisabled = False
        Me.SfpSendCvP.valrevexDisableBackColor = False
        Me.SfpSendCvP.valrevexDisableText = False
        Me.SfpSendCvP.valrevexDpArrayIndex = 1
        Me.SfpSendCvP.valrevexDpName = "SendCv"
        Me.SfpSendCvP.valrevexGrpIndex = 15
        Me.SfpSendCvP.Visible = False
        '
        'lblSfpCvFarP
        '
        Me.lblSfpCvFarP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCvFarP.Location = New System.Drawing.Point(61, 384)
        Me.lblSfpCvFarP.Name = "lblSfpCvFarP"
        Me.lblSfpCvFarP.Size = New System.Drawing.Size(66, 20)
        Me.lblSfpCvFarP.TabIndex = 196
        Me.lblSfpCvFarP.Text = "CV Count"
        Me.lblSfpCvFarP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCvFarP.valrevexDpName = "CvFarP"
        Me.lblSfpCvFarP.valrevexGrpIndex = 15
        Me.lblSfpCvFarP.Visible = False
        '
        'lblSfpCvNearP
        '
        Me.lblSfpCvNearP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCvNearP.Location = New System.Drawing.Point(72, 360)
        Me.lblSfpCvNearP.Name = "lblSfpCvNearP"
        Me.lblSfpCvNearP.Size = New System.Drawing.Size(56, 20)
        Me.lblSfpCvNearP.TabIndex = 194
        Me.lblSfpCvNearP.Text = "CV Count"
        Me.lblSfpCvNearP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCvNearP.valrevexDpName = "CvNearP"
        Me.lblSfpCvNearP.valrevexGrpIndex = 15
        Me.lblSfpCvNearP.Visible = False
        '
        'lblMessage1P
        '
        Me.lblMessage1P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage1P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1P.Location = New System.Drawing.Point(61, 80)
        Me.lblMessage1P.Name = "lblMessage1P"
        Me.lblMessage1P.Size = New System.Drawing.Size(160, Me.NumOfRowsT1)
        Me.lblMessage1P.TabIndex = 192
        Me.lblMessage1P.Text = "Not Enabled"
        Me.lblMessage1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessage1P.Visible = False
        '
        'lblMessage2P
        '
        Me.lblMessage2P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2P.Location = New System.Drawing.Point(61, 104)
        Me.lblMessage2P.Name = "lblMessage2P"
        Me.lblMessage2P.Size = New System.Drawing.Size(160, 56)
        Me.lblMessage2P.TabIndex = 193
        Me.lblMessage2P.Text = "To enable Optic Port P, set Port P mode to ""Optic"" in the Cross-Connect tab"
        Me.lblMessage2P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessage2P.Visible = False
        '
        'lblSfpConnectorP
        '
        Me.lblSfpConnectorP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpConnectorP.Location = New System.Drawing.Point(48, 192)
        Me.lblSfpConnectorP.Name = "lblSfpConnectorP"
        Me.lblSfpConnectorP.Size = New System.Drawing.Size(74, 20)
        Me.lblSfpConnectorP.TabIndex = 181
        Me.lblSfpConnectorP.Text = "Connector"
        Me.lblSfpConnectorP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpConnectorP.valrevexDpName = "SfpConnectorP"
        Me.lblSfpConnectorP.valrevexGrpIndex = 15
        Me.lblSfpConnectorP.Visible = False
        '
        'lblSfpSerialNumP
        '
        Me.lblSfpSerialNumP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpSerialNumP.Location = New System.Drawing.Point(51, 236)
        Me.lblSfpSerialNumP.Name = "lblSfpSerialNumP"
        Me.lblSfpSerialNumP.Size = New System.Drawing.Size(69, 20)
        Me.lblSfpSerialNumP.TabIndex = 183
        Me.lblSfpSerialNumP.Text = "Serial #"
        Me.lblSfpSerialNumP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpSerialNumP.valrevexDpName = "SfpSerialNumP"
        Me.lblSfpSerialNumP.valrevexGrpIndex = 15
        Me.lblSfpSerialNumP.Visible = False
        '
        'lblSfpWavelengthP
        '
        Me.lblSfpWavelengthP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpWavelengthP.Location = New System.Drawing.Point(67, 214)
        Me.lblSfpWavelengthP.Name = "lblSfpWavelengthP"
        Me.lblSfpWavelengthP.Size = New System.Drawing.Size(53, 20)
        Me.lblSfpWavelengthP.TabIndex = 179
        Me.lblSfpWavelengthP.Text = "X"
        Me.lblSfpWavelengthP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpWavelengthP.valrevexDpName = "SfpWaveLengthP"
        Me.lblSfpWavelengthP.valrevexGrpIndex = 15
        Me.lblSfpWavelengthP.Visible = False
        '
        'SfpCodeP
        '
        Me.SfpCodeP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCodeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCodeP.ForeColor = System.Drawing.Color.Black
        Me.SfpCodeP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpCodeP.Location = New System.Drawing.Point(128, 236)
        Me.SfpCodeP.Name = "SfpCodeP"
        Me.SfpCodeP.Size = New System.Drawing.Size(40, 20)
        Me.SfpCodeP.TabIndex = 186
        Me.SfpCodeP.Text = "-"
        Me.SfpCodeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCodeP.valrevexDisableBackColor = False
        Me.SfpCodeP.valrevexDisableText = True
        Me.SfpCodeP.valrevexDpName = "SfpCodeP"
        Me.SfpCodeP.valrevexGrpIndex = 15
        Me.SfpCodeP.Visible = False
        '
        'SfpWavelengthP
        '
        Me.SfpWavelengthP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpWavelengthP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpWavelengthP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpWavelengthP.ForeColor = System.Drawing.Color.Black
        Me.SfpWavelengthP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpWavelengthP.Location = New System.Drawing.Point(200, 214)
        Me.SfpWavelengthP.Name = "SfpWavelengthP"
        Me.SfpWavelengthP.Size = New System.Drawing.Size(72, 20)
        Me.SfpWavelengthP.TabIndex = 180
        Me.SfpWavelengthP.Text = "-"
        Me.SfpWavelengthP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpWavelengthP.valrevexDisableBackColor = False
        Me.SfpWavelengthP.valrevexDisableText = True
        Me.SfpWavelengthP.valrevexDpName = "SfpWaveLengthP"
        Me.SfpWavelengthP.valrevexGrpIndex = 15
        Me.SfpWavelengthP.Visible = False
        '
        'SfpSerialNumP
        '
        Me.SfpSerialNumP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpSerialNumP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpSerialNumP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpSerialNumP.ForeColor = System.Drawing.Color.Black
        Me.SfpSerialNumP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpSerialNumP.Location = New System.Drawing.Point(168, 236)
        Me.SfpSerialNumP.Name = "SfpSerialNumP"
        Me.SfpSerialNumP.Size = New System.Drawing.Size(104, 20)
        Me.SfpSerialNumP.TabIndex = 184
        Me.SfpSerialNumP.Text = "-"
        Me.SfpSerialNumP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpSerialNumP.valrevexDisableBackColor = False
        Me.SfpSerialNumP.valrevexDisableText = True
        Me.SfpSerialNumP.valrevexDpName = "SfpSerialNumP"
        Me.SfpSerialNumP.valrevexGrpIndex = 15
        Me.SfpSerialNumP.Visible = False
        '
        'lblSfpFiberP
        '
        Me.lblSfpFiberP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpFiberP.Location = New System.Drawing.Point(8, 192)
        Me.lblSfpFiberP.Name = "lblSfpFiberP"
        Me.lblSfpFiberP.Size = New System.Drawing.Size(56, 20)
        Me.lblSfpFiberP.TabIndex = 175
        Me.lblSfpFiberP.Text = "Fibre /"
        Me.lblSfpFiberP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpFiberP.valrevexDpName = "SfpFiberP"
        Me.lblSfpFiberP.valrevexGrpIndex = 15
        Me.lblSfpFiberP.Visible = False
        '
        'SfpConnectorP
        '
        Me.SfpConnectorP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpConnectorP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpConnectorP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpConnectorP.ForeColor = System.Drawing.Color.Black
        Me.SfpConnectorP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpConnectorP.Location = New System.Drawing.Point(200, 192)
        Me.SfpConnectorP.Name = "SfpConnectorP"
        Me.SfpConnectorP.Size = New System.Drawing.Size(72, 20)
        Me.SfpConnectorP.TabIndex = 182
        Me.SfpConnectorP.Text = "-"
        Me.SfpConnectorP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpConnectorP.valrevexDisableBackColor = False
        Me.SfpConnectorP.valrevexDisableText = True
        Me.SfpConnectorP.valrevexDpName = "SfpConnectorP"
        Me.SfpConnectorP.valrevexGrpIndex = 15
        Me.SfpConnectorP.Visible = False
        '
        'SfpDistanceP
        '
        Me.SfpDistanceP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpDistanceP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistanceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistanceP.ForeColor = System.Drawing.Color.Black
        Me.SfpDistanceP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpDistanceP.Location = New System.Drawing.Point(128, 214)
        Me.SfpDistanceP.Name = "SfpDistanceP"
        Me.SfpDistanceP.Size = New System.Drawing.Size(72, 20)
        Me.SfpDistanceP.TabIndex = 178
        Me.SfpDistanceP.Text = "-"
        Me.SfpDistanceP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpDistanceP.valrevexDisableBackColor = False
        Me.SfpDistanceP.valrevexDisableText = True
        Me.SfpDistanceP.valrevexDpName = "SfpDistanceP"
        Me.SfpDistanceP.valrevexGrpIndex = 15
        Me.SfpDistanceP.Visible = False
        '
        'SfpFiberP
        '
        Me.SfpFiberP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpFiberP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpFiberP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpFiberP.ForeColor = System.Drawing.Color.Black
        Me.SfpFiberP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpFiberP.Location = New System.Drawing.Point(128, 192)
        Me.SfpFiberP.Name = "SfpFiberP"
        Me.SfpFiberP.Size = New System.Drawing.Size(72, 20)
        Me.SfpFiberP.TabIndex = 176
        Me.SfpFiberP.Text = "-"
        Me.SfpFiberP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpFiberP.valrevexDisableBackColor = False
        Me.SfpFiberP.valrevexDisableText = True
        Me.SfpFiberP.valrevexDpName = "SfpFiberP"
        Me.SfpFiberP.valrevexGrpIndex = 15
        Me.SfpFiberP.Visible = False
        '
        'SfpTemperatureP
        '
        Me.SfpTemperatureP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpTemperatureP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpTemperatureP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpTemperatureP.ForeColor = System.Drawing.Color.Black
        Me.SfpTemperatureP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpTemperatureP.Location = New System.Drawing.Point(128, 170)
        Me.SfpTemperatureP.Name = "SfpTemperatureP"
        Me.SfpTemperatureP.Size = New System.Drawing.Size(144, 20)
        Me.SfpTemperatureP.TabIndex = 174
        Me.SfpTemperatureP.Text = "-"
        Me.SfpTemperatureP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpTemperatureP.valrevexDisableBackColor = False
        Me.SfpTemperatureP.valrevexDisableText = True
        Me.SfpTemperatureP.valrevexDpName = "SfpTemperatureP"
        Me.SfpTemperatureP.valrevexGrpIndex = 15
        Me.SfpTemperatureP.Visible = False
        '
        'lblsfpTemperatureP
        '
        Me.lblsfpTemperatureP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsfpTemperatureP.Location = New System.Drawing.Point(7, 170)
        Me.lblsfpTemperatureP.Name = "lblsfpTemperatureP"
        Me.lblsfpTemperatureP.Size = New System.Drawing.Size(120, 20)
        Me.lblsfpTemperatureP.TabIndex = 173
        Me.lblsfpTemperatureP.Text = "Temperature"
        Me.lblsfpTemperatureP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblsfpTemperatureP.valrevexDpName = "SfpTemperatureP"
        Me.lblsfpTemperatureP.valrevexGrpIndex = 15
        Me.lblsfpTemperatureP.Visible = False
        '
        'SfpLaserCurrentP
        '
        Me.SfpLaserCurrentP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpLaserCurrentP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpLaserCurrentP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpLaserCurrentP.ForeColor = System.Drawing.Color.Black
        Me.SfpLaserCurrentP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpLaserCurrentP.Location = New System.Drawing.Point(128, 126)
        Me.SfpLaserCurrentP.Name = "SfpLaserCurrentP"
        Me.SfpLaserCurrentP.Size = New System.Drawing.Size(144, 20)
        Me.SfpLaserCurrentP.TabIndex = 172
        Me.SfpLaserCurrentP.Text = "-"
        Me.SfpLaserCurrentP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpLaserCurrentP.valrevexDisableBackColor = False
        Me.SfpLaserCurrentP.valrevexDisableText = True
        Me.SfpLaserCurrentP.valrevexDpName = "SfpLaserCurrentP"
        Me.SfpLaserCurrentP.valrevexGrpIndex = 15
        Me.SfpLaserCurrentP.Visible = False
        '
        'lblSfpLaserCurrentP
        '
        Me.lblSfpLaserCurrentP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpLaserCurrentP.Location = New System.Drawing.Point(8, 126)
        Me.lblSfpLaserCurrentP.Name = "lblSfpLaserCurrentP"
        Me.lblSfpLaserCurrentP.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpLaserCurrentP.TabIndex = 171
        Me.lblSfpLaserCurrentP.Text = "Laser Current"
        Me.lblSfpLaserCurrentP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpLaserCurrentP.valrevexDpName = "SfpLaserCurrentP"
        Me.lblSfpLaserCurrentP.valrevexGrpIndex = 15
        Me.lblSfpLaserCurrentP.Visible = False
        '
        'SfpOpticLevelAlertP
        '
        Me.SfpOpticLevelAlertP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticLevelAlertP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticLevelAlertP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticLevelAlertP.Location = New System.Drawing.Point(128, 82)
        Me.SfpOpticLevelAlertP.Name = "SfpOpticLevelAlertP"
        Me.SfpOpticLevelAlertP.ReadOnly = True
        Me.SfpOpticLevelAlertP.Size = New System.Drawing.Size(144, 21)
        Me.SfpOpticLevelAlertP.TabIndex = 166
        Me.SfpOpticLevelAlertP.Text = "-"
        Me.SfpOpticLevelAlertP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SfpOpticLevelAlertP.valrevexDisableText = True
        Me.SfpOpticLevelAlertP.valrevexDpName = "OpticLevelAlertAtP"
        Me.SfpOpticLevelAlertP.valrevexGrpIndex = 15
        Me.SfpOpticLevelAlertP.Visible = False
        '
        'SfpOpticLevelFailP
        '
        Me.SfpOpticLevelFailP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticLevelFailP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticLevelFailP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticLevelFailP.Location = New System.Drawing.Point(128, 104)
        Me.SfpOpticLevelFailP.Name = "SfpOpticLevelFailP"
        Me.SfpOpticLevelFailP.ReadOnly = True
        Me.SfpOpticLevelFailP.Size = New System.Drawing.Size(144, 21)
        Me.SfpOpticLevelFailP.TabIndex = 168
        Me.SfpOpticLevelFailP.Text = "-"
        Me.SfpOpticLevelFailP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SfpOpticLevelFailP.valrevexDisableText = True
        Me.SfpOpticLevelFailP.valrevexDpName = "OpticLevelFailAtP"
        Me.SfpOpticLevelFailP.valrevexGrpIndex = 15
        Me.SfpOpticLevelFailP.Visible = False
        '
        'SfpOpticRcvLevelP
        '
        Me.SfpOpticRcvLevelP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticRcvLevelP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOpticRcvLevelP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticRcvLevelP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticRcvLevelP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpOpticRcvLevelP.Location = New System.Drawing.Point(128, 60)
        Me.SfpOpticRcvLevelP.Name = "SfpOpticRcvLevelP"
        Me.SfpOpticRcvLevelP.Size = New System.Drawing.Size(144, 20)
        Me.SfpOpticRcvLevelP.TabIndex = 164
        Me.SfpOpticRcvLevelP.Text = "-"
        Me.SfpOpticRcvLevelP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpOpticRcvLevelP.valrevexDisableBackColor = True
        Me.SfpOpticRcvLevelP.valrevexDisableText = True
        Me.SfpOpticRcvLevelP.valrevexDpName = "SfpOpticRcvLevelP"
        Me.SfpOpticRcvLevelP.valrevexGrpIndex = 15
        Me.SfpOpticRcvLevelP.Visible = False
        '
        'lblSfpOpticRcvLevelP
        '
        Me.lblSfpOpticRcvLevelP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticRcvLevelP.Location = New System.Drawing.Point(8, 60)
        Me.lblSfpOpticRcvLevelP.Name = "lblSfpOpticRcvLevelP"
        Me.lblSfpOpticRcvLevelP.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpOpticRcvLevelP.TabIndex = 163
        Me.lblSfpOpticRcvLevelP.Text = "Optic Rcv Level"
        Me.lblSfpOpticRcvLevelP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticRcvLevelP.valrevexDpName = "SfpOpticRcvLevelP"
        Me.lblSfpOpticRcvLevelP.valrevexGrpIndex = 15
        Me.lblSfpOpticRcvLevelP.Visible = False
        '
        'SFPStatusP
        '
        Me.SFPStatusP.BackColor = System.Drawing.SystemColors.Control
        Me.SFPStatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SFPStatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SFPStatusP.ForeColor = System.Drawing.Color.Black
        Me.SFPStatusP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SFPStatusP.Location = New System.Drawing.Point(128, 38)
        Me.SFPStatusP.Name = "SFPStatusP"
        Me.SFPStatusP.Size = New System.Drawing.Size(144, 20)
        Me.SFPStatusP.TabIndex = 162
        Me.SFPStatusP.Text = "-"
        Me.SFPStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SFPStatusP.valrevexDisableBackColor = False
        Me.SFPStatusP.valrevexDisableText = True
        Me.SFPStatusP.valrevexDpName = "SfpStatusP"
        Me.SFPStatusP.valrevexGrpIndex = 15
        Me.SFPStatusP.Visible = False
        '
        'lblSFPStatusP
        '
        Me.lblSFPStatusP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSFPStatusP.Location = New System.Drawing.Point(8, 38)
        Me.lblSFPStatusP.Name = "lblSFPStatusP"
        Me.lblSFPStatusP.Size = New System.Drawing.Size(120, 20)
        Me.lblSFPStatusP.TabIndex = 161
        Me.lblSFPStatusP.Text = "SFP Status"
        Me.lblSFPStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSFPStatusP.valrevexDpName = "SfpStatusP"
        Me.lblSFPStatusP.valrevexGrpIndex = 15
        Me.lblSFPStatusP.Visible = False
        '
        'SfpOpticSigStatusP
        '
        Me.SfpOpticSigStatusP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticSigStatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOpticSigStatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticSigStatusP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticSigStatusP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpOpticSigStatusP.Location = New System.Drawing.Point(128, 16)
        Me.SfpOpticSigStatusP.Name = "SfpOpticSigStatusP"
        Me.SfpOpticSigStatusP.Size = New System.Drawing.Size(144, 20)
        Me.SfpOpticSigStatusP.TabIndex = 160
        Me.SfpOpticSigStatusP.Text = "-"
        Me.SfpOpticSigStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpOpticSigStatusP.valrevexDisableBackColor = False
        Me.SfpOpticSigStatusP.valrevexDisableText = True
        Me.SfpOpticSigStatusP.valrevexDpName = "SfpOpticSigStatusP"
        Me.SfpOpticSigStatusP.valrevexGrpIndex = 15
        Me.SfpOpticSigStatusP.Visible = False
        '
        'lblSfpOpticSigStatusP
        '
        Me.lblSfpOpticSigStatusP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticSigStatusP.Location = New System.Drawing.Point(8, 16)
        Me.lblSfpOpticSigStatusP.Name = "lblSfpOpticSigStatusP"
        Me.lblSfpOpticSigStatusP.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpOpticSigStatusP.TabIndex = 159
        Me.lblSfpOpticSigStatusP.Text = "Optic Signal Status"
        Me.lblSfpOpticSigStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticSigStatusP.valrevexDpName = "SfpOpticSigStatusP"
        Me.lblSfpOpticSigStatusP.valrevexGrpIndex = 15
        Me.lblSfpOpticSigStatusP.Visible = False
        '
        'SfpOpticXmtLevelP
        '
        Me.SfpOpticXmtLevelP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticXmtLevelP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOpticXmtLevelP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticXmtLevelP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticXmtLevelP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpOpticXmtLevelP.Location = New System.Drawing.Point(128, 148)
        Me.SfpOpticXmtLevelP.Name = "SfpOpticXmtLevelP"
        Me.SfpOpticXmtLevelP.Size = New System.Drawing.Size(144, 20)
        Me.SfpOpticXmtLevelP.TabIndex = 158
        Me.SfpOpticXmtLevelP.Text = "-"
        Me.SfpOpticXmtLevelP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpOpticXmtLevelP.valrevexDisableBackColor = False
        Me.SfpOpticXmtLevelP.valrevexDisableText = True
        Me.SfpOpticXmtLevelP.valrevexDpName = "SfpOpticXmtLevelP"
        Me.SfpOpticXmtLevelP.valrevexGrpIndex = 15
        Me.SfpOpticXmtLevelP.Visible = False
        '
        'lblSfpOpticXmtLevelP
        '
        Me.lblSfpOpticXmtLevelP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticXmtLevelP.Location = New System.Drawing.Point(8, 148)
        Me.lblSfpOpticXmtLevelP.Name = "lblSfpOpticXmtLevelP"
        Me.lblSfpOpticXmtLevelP.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpOpticXmtLevelP.TabIndex = 157
        Me.lblSfpOpticXmtLevelP.Text = "Optic Xmt Level"
        Me.lblSfpOpticXmtLevelP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticXmtLevelP.valrevexDpName = "SfpOpticXmtLevelP"
        Me.lblSfpOpticXmtLevelP.valrevexGrpIndex = 15
        Me.lblSfpOpticXmtLevelP.Visible = False
        '
        'SfpVendorRevisionP
        '
        Me.SfpVendorRevisionP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorRevisionP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorRevisionP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorRevisionP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorRevisionP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpVendorRevisionP.Location = New System.Drawing.Point(232, 280)
        Me.SfpVendorRevisionP.Name = "SfpVendorRevisionP"
        Me.SfpVendorRevisionP.Size = New System.Drawing.Size(40, 20)
        Me.SfpVendorRevisionP.TabIndex = 121
        Me.SfpVendorRevisionP.Text = "-"
        Me.SfpVendorRevisionP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpVendorRevisionP.valrevexDisableBackColor = False
        Me.SfpVendorRevisionP.valrevexDisableText = True
        Me.SfpVendorRevisionP.valrevexDpName = "SfpVendorRevisionP"
        Me.SfpVendorRevisionP.valrevexGrpIndex = 15
        Me.SfpVendorRevisionP.Visible = False
        '
        'SfpVendorPartNumP
        '
        Me.SfpVendorPartNumP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorPartNumP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorPartNumP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorPartNumP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorPartNumP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpVendorPartNumP.Location = New System.Drawing.Point(128, 280)
        Me.SfpVendorPartNumP.Name = "SfpVendorPartNumP"
        Me.SfpVendorPartNumP.Size = New System.Drawing.Size(104, 20)
        Me.SfpVendorPartNumP.TabIndex = 119
        Me.SfpVendorPartNumP.Text = "-"
        Me.SfpVendorPartNumP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpVendorPartNumP.valrevexDisableBackColor = False
        Me.SfpVendorPartNumP.valrevexDisableText = True
        Me.SfpVendorPartNumP.valrevexDpName = "SfpVendorPartP"
        Me.SfpVendorPartNumP.valrevexGrpIndex = 15
        Me.SfpVendorPartNumP.Visible = False
        '
        'SfpVendorNameP
        '
        Me.SfpVendorNameP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorNameP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorNameP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorNameP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorNameP.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpVendorNameP.Location = New System.Drawing.Point(128, 258)
        Me.SfpVendorNameP.Name = "SfpVendorNameP"
        Me.SfpVendorNameP.Size = New System.Drawing.Size(144, 20)
        Me.SfpVendorNameP.TabIndex = 117
        Me.SfpVendorNameP.Text = "-"
        Me.SfpVendorNameP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpVendorNameP.valrevexDisableBackColor = False
        Me.SfpVendorNameP.valrevexDisableText = True
        Me.SfpVendorNameP.valrevexDpName = "SfpVendorNameP"
        Me.SfpVendorNameP.valrevexGrpIndex = 15
        Me.SfpVendorNameP.Visible = False
        '
        'lblSfpVendorNameP
        '
        Me.lblSfpVendorNameP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorNameP.Location = New System.Drawing.Point(8, 258)
        Me.lblSfpVendorNameP.Name = "lblSfpVendorNameP"
        Me.lblSfpVendorNameP.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpVendorNameP.TabIndex = 116
        Me.lblSfpVendorNameP.Text = "Vendor Name"
        Me.lblSfpVendorNameP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorNameP.valrevexDpName = "SfpVendorNameP"
        Me.lblSfpVendorNameP.valrevexGrpIndex = 15
        Me.lblSfpVendorNameP.Visible = False
        '
        'lblSfpVendorRevisionP
        '
        Me.lblSfpVendorRevisionP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorRevisionP.Location = New System.Drawing.Point(84, 280)
        Me.lblSfpVendorRevisionP.Name = "lblSfpVendorRevisionP"
        Me.lblSfpVendorRevisionP.Size = New System.Drawing.Size(44, 20)
        Me.lblSfpVendorRevisionP.TabIndex = 191
        Me.lblSfpVendorRevisionP.Text = "/Rev"
        Me.lblSfpVendorRevisionP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorRevisionP.valrevexDpName = "SfpVendorRevisionP"
        Me.lblSfpVendorRevisionP.valrevexGrpIndex = 15
        Me.lblSfpVendorRevisionP.Visible = False
        '
        'lblSfpVendorPartNumP
        '
        Me.lblSfpVendorPartNumP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorPartNumP.Location = New System.Drawing.Point(8, 280)
        Me.lblSfpVendorPartNumP.Name = "lblSfpVendorPartNumP"
        Me.lblSfpVendorPartNumP.Size = New System.Drawing.Size(88, 20)
        Me.lblSfpVendorPartNumP.TabIndex = 118
        Me.lblSfpVendorPartNumP.Text = "Vendor Part#"
        Me.lblSfpVendorPartNumP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorPartNumP.valrevexDpName = "SfpVendorPartP"
        Me.lblSfpVendorPartNumP.valrevexGrpIndex = 15
        Me.lblSfpVendorPartNumP.Visible = False
        '
        'lblSfpOpticLevelFailP
        '
        Me.lblSfpOpticLevelFailP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelFailP.Location = New System.Drawing.Point(32, 104)
        Me.lblSfpOpticLevelFailP.Name = "lblSfpOpticLevelFailP"
        Me.lblSfpOpticLevelFailP.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpOpticLevelFailP.TabIndex = 190
        Me.lblSfpOpticLevelFailP.Text = "Fail @"
        Me.lblSfpOpticLevelFailP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelFailP.valrevexDpName = "OpticLevelFailAtP"
        Me.lblSfpOpticLevelFailP.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelFailP.Visible = False
        '
        'lblSfpOpticLevelAlertP
        '
        Me.lblSfpOpticLevelAlertP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelAlertP.Location = New System.Drawing.Point(32, 82)
        Me.lblSfpOpticLevelAlertP.Name = "lblSfpOpticLevelAlertP"
        Me.lblSfpOpticLevelAlertP.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpOpticLevelAlertP.TabIndex = 187
        Me.lblSfpOpticLevelAlertP.Text = "Alert @"
        Me.lblSfpOpticLevelAlertP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelAlertP.valrevexDpName = "OpticLevelAlertAtP"
        Me.lblSfpOpticLevelAlertP.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelAlertP.Visible = False
        '
        'lblSfpCodeP
        '
        Me.lblSfpCodeP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
