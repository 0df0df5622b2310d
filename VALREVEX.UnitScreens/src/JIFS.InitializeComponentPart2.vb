Imports System.Windows.Forms

Imports VALREVEX
Imports valrevexObjects
Imports VALREVEX.Codes
Imports VALREVEX.JVTCodes
Imports VALREVEX.JVTComboBox
Imports VALREVEX.JVTPort.ports
Imports VALREVEX.JVTDevice.deviceId

Partial Public Class JIFS
    Inherits UnitBaseControl

#Region " Component Designer generated code "

    '''<exclude/>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        '
        Me.FarCntP2.ForeColor = System.Drawing.Color.Black
        Me.FarCntP2.Location = New System.Drawing.Point(459, 278)
        Me.FarCntP2.Name = "FarCntP2"
        Me.FarCntP2.Size = New System.Drawing.Size(41, 21)
        Me.FarCntP2.TabIndex = 84
        Me.FarCntP2.Text = "-"
        Me.FarCntP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntP2.valrevexDisableText = True
        Me.FarCntP2.valrevexDpErrorInfo = "Bip2FebeCount"
        Me.FarCntP2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarCntP2.valrevexGrpIndex = 1
        Me.FarCntP2.valrevexPortIndex = 3
        '
        'FarCntP
        '
        Me.FarCntP.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntP.ForeColor = System.Drawing.Color.Black
        Me.FarCntP.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCntP.Location = New System.Drawing.Point(459, 278)
        Me.FarCntP.Name = "FarCntP"
        Me.FarCntP.Size = New System.Drawing.Size(41, 21)
        Me.FarCntP.TabIndex = 84
        Me.FarCntP.Text = "-"
        Me.FarCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntP.valrevexDisableBackColor = False
        Me.FarCntP.valrevexDisableText = True
        Me.FarCntP.valrevexDpArrayIndex = 3
        Me.FarCntP.valrevexDpName = "Bip2FebeCount"
        Me.FarCntP.valrevexGrpIndex = 1

        '
        'FarCntQ2
        '
        Me.FarCntQ2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ2.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ2.Location = New System.Drawing.Point(358, 278)
        Me.FarCntQ2.Name = "FarCntQ2"
        Me.FarCntQ2.Size = New System.Drawing.Size(41, 21)
        Me.FarCntQ2.TabIndex = 82
        Me.FarCntQ2.Text = "-"
        Me.FarCntQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntQ2.valrevexDisableText = True
        Me.FarCntQ2.valrevexDpErrorInfo = "Bip2FebeCount"
        Me.FarCntQ2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarCntQ2.valrevexGrpIndex = 1
        Me.FarCntQ2.valrevexPortIndex = 2
        '
        'FarCntQ
        '
        Me.FarCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntQ.ForeColor = System.Drawing.Color.Black
        Me.FarCntQ.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCntQ.Location = New System.Drawing.Point(358, 278)
        Me.FarCntQ.Name = "FarCntQ"
        Me.FarCntQ.Size = New System.Drawing.Size(41, 21)
        Me.FarCntQ.TabIndex = 82
        Me.FarCntQ.Text = "-"
        Me.FarCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntQ.valrevexDisableBackColor = False
        Me.FarCntQ.valrevexDisableText = True
        Me.FarCntQ.valrevexDpArrayIndex = 2
        Me.FarCntQ.valrevexDpName = "Bip2FebeCount"
        Me.FarCntQ.valrevexGrpIndex = 1

        '
        'FarCntR2
        '
        Me.FarCntR2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntR2.ForeColor = System.Drawing.Color.Black
        Me.FarCntR2.Location = New System.Drawing.Point(257, 278)
        Me.FarCntR2.Name = "FarCntR2"
        Me.FarCntR2.Size = New System.Drawing.Size(41, 21)
        Me.FarCntR2.TabIndex = 80
        Me.FarCntR2.Text = "-"
        Me.FarCntR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntR2.valrevexDisableText = True
        Me.FarCntR2.valrevexDpErrorInfo = "Bip2FebeCount"
        Me.FarCntR2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarCntR2.valrevexGrpIndex = 1
        Me.FarCntR2.valrevexPortIndex = 1
        '
        'FarCntR
        '
        Me.FarCntR.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntR.ForeColor = System.Drawing.Color.Black
        Me.FarCntR.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCntR.Location = New System.Drawing.Point(257, 278)
        Me.FarCntR.Name = "FarCntR"
        Me.FarCntR.Size = New System.Drawing.Size(41, 21)
        Me.FarCntR.TabIndex = 80
        Me.FarCntR.Text = "-"
        Me.FarCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntR.valrevexDisableBackColor = False
        Me.FarCntR.valrevexDisableText = True
        Me.FarCntR.valrevexDpArrayIndex = 1
        Me.FarCntR.valrevexDpName = "Bip2FebeCount"
        Me.FarCntR.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 215)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(88, 18)
        Me.lblRTest.TabIndex = 55
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvByteS"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(6, 109)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(90, 21)
        Me.lblJvtSlot.TabIndex = 30
        Me.lblJvtSlot.Text = "JIFport Slot"
        Me.lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtSlot.valrevexDpName = "JvtSlot"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'VtP
        '
        Me.VtP.BackColor = System.Drawing.SystemColors.Control
        Me.VtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtP.ForeColor = System.Drawing.Color.Black
        Me.VtP.FormatToType = valrevexLabel.FormatType.Int
        Me.VtP.Location = New System.Drawing.Point(402, 67)
        Me.VtP.Name = "VtP"
        Me.VtP.Size = New System.Drawing.Size(98, 21)
        Me.VtP.TabIndex = 24
        Me.VtP.Text = "-"
        Me.VtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtP.valrevexDisableBackColor = False
        Me.VtP.valrevexDisableText = True
        Me.VtP.valrevexDpName = "JvtVtP"
        Me.VtP.valrevexGrpIndex = 1
        '
        'VtQ
        '
        Me.VtQ.BackColor = System.Drawing.SystemColors.Control
        Me.VtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtQ.ForeColor = System.Drawing.Color.Black
        Me.VtQ.FormatToType = valrevexLabel.FormatType.Int
        Me.VtQ.Location = New System.Drawing.Point(301, 67)
        Me.VtQ.Name = "VtQ"
        Me.VtQ.Size = New System.Drawing.Size(98, 21)
        Me.VtQ.TabIndex = 23
        Me.VtQ.Text = "-"
        Me.VtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtQ.valrevexDisableBackColor = False
        Me.VtQ.valrevexDisableText = True
        Me.VtQ.valrevexDpName = "JvtVtQ"
        Me.VtQ.valrevexGrpIndex = 1
        '
        'VtR
        '
        Me.VtR.BackColor = System.Drawing.SystemColors.Control
        Me.VtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtR.ForeColor = System.Drawing.Color.Black
        Me.VtR.FormatToType = valrevexLabel.FormatType.Int
        Me.VtR.Location = New System.Drawing.Point(200, 67)
        Me.VtR.Name = "VtR"
        Me.VtR.Size = New System.Drawing.Size(98, 21)
        Me.VtR.TabIndex = 22
        Me.VtR.Text = "-"
        Me.VtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtR.valrevexDisableBackColor = False
        Me.VtR.valrevexDisableText = True
        Me.VtR.valrevexDpName = "JvtVtR"
        Me.VtR.valrevexGrpIndex = 1
        '
        'VtS
        '
        Me.VtS.BackColor = System.Drawing.SystemColors.Control
        Me.VtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtS.ForeColor = System.Drawing.Color.Black
        Me.VtS.FormatToType = valrevexLabel.FormatType.Int
        Me.VtS.Location = New System.Drawing.Point(99, 67)
        Me.VtS.Name = "VtS"
        Me.VtS.Size = New System.Drawing.Size(98, 21)
        Me.VtS.TabIndex = 21
        Me.VtS.Text = "-"
        Me.VtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtS.valrevexDisableBackColor = False
        Me.VtS.valrevexDisableText = True
        Me.VtS.valrevexDpName = "JvtVtS"
        Me.VtS.valrevexGrpIndex = 1
        '
        'OutputP
        '
        Me.OutputP.BackColor = System.Drawing.SystemColors.Control
        Me.OutputP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputP.ForeColor = System.Drawing.Color.Black
        Me.OutputP.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputP.Location = New System.Drawing.Point(402, 46)
        Me.OutputP.Name = "OutputP"
        Me.OutputP.Size = New System.Drawing.Size(98, 21)
        Me.OutputP.TabIndex = 14
        Me.OutputP.Text = "-"
        Me.OutputP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputP.valrevexDisableBackColor = False
        Me.OutputP.valrevexDisableText = True
        Me.OutputP.valrevexDpName = "JvtOnlineP"
        Me.OutputP.valrevexGrpIndex = 1
        '
        'RcvP
        '
        Me.RcvP.BackColor = System.Drawing.SystemColors.Control
        Me.RcvP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvP.ForeColor = System.Drawing.Color.Black
        Me.RcvP.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvP.Location = New System.Drawing.Point(402, 215)
        Me.RcvP.Name = "RcvP"
        Me.RcvP.Size = New System.Drawing.Size(98, 21)
        Me.RcvP.TabIndex = 59
        Me.RcvP.Text = "-"
        Me.RcvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvP.valrevexDisableBackColor = False
        Me.RcvP.valrevexDisableText = True
        Me.RcvP.valrevexDpName = "JvtRcvByteP"
        Me.RcvP.valrevexGrpIndex = 1
        '
        'LocCntP2
        '
        Me.LocCntP2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntP2.ForeColor = System.Drawing.Color.Black
        Me.LocCntP2.Location = New System.Drawing.Point(459, 236)
        Me.LocCntP2.Name = "LocCntP2"
        Me.LocCntP2.Size = New System.Drawing.Size(41, 21)
        Me.LocCntP2.TabIndex = 69
        Me.LocCntP2.Text = "-"
        Me.LocCntP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntP2.valrevexDisableText = True
        Me.LocCntP2.valrevexDpErrorInfo = "Bip2Count"
        Me.LocCntP2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocCntP2.valrevexGrpIndex = 1
        Me.LocCntP2.valrevexPortIndex = 3
        '
        'LocCntP
        '
        Me.LocCntP.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntP.ForeColor = System.Drawing.Color.Black
        Me.LocCntP.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCntP.Location = New System.Drawing.Point(459, 236)
        Me.LocCntP.Name = "LocCntP"
        Me.LocCntP.Size = New System.Drawing.Size(41, 21)
        Me.LocCntP.TabIndex = 69
        Me.LocCntP.Text = "-"
        Me.LocCntP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntP.valrevexDisableBackColor = False
        Me.LocCntP.valrevexDisableText = True
        Me.LocCntP.valrevexDpArrayIndex = 3
        Me.LocCntP.valrevexDpName = "Bip2Count"
        Me.LocCntP.valrevexGrpIndex = 1
        '
        'LocBerP2
        '
        Me.LocBerP2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerP2.ForeColor = System.Drawing.Color.Black
        Me.LocBerP2.Location = New System.Drawing.Point(402, 236)
        Me.LocBerP2.Name = "LocBerP2"
        Me.LocBerP2.Size = New System.Drawing.Size(57, 21)
        Me.LocBerP2.TabIndex = 68
        Me.LocBerP2.Text = "-"
        Me.LocBerP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerP2.valrevexDisableText = True
        Me.LocBerP2.valrevexDpErrorInfo = "Bip2Ber"
        Me.LocBerP2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocBerP2.valrevexGrpIndex = 1
        Me.LocBerP2.valrevexPortIndex = 3
        '
        'LocBerP
        '
        Me.LocBerP.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerP.ForeColor = System.Drawing.Color.Black
        Me.LocBerP.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBerP.Location = New System.Drawing.Point(402, 236)
        Me.LocBerP.Name = "LocBerP"
        Me.LocBerP.Size = New System.Drawing.Size(57, 21)
        Me.LocBerP.TabIndex = 68
        Me.LocBerP.Text = "-"
        Me.LocBerP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerP.valrevexDisableBackColor = False
        Me.LocBerP.valrevexDisableText = True
        Me.LocBerP.valrevexDpArrayIndex = 3
        Me.LocBerP.valrevexDpName = "Bip2Ber"
        Me.LocBerP.valrevexGrpIndex = 1
        '
        'StatusP
        '
        Me.StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusP.ForeColor = System.Drawing.Color.Black
        Me.StatusP.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusP.Location = New System.Drawing.Point(402, 25)
        Me.StatusP.Name = "StatusP"
        Me.StatusP.Size = New System.Drawing.Size(98, 21)
        Me.StatusP.TabIndex = 9
        Me.StatusP.Text = "-"
        Me.StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusP.valrevexDisableBackColor = False
        Me.StatusP.valrevexDisableText = False
        Me.StatusP.valrevexDpName = "JvtStatusP"
        Me.StatusP.valrevexGrpIndex = 1
        '
        'ThreshP
        '
        Me.ThreshP.BackColor = System.Drawing.SystemColors.Control
        Me.ThreshP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshP.ForeColor = System.Drawing.Color.Black
        Me.ThreshP.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshP.ItemHeight = 13
        Me.ThreshP.Location = New System.Drawing.Point(402, 257)
        Me.ThreshP.MaxDropDownItems = 15
        Me.ThreshP.Name = "ThreshP"
        Me.ThreshP.Size = New System.Drawing.Size(98, 21)
        Me.ThreshP.TabIndex = 74
        Me.ThreshP.Text = "-"
        Me.ThreshP.ValuesToDiscard = Nothing
        Me.ThreshP.ValuesToKeep = Nothing
        Me.ThreshP.valrevexDisableText = True
        Me.ThreshP.valrevexDpAdditionalValue = "-"
        Me.ThreshP.valrevexDpArrayIndex = 3
        Me.ThreshP.valrevexDpMax = 0
        Me.ThreshP.valrevexDpMin = 0
        Me.ThreshP.valrevexDpName = "Bip2Threshold"
        Me.ThreshP.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputQ.Location = New System.Drawing.Point(301, 46)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(98, 21)
        Me.OutputQ.TabIndex = 13
        Me.OutputQ.Text = "-"
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = True
        Me.OutputQ.valrevexDpName = "JvtOnlineQ"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'RcvQ
        '
        Me.RcvQ.BackColor = System.Drawing.SystemColors.Control
        Me.RcvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvQ.ForeColor = System.Drawing.Color.Black
        Me.RcvQ.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvQ.Location = New System.Drawing.Point(301, 215)
        Me.RcvQ.Name = "RcvQ"
        Me.RcvQ.Size = New System.Drawing.Size(98, 21)
        Me.RcvQ.TabIndex = 58
        Me.RcvQ.Text = "-"
        Me.RcvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvQ.valrevexDisableBackColor = False
        Me.RcvQ.valrevexDisableText = True
        Me.RcvQ.valrevexDpName = "JvtRcvByteQ"
        Me.RcvQ.valrevexGrpIndex = 1
        '
        'LocCntQ2
        '
        Me.LocCntQ2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ2.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ2.Location = New System.Drawing.Point(358, 236)
        Me.LocCntQ2.Name = "LocCntQ2"
        Me.LocCntQ2.Size = New System.Drawing.Size(41, 21)
        Me.LocCntQ2.TabIndex = 67
        Me.LocCntQ2.Text = "-"
        Me.LocCntQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ2.valrevexDisableText = True
        Me.LocCntQ2.valrevexDpErrorInfo = "Bip2Count"
        Me.LocCntQ2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocCntQ2.valrevexGrpIndex = 1
        Me.LocCntQ2.valrevexPortIndex = 2
        '
        'LocCntQ
        '
        Me.LocCntQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntQ.ForeColor = System.Drawing.Color.Black
        Me.LocCntQ.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCntQ.Location = New System.Drawing.Point(358, 236)
        Me.LocCntQ.Name = "LocCntQ"
        Me.LocCntQ.Size = New System.Drawing.Size(41, 21)
        Me.LocCntQ.TabIndex = 67
        Me.LocCntQ.Text = "-"
        Me.LocCntQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntQ.valrevexDisableBackColor = False
        Me.LocCntQ.valrevexDisableText = True
        Me.LocCntQ.valrevexDpArrayIndex = 2
        Me.LocCntQ.valrevexDpName = "Bip2Count"
        Me.LocCntQ.valrevexGrpIndex = 1
        '
        'LocBerQ2
        '
        Me.LocBerQ2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ2.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ2.Location = New System.Drawing.Point(301, 236)
        Me.LocBerQ2.Name = "LocBerQ2"
        Me.LocBerQ2.Size = New System.Drawing.Size(57, 21)
        Me.LocBerQ2.TabIndex = 66
        Me.LocBerQ2.Text = "-"
        Me.LocBerQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ2.valrevexDisableText = True
        Me.LocBerQ2.valrevexDpErrorInfo = "Bip2Ber"
        Me.LocBerQ2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocBerQ2.valrevexGrpIndex = 1
        Me.LocBerQ2.valrevexPortIndex = 2
        '
        'LocBerQ
        '
        Me.LocBerQ.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerQ.ForeColor = System.Drawing.Color.Black
        Me.LocBerQ.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBerQ.Location = New System.Drawing.Point(301, 236)
        Me.LocBerQ.Name = "LocBerQ"
        Me.LocBerQ.Size = New System.Drawing.Size(57, 21)
        Me.LocBerQ.TabIndex = 66
        Me.LocBerQ.Text = "-"
        Me.LocBerQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerQ.valrevexDisableBackColor = False
        Me.LocBerQ.valrevexDisableText = True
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
        Me.StatusQ.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusQ.Location = New System.Drawing.Point(301, 25)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(98, 21)
        Me.StatusQ.TabIndex = 8
        Me.StatusQ.Text = "-"
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpName = "JvtStatusQ"
        Me.StatusQ.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Control
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(301, 257)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(98, 21)
        Me.ThreshQ.TabIndex = 73
        Me.ThreshQ.Text = "-"
        Me.ThreshQ.ValuesToDiscard = Nothing
        Me.ThreshQ.ValuesToKeep = Nothing
        Me.ThreshQ.valrevexDisableText = True
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpArrayIndex = 2
        Me.ThreshQ.valrevexDpMax = 0
        Me.ThreshQ.valrevexDpMin = 0
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputR.Location = New System.Drawing.Point(200, 46)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(98, 21)
        Me.OutputR.TabIndex = 12
        Me.OutputR.Text = "-"
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = True
        Me.OutputR.valrevexDpName = "JvtOnlineR"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'RcvR
        '
        Me.RcvR.BackColor = System.Drawing.SystemColors.Control
        Me.RcvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvR.ForeColor = System.Drawing.Color.Black
        Me.RcvR.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvR.Location = New System.Drawing.Point(200, 215)
        Me.RcvR.Name = "RcvR"
        Me.RcvR.Size = New System.Drawing.Size(98, 21)
        Me.RcvR.TabIndex = 57
        Me.RcvR.Text = "-"
        Me.RcvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvR.valrevexDisableBackColor = False
        Me.RcvR.valrevexDisableText = True
        Me.RcvR.valrevexDpName = "JvtRcvByteR"
        Me.RcvR.valrevexGrpIndex = 1
        '
        'LocCntR2
        '
        Me.LocCntR2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR2.ForeColor = System.Drawing.Color.Black
        Me.LocCntR2.Location = New System.Drawing.Point(257, 236)
        Me.LocCntR2.Name = "LocCntR2"
        Me.LocCntR2.Size = New System.Drawing.Size(41, 21)
        Me.LocCntR2.TabIndex = 65
        Me.LocCntR2.Text = "-"
        Me.LocCntR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR2.valrevexDisableText = True
        Me.LocCntR2.valrevexDpErrorInfo = "Bip2Count"
        Me.LocCntR2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocCntR2.valrevexGrpIndex = 1
        Me.LocCntR2.valrevexPortIndex = 1
        '
        'LocCntR
        '
        Me.LocCntR.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntR.ForeColor = System.Drawing.Color.Black
        Me.LocCntR.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCntR.Location = New System.Drawing.Point(257, 236)
        Me.LocCntR.Name = "LocCntR"
        Me.LocCntR.Size = New System.Drawing.Size(41, 21)
        Me.LocCntR.TabIndex = 65
        Me.LocCntR.Text = "-"
        Me.LocCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntR.valrevexDisableBackColor = False
        Me.LocCntR.valrevexDisableText = True
        Me.LocCntR.valrevexDpArrayIndex = 1
        Me.LocCntR.valrevexDpName = "Bip2Count"
        Me.LocCntR.valrevexGrpIndex = 1
        '
        'LocBerR2
        '
        Me.LocBerR2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR2.ForeColor = System.Drawing.Color.Black
        Me.LocBerR2.Location = New System.Drawing.Point(200, 236)
        Me.LocBerR2.Name = "LocBerR2"
        Me.LocBerR2.Size = New System.Drawing.Size(57, 21)
        Me.LocBerR2.TabIndex = 64
        Me.LocBerR2.Text = "-"
        Me.LocBerR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR2.valrevexDisableText = True
        Me.LocBerR2.valrevexDpErrorInfo = "Bip2Ber"
        Me.LocBerR2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocBerR2.valrevexGrpIndex = 1
        Me.LocBerR2.valrevexPortIndex = 1
        '
        'LocBerR
        '
        Me.LocBerR.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerR.ForeColor = System.Drawing.Color.Black
        Me.LocBerR.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBerR.Location = New System.Drawing.Point(200, 236)
        Me.LocBerR.Name = "LocBerR"
        Me.LocBerR.Size = New System.Drawing.Size(57, 21)
        Me.LocBerR.TabIndex = 64
        Me.LocBerR.Text = "-"
        Me.LocBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerR.valrevexDisableBackColor = False
        Me.LocBerR.valrevexDisableText = True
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
        Me.StatusR.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusR.Location = New System.Drawing.Point(200, 25)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(98, 21)
        Me.StatusR.TabIndex = 7
        Me.StatusR.Text = "-"
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpName = "JvtStatusR"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Control
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = valrevexComboBox.FormatType.None
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(200, 257)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(98, 21)
        Me.ThreshR.TabIndex = 72
        Me.ThreshR.Text = "-"
        Me.ThreshR.ValuesToDiscard = Nothing
        Me.ThreshR.ValuesToKeep = Nothing
        Me.ThreshR.valrevexDisableText = True
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpArrayIndex = 1
        Me.ThreshR.valrevexDpMax = 0
        Me.ThreshR.valrevexDpMin = 0
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputS.Location = New System.Drawing.Point(99, 46)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(98, 21)
        Me.OutputS.TabIndex = 11
        Me.OutputS.Text = "-"
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = True
        Me.OutputS.valrevexDpName = "JvtOnlineS"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 150)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(90, 21)
        Me.lblSoy.TabIndex = 40
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'RcvS
        '
        Me.RcvS.BackColor = System.Drawing.SystemColors.Control
        Me.RcvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvS.ForeColor = System.Drawing.Color.Black
        Me.RcvS.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvS.Location = New System.Drawing.Point(99, 215)
        Me.RcvS.Name = "RcvS"
        Me.RcvS.Size = New System.Drawing.Size(98, 21)
        Me.RcvS.TabIndex = 56
        Me.RcvS.Text = "-"
        Me.RcvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvS.valrevexDisableBackColor = False
        Me.RcvS.valrevexDisableText = True
        Me.RcvS.valrevexDpName = "JvtRcvByteS"
        Me.RcvS.valrevexGrpIndex = 1
        '
        'FarBerS2
        '
        Me.FarBerS2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerS2.ForeColor = System.Drawing.Color.Black
        Me.FarBerS2.Location = New System.Drawing.Point(99, 278)
        Me.FarBerS2.Name = "FarBerS2"
        Me.FarBerS2.Size = New System.Drawing.Size(57, 21)
        Me.FarBerS2.TabIndex = 77
        Me.FarBerS2.Text = "-"
        Me.FarBerS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS2.valrevexDisableText = True
        Me.FarBerS2.valrevexDpErrorInfo = "Bip2Feber"
        Me.FarBerS2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarBerS2.valrevexGrpIndex = 1
        '
        'FarBerS
        '
        Me.FarBerS.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerS.ForeColor = System.Drawing.Color.Black
        Me.FarBerS.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBerS.Location = New System.Drawing.Point(99, 278)
        Me.FarBerS.Name = "FarBerS"
        Me.FarBerS.Size = New System.Drawing.Size(57, 21)
        Me.FarBerS.TabIndex = 77
        Me.FarBerS.Text = "-"
        Me.FarBerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerS.valrevexDisableBackColor = False
        Me.FarBerS.valrevexDisableText = True
        Me.FarBerS.valrevexDpName = "Bip2Feber"
        Me.FarBerS.valrevexGrpIndex = 1
        '
        'lblFarCnt
        '
        Me.lblFarCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCnt.Location = New System.Drawing.Point(54, 278)
        Me.lblFarCnt.Name = "lblFarCnt"
        Me.lblFarCnt.Size = New System.Drawing.Size(40, 18)
        Me.lblFarCnt.TabIndex = 76
        Me.lblFarCnt.Text = "Count"
        Me.lblFarCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarCnt.valrevexDpName = "Bip2FebeCount"
        Me.lblFarCnt.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 278)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(56, 18)
        Me.lblFarBer.TabIndex = 75
        Me.lblFarBer.Text = "Far BER/"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 257)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(84, 21)
        Me.lblThreshold.TabIndex = 70
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblLocCnt
        '
        Me.lblLocCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocCnt.Location = New System.Drawing.Point(33, 236)
        Me.lblLocCnt.Name = "lblLocCnt"
        Me.lblLocCnt.Size = New System.Drawing.Size(56, 18)
        Me.lblLocCnt.TabIndex = 61
        Me.lblLocCnt.Text = "CV Count"
        Me.lblLocCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocCnt.valrevexDpName = "Bip2Count"
        Me.lblLocCnt.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(6, 236)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(32, 18)
        Me.lblLocBer.TabIndex = 60
        Me.lblLocBer.Text = "BER/"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 21)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatusS"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 46)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(88, 21)
        Me.lblOutput.TabIndex = 10
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "JvtOnlineS"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 172)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(90, 21)
    End Sub

#End Region

End Class
