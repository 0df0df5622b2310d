Partial Public Class CDAXv3
    Inherits UnitBaseControl

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.SfpOpticXmtLevelP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticXmtLevelP.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticXmtLevelP.FormatToType = valrevexLabel.FormatType.None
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
        Me.SfpVendorRevisionP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorRevisionP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorRevisionP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorRevisionP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorRevisionP.FormatToType = valrevexLabel.FormatType.None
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
        Me.SfpVendorPartNumP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorPartNumP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorPartNumP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorPartNumP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorPartNumP.FormatToType = valrevexLabel.FormatType.None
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
        Me.SfpVendorNameP.BackColor = System.Drawing.SystemColors.Control
        Me.SfpVendorNameP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorNameP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorNameP.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorNameP.FormatToType = valrevexLabel.FormatType.None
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
        Me.lblSfpVendorRevisionP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorRevisionP.Location = New System.Drawing.Point(84, 280)
        Me.lblSfpVendorRevisionP.Name = "lblSfpVendorRevisionP"
        Me.lblSfpVendorRevisionP.Size = New System.Drawing.Size(44, 20)
        Me.lblSfpVendorRevisionP.TabIndex = 191
        Me.lblSfpVendorRevisionP.Text = "/Rev"
        Me.lblSfpVendorRevisionP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorRevisionP.valrevexDpName = "SfpVendorPartP"
        Me.lblSfpVendorRevisionP.valrevexGrpIndex = 15
        Me.lblSfpVendorRevisionP.Visible = False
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
        Me.lblSfpOpticLevelFailP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelFailP.Location = New System.Drawing.Point(32, 104)
        Me.lblSfpOpticLevelFailP.Name = "lblSfpOpticLevelFailP"
        Me.lblSfpOpticLevelFailP.Size = New System.Drawing.Size(128, m_E1Option)
        Me.lblSfpOpticLevelFailP.TabIndex = 190
        Me.lblSfpOpticLevelFailP.Text = "Fail @"
        Me.lblSfpOpticLevelFailP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelFailP.valrevexDpName = "OpticLevelFailAtP"
        Me.lblSfpOpticLevelFailP.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelFailP.Visible = False
        Me.lblSfpOpticLevelAlertP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelAlertP.Location = New System.Drawing.Point(32, 82)
        Me.lblSfpOpticLevelAlertP.Name = "lblSfpOpticLevelAlertP"
        Me.lblSfpOpticLevelAlertP.Size = New System.Drawing.Size(128, m_E1Option)
        Me.lblSfpOpticLevelAlertP.TabIndex = 187
        Me.lblSfpOpticLevelAlertP.Text = "Alert @"
        Me.lblSfpOpticLevelAlertP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelAlertP.valrevexDpName = "OpticLevelAlertAtP"
        Me.lblSfpOpticLevelAlertP.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelAlertP.Visible = False
        Me.lblSfpCodeP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCodeP.Location = New System.Drawing.Point(8, 236)
        Me.lblSfpCodeP.Name = "lblSfpCodeP"
        Me.lblSfpCodeP.Size = New System.Drawing.Size(48, 20)
        Me.lblSfpCodeP.TabIndex = 185
        Me.lblSfpCodeP.Text = "Code /"
        Me.lblSfpCodeP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCodeP.valrevexDpName = "SfpCodeP"
        Me.lblSfpCodeP.valrevexGrpIndex = 15
        Me.lblSfpCodeP.Visible = False
        Me.lblSfpDistanceP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpDistanceP.Location = New System.Drawing.Point(8, 214)
        Me.lblSfpDistanceP.Name = "lblSfpDistanceP"
        Me.lblSfpDistanceP.Size = New System.Drawing.Size(64, 20)
        Me.lblSfpDistanceP.TabIndex = 177
        Me.lblSfpDistanceP.Text = "Distance /"
        Me.lblSfpDistanceP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpDistanceP.valrevexDpName = "SfpDistanceP"
        Me.lblSfpDistanceP.valrevexGrpIndex = 15
        Me.lblSfpDistanceP.Visible = False
        Me.lblSfpLineP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSfpLineP.Location = New System.Drawing.Point(2, 304)
        Me.lblSfpLineP.Name = "lblSfpLineP"
        Me.lblSfpLineP.Size = New System.Drawing.Size(278, 2)
        Me.lblSfpLineP.TabIndex = 599
        Me.lblSfpLineP.Visible = False
        Me.lblSfpBERNearP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpBERNearP.Location = New System.Drawing.Point(8, c_grbUnit_Location_Y__without_Evol_Mode)
        Me.lblSfpBERNearP.Name = "lblSfpBERNearP"
        Me.lblSfpBERNearP.Size = New System.Drawing.Size(72, 20)
        Me.lblSfpBERNearP.TabIndex = 198
        Me.lblSfpBERNearP.Text = "Local BER /"
        Me.lblSfpBERNearP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpBERNearP.valrevexDpName = "BERNearP"
        Me.lblSfpBERNearP.valrevexGrpIndex = 15
        Me.lblSfpBERNearP.Visible = False
        Me.lblSfpBERFarP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpBERFarP.Location = New System.Drawing.Point(8, 384)
        Me.lblSfpBERFarP.Name = "lblSfpBERFarP"
        Me.lblSfpBERFarP.Size = New System.Drawing.Size(64, 20)
        Me.lblSfpBERFarP.TabIndex = 200
        Me.lblSfpBERFarP.Text = "Far BER /"
        Me.lblSfpBERFarP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpBERFarP.valrevexDpName = "BERFarP"
        Me.lblSfpBERFarP.valrevexGrpIndex = 15
        Me.lblSfpBERFarP.Visible = False
        Me.grbSfpPortQ.Controls.Add(Me.SfpBERFarQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpBERNearQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpCvFarQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpCvNearQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpForceAISQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpLoopbackQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpLineQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpClearCvQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpSendCvQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpCvFarQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpCvNearQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblMessage2Q)
        Me.grbSfpPortQ.Controls.Add(Me.lblMessage1Q)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpSerialNumQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpConnectorQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpCodeQ)
        Me.grbSfpPortQ.Controls.Add(Me.sfpWavelengthQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpSerialNumQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpTemperatureQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpTemperatureQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpOpticXmtLevelQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpOpticXmtLevelQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpLaserCurrentQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpLaserCurrentQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpOpticLevelAlertQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpOpticLevelFailQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpOpticRcvLevelQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpOpticRcvLevelQ)
        Me.grbSfpPortQ.Controls.Add(Me.SFPStatusQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSFPStatusQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpOpticSigStatusQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpOpticSigStatusQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpConnectorQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpWavelengthQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpDistanceQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpFiberQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpVendorRevisionQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpVendorPartNumQ)
        Me.grbSfpPortQ.Controls.Add(Me.SfpVendorNameQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpVendorNameQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpVendorRevisionQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpVendorPartNumQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpOpticLevelFailQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpOpticLevelAlertQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpCodeQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpFiberQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpDistanceQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpLoopbackQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpForceAISQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpBERNearQ)
        Me.grbSfpPortQ.Controls.Add(Me.lblSfpBERFarQ)
        Me.grbSfpPortQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSfpPortQ.Location = New System.Drawing.Point(8, 8)
        Me.grbSfpPortQ.Name = "grbSfpPortQ"
        Me.grbSfpPortQ.Size = New System.Drawing.Size(282, c_grbLocation_Location_Y_with_Evol_Mode)
        Me.grbSfpPortQ.TabIndex = 89
        Me.grbSfpPortQ.TabStop = False
        Me.grbSfpPortQ.Text = "Optic Port Q"
        Me.SfpBERFarQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpBERFarQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpBERFarQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpBERFarQ.ForeColor = System.Drawing.Color.Black
        Me.SfpBERFarQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpBERFarQ.Location = New System.Drawing.Point(130, 384)
        Me.SfpBERFarQ.Name = "SfpBERFarQ"
        Me.SfpBERFarQ.Size = New System.Drawing.Size(72, 20)
        Me.SfpBERFarQ.TabIndex = 600
        Me.SfpBERFarQ.Text = "-"
        Me.SfpBERFarQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpBERFarQ.valrevexDisableBackColor = False
        Me.SfpBERFarQ.valrevexDisableText = True
        Me.SfpBERFarQ.valrevexDpName = "BERFarQ"
        Me.SfpBERFarQ.valrevexGrpIndex = 15
        Me.SfpBERFarQ.Visible = False
        Me.SfpBERNearQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpBERNearQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpBERNearQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpBERNearQ.ForeColor = System.Drawing.Color.Black
        Me.SfpBERNearQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpBERNearQ.Location = New System.Drawing.Point(130, c_grbUnit_Location_Y__without_Evol_Mode)
        Me.SfpBERNearQ.Name = "SfpBERNearQ"
        Me.SfpBERNearQ.Size = New System.Drawing.Size(72, 20)
        Me.SfpBERNearQ.TabIndex = 598
        Me.SfpBERNearQ.Text = "-"
        Me.SfpBERNearQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpBERNearQ.valrevexDisableBackColor = False
        Me.SfpBERNearQ.valrevexDisableText = True
        Me.SfpBERNearQ.valrevexDpName = "BERNearQ"
        Me.SfpBERNearQ.valrevexGrpIndex = 15
        Me.SfpBERNearQ.Visible = False
        Me.SfpCvFarQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCvFarQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCvFarQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCvFarQ.ForeColor = System.Drawing.Color.Black
        Me.SfpCvFarQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpCvFarQ.Location = New System.Drawing.Point(202, 384)
        Me.SfpCvFarQ.Name = "SfpCvFarQ"
        Me.SfpCvFarQ.Size = New System.Drawing.Size(72, 20)
        Me.SfpCvFarQ.TabIndex = 596
        Me.SfpCvFarQ.Text = "-"
        Me.SfpCvFarQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCvFarQ.valrevexDisableBackColor = False
        Me.SfpCvFarQ.valrevexDisableText = True
        Me.SfpCvFarQ.valrevexDpName = "CvFarQ"
        Me.SfpCvFarQ.valrevexGrpIndex = 15
        Me.SfpCvFarQ.Visible = False
        Me.SfpCvNearQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCvNearQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCvNearQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCvNearQ.ForeColor = System.Drawing.Color.Black
        Me.SfpCvNearQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpCvNearQ.Location = New System.Drawing.Point(202, c_grbUnit_Location_Y__without_Evol_Mode)
        Me.SfpCvNearQ.Name = "SfpCvNearQ"
        Me.SfpCvNearQ.Size = New System.Drawing.Size(72, 20)
        Me.SfpCvNearQ.TabIndex = 594
        Me.SfpCvNearQ.Text = "-"
        Me.SfpCvNearQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCvNearQ.valrevexDisableBackColor = False
        Me.SfpCvNearQ.valrevexDisableText = True
        Me.SfpCvNearQ.valrevexDpName = "CvNearQ"
        Me.SfpCvNearQ.valrevexGrpIndex = 15
        Me.SfpCvNearQ.Visible = False
        Me.SfpForceAISQ.BackColor = System.Drawing.SystemColors.Window
        Me.SfpForceAISQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SfpForceAISQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpForceAISQ.ForeColor = System.Drawing.Color.Black
        Me.SfpForceAISQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SfpForceAISQ.ItemHeight = AlertsGroupIndex
        Me.SfpForceAISQ.Location = New System.Drawing.Point(130, 336)
        Me.SfpForceAISQ.MaxDropDownItems = 15
        Me.SfpForceAISQ.Name = "SfpForceAISQ"
        Me.SfpForceAISQ.Size = New System.Drawing.Size(144, m_E1Option)
        Me.SfpForceAISQ.TabIndex = 605
        Me.SfpForceAISQ.ValuesToDiscard = Nothing
        Me.SfpForceAISQ.ValuesToKeep = Nothing
        Me.SfpForceAISQ.valrevexDisableText = False
        Me.SfpForceAISQ.valrevexDpAdditionalValue = Nothing
        Me.SfpForceAISQ.valrevexDpMax = CType(0, Long)
        Me.SfpForceAISQ.valrevexDpMin = CType(0, Long)
        Me.SfpForceAISQ.valrevexDpName = "SfpForceAis"
        Me.SfpForceAISQ.valrevexGrpIndex = 15
        Me.SfpForceAISQ.Visible = False
        Me.SfpLoopbackQ.BackColor = System.Drawing.SystemColors.Window
        Me.SfpLoopbackQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SfpLoopbackQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpLoopbackQ.ForeColor = System.Drawing.Color.Black
        Me.SfpLoopbackQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SfpLoopbackQ.ItemHeight = AlertsGroupIndex
        Me.SfpLoopbackQ.Location = New System.Drawing.Point(130, 312)
        Me.SfpLoopbackQ.MaxDropDownItems = 15
        Me.SfpLoopbackQ.Name = "SfpLoopbackQ"
        Me.SfpLoopbackQ.Size = New System.Drawing.Size(144, m_E1Option)
        Me.SfpLoopbackQ.TabIndex = 604
        Me.SfpLoopbackQ.ValuesToDiscard = Nothing
        Me.SfpLoopbackQ.ValuesToKeep = Nothing
        Me.SfpLoopbackQ.valrevexDisableText = False
        Me.SfpLoopbackQ.valrevexDpAdditionalValue = Nothing
        Me.SfpLoopbackQ.valrevexDpMax = CType(0, Long)
        Me.SfpLoopbackQ.valrevexDpMin = CType(0, Long)
        Me.SfpLoopbackQ.valrevexDpName = "SfpLoopback"
        Me.SfpLoopbackQ.valrevexGrpIndex = 15
        Me.SfpLoopbackQ.Visible = False
        Me.lblSfpLineQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSfpLineQ.Location = New System.Drawing.Point(2, 304)
        Me.lblSfpLineQ.Name = "lblSfpLineQ"
        Me.lblSfpLineQ.Size = New System.Drawing.Size(278, 2)
        Me.lblSfpLineQ.TabIndex = 603
        Me.lblSfpLineQ.Visible = False
        Me.SfpClearCvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.SfpClearCvQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpClearCvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SfpClearCvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SfpClearCvQ.ForeColor = System.Drawing.Color.Black
        Me.SfpClearCvQ.Location = New System.Drawing.Point(148, 414)
        Me.SfpClearCvQ.Name = "SfpClearCvQ"
        Me.SfpClearCvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfpClearCvQ.Size = New System.Drawing.Size(112, 20)
        Me.SfpClearCvQ.TabIndex = 602
        Me.SfpClearCvQ.Text = "Clear CV Counts"
        Me.SfpClearCvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpClearCvQ.UseVisualStyleBackColor = False
        Me.SfpClearCvQ.valrevexAllowCheckedWhenDisabled = False
        Me.SfpClearCvQ.valrevexDisableBackColor = False
        Me.SfpClearCvQ.valrevexDisableText = False
        Me.SfpClearCvQ.valrevexDpName = "ClearCvQ"
        Me.SfpClearCvQ.valrevexGrpIndex = 15
        Me.SfpClearCvQ.Visible = False
        Me.SfpSendCvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.SfpSendCvQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpSendCvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SfpSendCvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SfpSendCvQ.ForeColor = System.Drawing.Color.Black
        Me.SfpSendCvQ.Location = New System.Drawing.Point(20, 414)
        Me.SfpSendCvQ.Name = "SfpSendCvQ"
        Me.SfpSendCvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SfpSendCvQ.Size = New System.Drawing.Size(112, 20)
        Me.SfpSendCvQ.TabIndex = 601
        Me.SfpSendCvQ.Text = "Insert Single CV"
        Me.SfpSendCvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpSendCvQ.UseVisualStyleBackColor = False
        Me.SfpSendCvQ.valrevexAllowCheckedWhenDisabled = False
        Me.SfpSendCvQ.valrevexDisableBackColor = False
        Me.SfpSendCvQ.valrevexDisableText = False
        Me.SfpSendCvQ.valrevexDpName = "SendCv"
        Me.SfpSendCvQ.valrevexGrpIndex = 15
        Me.SfpSendCvQ.Visible = False
        Me.lblSfpCvFarQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCvFarQ.Location = New System.Drawing.Point(61, 384)
        Me.lblSfpCvFarQ.Name = "lblSfpCvFarQ"
        Me.lblSfpCvFarQ.Size = New System.Drawing.Size(66, 20)
        Me.lblSfpCvFarQ.TabIndex = 595
        Me.lblSfpCvFarQ.Text = "CV Count"
        Me.lblSfpCvFarQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCvFarQ.valrevexDpName = "CvFarQ"
        Me.lblSfpCvFarQ.valrevexGrpIndex = 15
        Me.lblSfpCvFarQ.Visible = False
        Me.lblSfpCvNearQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCvNearQ.Location = New System.Drawing.Point(72, c_grbUnit_Location_Y__without_Evol_Mode)
        Me.lblSfpCvNearQ.Name = "lblSfpCvNearQ"
        Me.lblSfpCvNearQ.Size = New System.Drawing.Size(56, 20)
        Me.lblSfpCvNearQ.TabIndex = 593
        Me.lblSfpCvNearQ.Text = "CV Count"
        Me.lblSfpCvNearQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCvNearQ.valrevexDpName = "CvNearQ"
        Me.lblSfpCvNearQ.valrevexGrpIndex = 15
        Me.lblSfpCvNearQ.Visible = False
        Me.lblMessage2Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage2Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2Q.Location = New System.Drawing.Point(61, 104)
        Me.lblMessage2Q.Name = "lblMessage2Q"
        Me.lblMessage2Q.Size = New System.Drawing.Size(160, 56)
        Me.lblMessage2Q.TabIndex = 138
        Me.lblMessage2Q.Text = "To enable Optic Port Q, set Port Q mode to ""Optic"" in the Cross-Connect tab"
        Me.lblMessage2Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessage2Q.Visible = False
        Me.lblMessage1Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage1Q.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1Q.Location = New System.Drawing.Point(61, 80)
        Me.lblMessage1Q.Name = "lblMessage1Q"
        Me.lblMessage1Q.Size = New System.Drawing.Size(160, NumOfRowsT1)
        Me.lblMessage1Q.TabIndex = 137
        Me.lblMessage1Q.Text = "Not Enabled"
        Me.lblMessage1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessage1Q.Visible = False
        Me.lblSfpSerialNumQ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpSerialNumQ.Location = New System.Drawing.Point(51, 236)
        Me.lblSfpSerialNumQ.Name = "lblSfpSerialNumQ"
        Me.lblSfpSerialNumQ.Size = New System.Drawing.Size(72, 20)
        Me.lblSfpSerialNumQ.TabIndex = 111
        Me.lblSfpSerialNumQ.Text = "Serial #"
        Me.lblSfpSerialNumQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpSerialNumQ.valrevexDpName = "SfpSerialNumQ"
        Me.lblSfpSerialNumQ.valrevexGrpIndex = 15
        Me.lblSfpSerialNumQ.Visible = False
        Me.lblSfpConnectorQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpConnectorQ.Location = New System.Drawing.Point(47, 192)
        Me.lblSfpConnectorQ.Name = "lblSfpConnectorQ"
        Me.lblSfpConnectorQ.Size = New System.Drawing.Size(74, 20)
        Me.lblSfpConnectorQ.TabIndex = 87
        Me.lblSfpConnectorQ.Text = "Connector"
        Me.lblSfpConnectorQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpConnectorQ.valrevexDpName = "SfpConnectorQ"
        Me.lblSfpConnectorQ.valrevexGrpIndex = 15
        Me.lblSfpConnectorQ.Visible = False
        Me.SfpCodeQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpCodeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpCodeQ.ForeColor = System.Drawing.Color.Black
        Me.SfpCodeQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpCodeQ.Location = New System.Drawing.Point(128, 236)
        Me.SfpCodeQ.Name = "SfpCodeQ"
        Me.SfpCodeQ.Size = New System.Drawing.Size(40, 20)
        Me.SfpCodeQ.TabIndex = 135
        Me.SfpCodeQ.Text = "-"
        Me.SfpCodeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpCodeQ.valrevexDisableBackColor = False
        Me.SfpCodeQ.valrevexDisableText = True
        Me.SfpCodeQ.valrevexDpName = "SfpCodeQ"
        Me.SfpCodeQ.valrevexGrpIndex = 15
        Me.SfpCodeQ.Visible = False
        Me.sfpWavelengthQ.BackColor = System.Drawing.SystemColors.Control
        Me.sfpWavelengthQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sfpWavelengthQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sfpWavelengthQ.ForeColor = System.Drawing.Color.Black
        Me.sfpWavelengthQ.FormatToType = valrevexLabel.FormatType.None
        Me.sfpWavelengthQ.Location = New System.Drawing.Point(200, 214)
        Me.sfpWavelengthQ.Name = "sfpWavelengthQ"
        Me.sfpWavelengthQ.Size = New System.Drawing.Size(72, 20)
        Me.sfpWavelengthQ.TabIndex = 86
        Me.sfpWavelengthQ.Text = "-"
        Me.sfpWavelengthQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.sfpWavelengthQ.valrevexDisableBackColor = False
        Me.sfpWavelengthQ.valrevexDisableText = True
        Me.sfpWavelengthQ.valrevexDpName = "SfpWaveLengthQ"
        Me.sfpWavelengthQ.valrevexGrpIndex = 15
        Me.sfpWavelengthQ.Visible = False
        Me.SfpSerialNumQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpSerialNumQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpSerialNumQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpSerialNumQ.ForeColor = System.Drawing.Color.Black
        Me.SfpSerialNumQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpSerialNumQ.Location = New System.Drawing.Point(168, 236)
        Me.SfpSerialNumQ.Name = "SfpSerialNumQ"
        Me.SfpSerialNumQ.Size = New System.Drawing.Size(104, 20)
        Me.SfpSerialNumQ.TabIndex = 112
        Me.SfpSerialNumQ.Text = "-"
        Me.SfpSerialNumQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpSerialNumQ.valrevexDisableBackColor = False
        Me.SfpSerialNumQ.valrevexDisableText = True
        Me.SfpSerialNumQ.valrevexDpName = "SfpSerialNumQ"
        Me.SfpSerialNumQ.valrevexGrpIndex = 15
        Me.SfpSerialNumQ.Visible = False
        Me.SfpTemperatureQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpTemperatureQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpTemperatureQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpTemperatureQ.ForeColor = System.Drawing.Color.Black
        Me.SfpTemperatureQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpTemperatureQ.Location = New System.Drawing.Point(128, 170)
        Me.SfpTemperatureQ.Name = "SfpTemperatureQ"
        Me.SfpTemperatureQ.Size = New System.Drawing.Size(144, 20)
        Me.SfpTemperatureQ.TabIndex = 133
        Me.SfpTemperatureQ.Text = "-"
        Me.SfpTemperatureQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpTemperatureQ.valrevexDisableBackColor = False
        Me.SfpTemperatureQ.valrevexDisableText = True
        Me.SfpTemperatureQ.valrevexDpName = "SfpTemperatureQ"
        Me.SfpTemperatureQ.valrevexGrpIndex = 15
        Me.SfpTemperatureQ.Visible = False
        Me.lblSfpTemperatureQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpTemperatureQ.Location = New System.Drawing.Point(7, 170)
        Me.lblSfpTemperatureQ.Name = "lblSfpTemperatureQ"
        Me.lblSfpTemperatureQ.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpTemperatureQ.TabIndex = 132
        Me.lblSfpTemperatureQ.Text = "Temperature"
        Me.lblSfpTemperatureQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpTemperatureQ.valrevexDpName = "SfpTemperatureQ"
        Me.lblSfpTemperatureQ.valrevexGrpIndex = 15
        Me.lblSfpTemperatureQ.Visible = False
        Me.SfpOpticXmtLevelQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticXmtLevelQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOpticXmtLevelQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticXmtLevelQ.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticXmtLevelQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpOpticXmtLevelQ.Location = New System.Drawing.Point(128, 148)
        Me.SfpOpticXmtLevelQ.Name = "SfpOpticXmtLevelQ"
        Me.SfpOpticXmtLevelQ.Size = New System.Drawing.Size(144, 20)
        Me.SfpOpticXmtLevelQ.TabIndex = 131
        Me.SfpOpticXmtLevelQ.Text = "-"
        Me.SfpOpticXmtLevelQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpOpticXmtLevelQ.valrevexDisableBackColor = False
        Me.SfpOpticXmtLevelQ.valrevexDisableText = True
        Me.SfpOpticXmtLevelQ.valrevexDpName = "SfpOpticXmtLevelQ"
        Me.SfpOpticXmtLevelQ.valrevexGrpIndex = 15
        Me.SfpOpticXmtLevelQ.Visible = False
        Me.lblSfpOpticXmtLevelQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticXmtLevelQ.Location = New System.Drawing.Point(8, 148)
        Me.lblSfpOpticXmtLevelQ.Name = "lblSfpOpticXmtLevelQ"
        Me.lblSfpOpticXmtLevelQ.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpOpticXmtLevelQ.TabIndex = 130
        Me.lblSfpOpticXmtLevelQ.Text = "Optic Xmt Level"
        Me.lblSfpOpticXmtLevelQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticXmtLevelQ.valrevexDpName = "SfpOpticXmtLevelQ"
        Me.lblSfpOpticXmtLevelQ.valrevexGrpIndex = 15
        Me.lblSfpOpticXmtLevelQ.Visible = False
        Me.SfpLaserCurrentQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpLaserCurrentQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpLaserCurrentQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpLaserCurrentQ.ForeColor = System.Drawing.Color.Black
        Me.SfpLaserCurrentQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpLaserCurrentQ.Location = New System.Drawing.Point(128, 126)
        Me.SfpLaserCurrentQ.Name = "SfpLaserCurrentQ"
        Me.SfpLaserCurrentQ.Size = New System.Drawing.Size(144, 20)
        Me.SfpLaserCurrentQ.TabIndex = 129
        Me.SfpLaserCurrentQ.Text = "-"
        Me.SfpLaserCurrentQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpLaserCurrentQ.valrevexDisableBackColor = False
        Me.SfpLaserCurrentQ.valrevexDisableText = True
        Me.SfpLaserCurrentQ.valrevexDpName = "SfpLaserCurrentQ"
        Me.SfpLaserCurrentQ.valrevexGrpIndex = 15
        Me.SfpLaserCurrentQ.Visible = False
        Me.lblSfpLaserCurrentQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpLaserCurrentQ.Location = New System.Drawing.Point(8, 126)
        Me.lblSfpLaserCurrentQ.Name = "lblSfpLaserCurrentQ"
        Me.lblSfpLaserCurrentQ.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpLaserCurrentQ.TabIndex = 128
        Me.lblSfpLaserCurrentQ.Text = "Laser Current"
        Me.lblSfpLaserCurrentQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpLaserCurrentQ.valrevexDpName = "SfpLaserCurrentQ"
        Me.lblSfpLaserCurrentQ.valrevexGrpIndex = 15
        Me.lblSfpLaserCurrentQ.Visible = False
        Me.SfpOpticLevelAlertQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticLevelAlertQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticLevelAlertQ.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticLevelAlertQ.Location = New System.Drawing.Point(128, 82)
        Me.SfpOpticLevelAlertQ.Name = "SfpOpticLevelAlertQ"
        Me.SfpOpticLevelAlertQ.ReadOnly = True
        Me.SfpOpticLevelAlertQ.Size = New System.Drawing.Size(144, m_E1Option)
        Me.SfpOpticLevelAlertQ.TabIndex = 125
        Me.SfpOpticLevelAlertQ.Text = "-"
        Me.SfpOpticLevelAlertQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SfpOpticLevelAlertQ.valrevexDisableText = True
        Me.SfpOpticLevelAlertQ.valrevexDpName = "OpticLevelAlertAtQ"
        Me.SfpOpticLevelAlertQ.valrevexGrpIndex = 15
        Me.SfpOpticLevelAlertQ.Visible = False
        Me.SfpOpticLevelFailQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticLevelFailQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticLevelFailQ.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticLevelFailQ.Location = New System.Drawing.Point(128, 104)
        Me.SfpOpticLevelFailQ.Name = "SfpOpticLevelFailQ"
        Me.SfpOpticLevelFailQ.ReadOnly = True
        Me.SfpOpticLevelFailQ.Size = New System.Drawing.Size(144, m_E1Option)
        Me.SfpOpticLevelFailQ.TabIndex = 127
        Me.SfpOpticLevelFailQ.Text = "-"
        Me.SfpOpticLevelFailQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SfpOpticLevelFailQ.valrevexDisableText = True
        Me.SfpOpticLevelFailQ.valrevexDpName = "OpticLevelFailAtQ"
        Me.SfpOpticLevelFailQ.valrevexGrpIndex = 15
        Me.SfpOpticLevelFailQ.Visible = False
        Me.SfpOpticRcvLevelQ.BackColor = System.Drawing.SystemColors.Control
        Me.SfpOpticRcvLevelQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOpticRcvLevelQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOpticRcvLevelQ.ForeColor = System.Drawing.Color.Black
        Me.SfpOpticRcvLevelQ.FormatToType = valrevexLabel.FormatType.None
        Me.SfpOpticRcvLevelQ.Location = New System.Drawing.Point(128, 60)
        Me.SfpOpticRcvLevelQ.Name = "SfpOpticRcvLevelQ"
        Me.SfpOpticRcvLevelQ.Size = New System.Drawing.Size(144, 20)
        Me.SfpOpticRcvLevelQ.TabIndex = 123
        Me.SfpOpticRcvLevelQ.Text = "-"
        Me.SfpOpticRcvLevelQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpOpticRcvLevelQ.valrevexDisableBackColor = True
        Me.SfpOpticRcvLevelQ.valrevexDisableText = True
        Me.SfpOpticRcvLevelQ.valrevexDpName = "SfpOpticRcvLevelQ"
        Me.SfpOpticRcvLevelQ.valrevexGrpIndex = 15
        Me.SfpOpticRcvLevelQ.Visible = False
        Me.lblSfpOpticRcvLevelQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticRcvLevelQ.Location = New System.Drawing.Point(7, 60)
        Me.lblSfpOpticRcvLevelQ.Name = "lblSfpOpticRcvLevelQ"
        Me.lblSfpOpticRcvLevelQ.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpOpticRcvLevelQ.TabIndex = 122
        Me.lblSfpOpticRcvLevelQ.Text = "Optic Rcv Level"
        Me.lblSfpOpticRcvLevelQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticRcvLevelQ.valrevexDpName = "SfpOpticRcvLevelQ"
        Me.lblSfpOpticRcvLevelQ.valrevexGrpIndex = 15
        Me.lblSfpOpticRcvLevelQ.Visible = False
        Me.SFPStatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.SFPStatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SFPStatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SFPStatusQ.ForeColor = System.Drawing.Color.Black
        Me.SFPStatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.SFPStatusQ.Location = New System.Drawing.Point(128, 38)
        Me.SFPStatusQ.Name = "SFPStatusQ"
    End Sub

End Class
