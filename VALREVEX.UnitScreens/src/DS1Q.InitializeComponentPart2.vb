Option Strict Off
Option Explicit On

Partial Public Class DS1Q
    Inherits UnitBaseControl
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.FarBerR.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR.ForeColor = System.Drawing.Color.Black
        Me.FarBerR.FormatToType = valrevexLabel.FormatType.None
        Me.FarBerR.Location = New System.Drawing.Point(192, 241)
        Me.FarBerR.Name = "FarBerR"
        Me.FarBerR.Size = New System.Drawing.Size(55, 18)
        Me.FarBerR.TabIndex = 351
        Me.FarBerR.Text = "-"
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
        Me.FarBerS.Location = New System.Drawing.Point(95, 241)
        Me.FarBerS.Name = "FarBerS"
        Me.FarBerS.Size = New System.Drawing.Size(55, 18)
        Me.FarBerS.TabIndex = 350
        Me.FarBerS.Text = "-"
        Me.FarBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS.valrevexDisableBackColor = False
        Me.FarBerS.valrevexDisableText = False
        Me.FarBerS.valrevexDpName = "Bip2Feber"
        Me.FarBerS.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 241)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(88, 18)
        Me.lblFarBer.TabIndex = 349
        Me.lblFarBer.Text = "Far BER/Count"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 184)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(88, 18)
        Me.lblRTest.TabIndex = 348
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvByte"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 121)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(88, 21)
        Me.lblSoy.TabIndex = 343
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblVt
        '
        Me.lblVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVt.Location = New System.Drawing.Point(6, 61)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(88, 18)
        Me.lblVt.TabIndex = 342
        Me.lblVt.Text = "VT#"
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
        Me.lblJvtP.TabIndex = 332
        Me.lblJvtP.Text = "JVT-P"
        Me.lblJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtQ.Location = New System.Drawing.Point(289, 11)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtQ.TabIndex = 331
        Me.lblJvtQ.Text = "JVT-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtR.Location = New System.Drawing.Point(192, 11)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtR.TabIndex = 330
        Me.lblJvtR.Text = "JVT-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtS.Location = New System.Drawing.Point(95, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtS.TabIndex = 329
        Me.lblJvtS.Text = "JVT-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtP
        '
        Me.VtP.BackColor = System.Drawing.SystemColors.Control
        Me.VtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtP.ForeColor = System.Drawing.Color.Black
        Me.VtP.FormatToType = valrevexLabel.FormatType.None
        Me.VtP.Location = New System.Drawing.Point(386, 61)
        Me.VtP.Name = "VtP"
        Me.VtP.Size = New System.Drawing.Size(94, 18)
        Me.VtP.TabIndex = 325
        Me.VtP.Text = "-"
        Me.VtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtP.valrevexDisableBackColor = False
        Me.VtP.valrevexDisableText = False
        Me.VtP.valrevexDpArrayIndex = 3
        Me.VtP.valrevexDpName = "JvtVt"
        Me.VtP.valrevexGrpIndex = 1
        '
        'StatusP
        '
        Me.StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusP.ForeColor = System.Drawing.Color.Black
        Me.StatusP.FormatToType = valrevexLabel.FormatType.None
        Me.StatusP.Location = New System.Drawing.Point(386, 25)
        Me.StatusP.Name = "StatusP"
        Me.StatusP.Size = New System.Drawing.Size(94, 18)
        Me.StatusP.TabIndex = 321
        Me.StatusP.Text = "-"
        Me.StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusP.valrevexDisableBackColor = False
        Me.StatusP.valrevexDisableText = False
        Me.StatusP.valrevexDpArrayIndex = 3
        Me.StatusP.valrevexDpName = "JvtStatus"
        Me.StatusP.valrevexGrpIndex = 1
        '
        'OutputP
        '
        Me.OutputP.BackColor = System.Drawing.SystemColors.Control
        Me.OutputP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputP.ForeColor = System.Drawing.Color.Black
        Me.OutputP.FormatToType = valrevexLabel.FormatType.None
        Me.OutputP.Location = New System.Drawing.Point(386, 43)
        Me.OutputP.Name = "OutputP"
        Me.OutputP.Size = New System.Drawing.Size(94, 18)
        Me.OutputP.TabIndex = 320
        Me.OutputP.Text = "-"
        Me.OutputP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputP.valrevexDisableBackColor = False
        Me.OutputP.valrevexDisableText = False
        Me.OutputP.valrevexDpArrayIndex = 3
        Me.OutputP.valrevexDpName = "JvtOnline"
        Me.OutputP.valrevexGrpIndex = 1
        '
        'VtQ
        '
        Me.VtQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtQ.ForeColor = System.Drawing.Color.Black
        Me.VtQ.FormatToType = valrevexLabel.FormatType.None
        Me.VtQ.Location = New System.Drawing.Point(289, 61)
        Me.VtQ.Name = "VtQ"
        Me.VtQ.Size = New System.Drawing.Size(94, 18)
        Me.VtQ.TabIndex = 312
        Me.VtQ.Text = "-"
        Me.VtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtQ.valrevexDisableBackColor = False
        Me.VtQ.valrevexDisableText = False
        Me.VtQ.valrevexDpArrayIndex = 2
        Me.VtQ.valrevexDpName = "JvtVt"
        Me.VtQ.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(289, 220)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(94, 21)
        Me.ThreshQ.TabIndex = 311
        Me.ThreshQ.ValuesToDiscard = Nothing
        Me.ThreshQ.ValuesToKeep = Nothing
        Me.ThreshQ.valrevexDisableText = False
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpArrayIndex = 2
        Me.ThreshQ.valrevexDpMax = 0
        Me.ThreshQ.valrevexDpMin = 0
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'LocCntQ
        '
        Me.LocCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntQ.Location = New System.Drawing.Point(344, 202)
        Me.LocCntQ.Name = "LocCntQ"
        Me.LocCntQ.Size = New System.Drawing.Size(39, 18)
        Me.LocCntQ.TabIndex = 310
        Me.LocCntQ.Text = "-"
        Me.LocCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ.valrevexDisableBackColor = False
        Me.LocCntQ.valrevexDisableText = False
        Me.LocCntQ.valrevexDpArrayIndex = 2
        Me.LocCntQ.valrevexDpName = "Bip2Count"
        Me.LocCntQ.valrevexGrpIndex = 1
        '
        'LocBerQ
        '
        Me.LocBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerQ.Location = New System.Drawing.Point(289, 202)
        Me.LocBerQ.Name = "LocBerQ"
        Me.LocBerQ.Size = New System.Drawing.Size(55, 18)
        Me.LocBerQ.TabIndex = 309
        Me.LocBerQ.Text = "-"
        Me.LocBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ.valrevexDisableBackColor = False
        Me.LocBerQ.valrevexDisableText = False
        Me.LocBerQ.valrevexDpArrayIndex = 2
        Me.LocBerQ.valrevexDpName = "Bip2Ber"
        Me.LocBerQ.valrevexGrpIndex = 1
        '
        'StatusQ
        '
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusQ.ForeColor = System.Drawing.Color.Black
        Me.StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.StatusQ.Location = New System.Drawing.Point(289, 25)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(94, 18)
        Me.StatusQ.TabIndex = 308
        Me.StatusQ.Text = "-"
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpArrayIndex = 2
        Me.StatusQ.valrevexDpName = "JvtStatus"
        Me.StatusQ.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = valrevexLabel.FormatType.None
        Me.OutputQ.Location = New System.Drawing.Point(289, 43)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(94, 18)
        Me.OutputQ.TabIndex = 307
        Me.OutputQ.Text = "-"
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpArrayIndex = 2
        Me.OutputQ.valrevexDpName = "JvtOnline"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'RcvQ
        '
        Me.RcvQ.BackColor = System.Drawing.SystemColors.Control
        Me.RcvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvQ.ForeColor = System.Drawing.Color.Black
        Me.RcvQ.FormatToType = valrevexLabel.FormatType.None
        Me.RcvQ.Location = New System.Drawing.Point(289, 184)
        Me.RcvQ.Name = "RcvQ"
        Me.RcvQ.Size = New System.Drawing.Size(94, 18)
        Me.RcvQ.TabIndex = 305
        Me.RcvQ.Text = "-"
        Me.RcvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvQ.valrevexDisableBackColor = False
        Me.RcvQ.valrevexDisableText = False
        Me.RcvQ.valrevexDpName = "JvtRcvByteQ"
        Me.RcvQ.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(289, 100)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(94, 21)
        Me.PriorityQ.TabIndex = 303
        Me.PriorityQ.ValuesToDiscard = Nothing
        Me.PriorityQ.ValuesToKeep = Nothing
        Me.PriorityQ.valrevexDisableText = False
        Me.PriorityQ.valrevexDpAdditionalValue = ""
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "JvtPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'VtR
        '
        Me.VtR.BackColor = System.Drawing.SystemColors.Control
        Me.VtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtR.ForeColor = System.Drawing.Color.Black
        Me.VtR.FormatToType = valrevexLabel.FormatType.None
        Me.VtR.Location = New System.Drawing.Point(192, 61)
        Me.VtR.Name = "VtR"
        Me.VtR.Size = New System.Drawing.Size(94, 18)
        Me.VtR.TabIndex = 299
        Me.VtR.Text = "-"
        Me.VtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtR.valrevexDisableBackColor = False
        Me.VtR.valrevexDisableText = False
        Me.VtR.valrevexDpArrayIndex = 1
        Me.VtR.valrevexDpName = "JvtVt"
        Me.VtR.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(192, 220)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(94, 21)
        Me.ThreshR.TabIndex = 298
        Me.ThreshR.ValuesToDiscard = Nothing
        Me.ThreshR.ValuesToKeep = Nothing
        Me.ThreshR.valrevexDisableText = False
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpArrayIndex = 1
        Me.ThreshR.valrevexDpMax = 0
        Me.ThreshR.valrevexDpMin = 0
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'LocCntR
        '
        Me.LocCntR.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR.ForeColor = System.Drawing.Color.Black
        Me.LocCntR.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntR.Location = New System.Drawing.Point(247, 202)
        Me.LocCntR.Name = "LocCntR"
        Me.LocCntR.Size = New System.Drawing.Size(39, 18)
        Me.LocCntR.TabIndex = 297
        Me.LocCntR.Text = "-"
        Me.LocCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR.valrevexDisableBackColor = False
        Me.LocCntR.valrevexDisableText = False
        Me.LocCntR.valrevexDpArrayIndex = 1
        Me.LocCntR.valrevexDpName = "Bip2Count"
        Me.LocCntR.valrevexGrpIndex = 1
        '
        'LocBerR
        '
        Me.LocBerR.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR.ForeColor = System.Drawing.Color.Black
        Me.LocBerR.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerR.Location = New System.Drawing.Point(192, 202)
        Me.LocBerR.Name = "LocBerR"
        Me.LocBerR.Size = New System.Drawing.Size(55, 18)
        Me.LocBerR.TabIndex = 296
        Me.LocBerR.Text = "-"
        Me.LocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR.valrevexDisableBackColor = False
        Me.LocBerR.valrevexDisableText = False
        Me.LocBerR.valrevexDpArrayIndex = 1
        Me.LocBerR.valrevexDpName = "Bip2Ber"
        Me.LocBerR.valrevexGrpIndex = 1
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.StatusR.Location = New System.Drawing.Point(192, 25)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(94, 18)
        Me.StatusR.TabIndex = 295
        Me.StatusR.Text = "-"
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = 1
        Me.StatusR.valrevexDpName = "JvtStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = valrevexLabel.FormatType.None
        Me.OutputR.Location = New System.Drawing.Point(192, 43)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(94, 18)
        Me.OutputR.TabIndex = 294
        Me.OutputR.Text = "-"
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpArrayIndex = 1
        Me.OutputR.valrevexDpName = "JvtOnline"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'RcvR
        '
        Me.RcvR.BackColor = System.Drawing.SystemColors.Control
        Me.RcvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvR.ForeColor = System.Drawing.Color.Black
        Me.RcvR.FormatToType = valrevexLabel.FormatType.None
        Me.RcvR.Location = New System.Drawing.Point(192, 184)
        Me.RcvR.Name = "RcvR"
        Me.RcvR.Size = New System.Drawing.Size(94, 18)
        Me.RcvR.TabIndex = 292
        Me.RcvR.Text = "-"
        Me.RcvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvR.valrevexDisableBackColor = False
        Me.RcvR.valrevexDisableText = False
        Me.RcvR.valrevexDpName = "JvtRcvByteR"
        Me.RcvR.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(192, 100)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(94, 21)
        Me.PriorityR.TabIndex = 290
        Me.PriorityR.ValuesToDiscard = Nothing
        Me.PriorityR.ValuesToKeep = Nothing
        Me.PriorityR.valrevexDisableText = False
        Me.PriorityR.valrevexDpAdditionalValue = ""
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "JvtPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 142)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(88, 21)
        Me.lblForce.TabIndex = 287
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'VtS
        '
        Me.VtS.BackColor = System.Drawing.SystemColors.Control
        Me.VtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtS.ForeColor = System.Drawing.Color.Black
        Me.VtS.FormatToType = valrevexLabel.FormatType.None
        Me.VtS.Location = New System.Drawing.Point(95, 61)
        Me.VtS.Name = "VtS"
        Me.VtS.Size = New System.Drawing.Size(94, 18)
        Me.VtS.TabIndex = 274
        Me.VtS.Text = "-"
        Me.VtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtS.valrevexDisableBackColor = False
        Me.VtS.valrevexDisableText = False
        Me.VtS.valrevexDpName = "JvtVt"
        Me.VtS.valrevexGrpIndex = 1
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(6, 79)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(88, 21)
        Me.lblJvtSlot.TabIndex = 273
        Me.lblJvtSlot.Text = "JIFport Slot"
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
        Me.ThreshS.Location = New System.Drawing.Point(95, 220)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(94, 21)
        Me.ThreshS.TabIndex = 266
        Me.ThreshS.ValuesToDiscard = Nothing
        Me.ThreshS.ValuesToKeep = Nothing
        Me.ThreshS.valrevexDisableText = False
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = 0
        Me.ThreshS.valrevexDpMin = 0
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = 1
        '
        'LocCntS
        '
        Me.LocCntS.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntS.ForeColor = System.Drawing.Color.Black
        Me.LocCntS.FormatToType = valrevexLabel.FormatType.None
        Me.LocCntS.Location = New System.Drawing.Point(150, 202)
        Me.LocCntS.Name = "LocCntS"
        Me.LocCntS.Size = New System.Drawing.Size(39, 18)
        Me.LocCntS.TabIndex = 265
        Me.LocCntS.Text = "-"
        Me.LocCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS.valrevexDisableBackColor = False
        Me.LocCntS.valrevexDisableText = False
        Me.LocCntS.valrevexDpName = "Bip2Count"
        Me.LocCntS.valrevexGrpIndex = 1
        '
        'LocBerS
        '
        Me.LocBerS.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerS.ForeColor = System.Drawing.Color.Black
        Me.LocBerS.FormatToType = valrevexLabel.FormatType.None
        Me.LocBerS.Location = New System.Drawing.Point(95, 202)
        Me.LocBerS.Name = "LocBerS"
        Me.LocBerS.Size = New System.Drawing.Size(55, 18)
        Me.LocBerS.TabIndex = 264
        Me.LocBerS.Text = "-"
        Me.LocBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerS.valrevexDisableBackColor = False
        Me.LocBerS.valrevexDisableText = False
        Me.LocBerS.valrevexDpName = "Bip2Ber"
        Me.LocBerS.valrevexGrpIndex = 1
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.StatusS.Location = New System.Drawing.Point(95, 25)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(94, 18)
        Me.StatusS.TabIndex = 263
        Me.StatusS.Text = "-"
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "JvtStatus"
        Me.StatusS.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = valrevexLabel.FormatType.None
        Me.OutputS.Location = New System.Drawing.Point(95, 43)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(94, 18)
        Me.OutputS.TabIndex = 262
        Me.OutputS.Text = "-"
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "JvtOnline"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'RcvS
        '
        Me.RcvS.BackColor = System.Drawing.SystemColors.Control
        Me.RcvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvS.ForeColor = System.Drawing.Color.Black
        Me.RcvS.FormatToType = valrevexLabel.FormatType.None
        Me.RcvS.Location = New System.Drawing.Point(95, 184)
        Me.RcvS.Name = "RcvS"
        Me.RcvS.Size = New System.Drawing.Size(94, 18)
        Me.RcvS.TabIndex = 260
        Me.RcvS.Text = "-"
        Me.RcvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvS.valrevexDisableBackColor = False
        Me.RcvS.valrevexDisableText = False
        Me.RcvS.valrevexDpName = "JvtRcvByteS"
        Me.RcvS.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 220)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(88, 21)
        Me.lblThreshold.TabIndex = 254
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(6, 202)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(88, 18)
        Me.lblLocBer.TabIndex = 253
        Me.lblLocBer.Text = "BER/CV Count"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 18)
        Me.lblStatus.TabIndex = 252
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 43)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(88, 18)
        Me.lblOutput.TabIndex = 251
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "JvtOnline"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(6, 163)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(88, 21)
        Me.lblXTest.TabIndex = 250
        Me.lblXTest.Text = "Xmt Test Byte"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTest.valrevexDpName = "JvtXmtByte"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 100)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(88, 21)
        Me.lblPriority.TabIndex = 248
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
        Me.PriorityS.Location = New System.Drawing.Point(95, 100)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(94, 21)
        Me.PriorityS.TabIndex = 257
        Me.PriorityS.ValuesToDiscard = Nothing
        Me.PriorityS.ValuesToKeep = Nothing
        Me.PriorityS.valrevexDisableText = False
        Me.PriorityS.valrevexDpAdditionalValue = ""
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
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
        Me.SoyS.Location = New System.Drawing.Point(95, 121)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(94, 21)
        Me.SoyS.TabIndex = 344
        Me.SoyS.ValuesToDiscard = Nothing
        Me.SoyS.ValuesToKeep = Nothing
        Me.SoyS.valrevexDisableText = False
        Me.SoyS.valrevexDpAdditionalValue = ""
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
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
        Me.SoyR.Location = New System.Drawing.Point(192, 121)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(94, 21)
        Me.SoyR.TabIndex = 345
        Me.SoyR.ValuesToDiscard = Nothing
        Me.SoyR.ValuesToKeep = Nothing
        Me.SoyR.valrevexDisableText = False
        Me.SoyR.valrevexDpAdditionalValue = ""
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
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
        Me.SoyQ.Location = New System.Drawing.Point(289, 121)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(94, 21)
        Me.SoyQ.TabIndex = 346
        Me.SoyQ.ValuesToDiscard = Nothing
        Me.SoyQ.ValuesToKeep = Nothing
        Me.SoyQ.valrevexDisableText = False
        Me.SoyQ.valrevexDpAdditionalValue = ""
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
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
        Me.ForceS.Location = New System.Drawing.Point(95, 142)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(94, 21)
        Me.ForceS.TabIndex = 333
        Me.ForceS.ValuesToDiscard = Nothing
        Me.ForceS.ValuesToKeep = Nothing
        Me.ForceS.valrevexDisableText = False
        Me.ForceS.valrevexDpAdditionalValue = "-"
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "JvtForce"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(192, 142)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(94, 21)
        Me.ForceR.TabIndex = 334
        Me.ForceR.ValuesToDiscard = Nothing
        Me.ForceR.ValuesToKeep = Nothing

    End Sub
#End Region
End Class
