Imports System.Math
Imports ValrevexComboBox
Imports ValrevexLabel
Imports Defs.SdhDefs
Imports valrevexObjects



Partial Public Class Eth100
	Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.grbRingMonitor.Controls.Add(Me.LatencyPkLR)
		Me.grbRingMonitor.Controls.Add(Me.LatencyRL)
		Me.grbRingMonitor.Controls.Add(Me.LatencyPkRL)
		Me.grbRingMonitor.Controls.Add(Me.FarR)
		Me.grbRingMonitor.Controls.Add(Me.FarRight)
		Me.grbRingMonitor.Controls.Add(Me.FarL)
		Me.grbRingMonitor.Controls.Add(Me.FarLeft)
		Me.grbRingMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbRingMonitor.Location = New System.Drawing.Point(2, 197)
		Me.grbRingMonitor.Name = "grbRingMonitor"
		Me.grbRingMonitor.Size = New System.Drawing.Size(266, 118)
		Me.grbRingMonitor.TabIndex = 341
		Me.grbRingMonitor.TabStop = False
		Me.grbRingMonitor.Text = "Network Monitor"
		'
		'lblLatency
		'
		Me.lblLatency.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.lblLatency.Location = New System.Drawing.Point(6, 27)
		Me.lblLatency.Name = "lblLatency"
		Me.lblLatency.Size = New System.Drawing.Size(88, 17)
		Me.lblLatency.TabIndex = 613
		Me.lblLatency.Text = "Latency - Now"
		Me.lblLatency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblLatency.valrevexDpName = "RingLatency"
		Me.lblLatency.valrevexGrpIndex = 1
		'
		'lblFarUnit
		'
		Me.lblFarUnit.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.lblFarUnit.Location = New System.Drawing.Point(6, 78)
		Me.lblFarUnit.Name = "lblFarUnit"
		Me.lblFarUnit.Size = New System.Drawing.Size(88, 17)
		Me.lblFarUnit.TabIndex = 863
		Me.lblFarUnit.Text = "Farthest Unit"
		Me.lblFarUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFarUnit.valrevexDpName = "FarLeft"
		Me.lblFarUnit.valrevexGrpIndex = 1
		'
		'lblNetRight
		'
		Me.lblNetRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNetRight.Location = New System.Drawing.Point(180, 10)
		Me.lblNetRight.Name = "lblNetRight"
		Me.lblNetRight.Size = New System.Drawing.Size(80, 17)
		Me.lblNetRight.TabIndex = 616
		Me.lblNetRight.Text = "Right"
		Me.lblNetRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNetLeft
		'
		Me.lblNetLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNetLeft.Location = New System.Drawing.Point(100, 10)
		Me.lblNetLeft.Name = "lblNetLeft"
		Me.lblNetLeft.Size = New System.Drawing.Size(80, 17)
		Me.lblNetLeft.TabIndex = 615
		Me.lblNetLeft.Text = "Left"
		Me.lblNetLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblHopsSeen
		'
		Me.lblHopsSeen.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.lblHopsSeen.Location = New System.Drawing.Point(6, 61)
		Me.lblHopsSeen.Name = "lblHopsSeen"
		Me.lblHopsSeen.Size = New System.Drawing.Size(88, 17)
		Me.lblHopsSeen.TabIndex = 614
		Me.lblHopsSeen.Text = "Hops Seen"
		Me.lblHopsSeen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblHopsSeen.valrevexDpName = "RingHops"
		Me.lblHopsSeen.valrevexGrpIndex = 1
		'
		'LatencyLR
		'
		Me.LatencyLR.BackColor = System.Drawing.SystemColors.Control
		Me.LatencyLR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LatencyLR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LatencyLR.ForeColor = System.Drawing.Color.Black
		Me.LatencyLR.FormatToType = ValrevexLabel.FormatType.None
		Me.LatencyLR.Location = New System.Drawing.Point(180, 27)
		Me.LatencyLR.Name = "LatencyLR"
		Me.LatencyLR.Size = New System.Drawing.Size(80, 17)
		Me.LatencyLR.TabIndex = 610
		Me.LatencyLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LatencyLR.valrevexDisableBackColor = False
		Me.LatencyLR.valrevexDisableText = False
		Me.LatencyLR.valrevexDpName = "LatencyLR"
		Me.LatencyLR.valrevexGrpIndex = 1
		'
		'TotalHops
		'
		Me.TotalHops.BackColor = System.Drawing.SystemColors.Control
		Me.TotalHops.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TotalHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TotalHops.ForeColor = System.Drawing.Color.Black
		Me.TotalHops.FormatToType = ValrevexLabel.FormatType.None
		Me.TotalHops.Location = New System.Drawing.Point(100, 95)
		Me.TotalHops.Name = "TotalHops"
		Me.TotalHops.Size = New System.Drawing.Size(160, 17)
		Me.TotalHops.TabIndex = 490
		Me.TotalHops.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.TotalHops.valrevexDisableBackColor = False
		Me.TotalHops.valrevexDisableText = False
		Me.TotalHops.valrevexDpName = "TotalHops"
		Me.TotalHops.valrevexGrpIndex = 2
		'
		'lblTotalHops
		'
		Me.lblTotalHops.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.lblTotalHops.Location = New System.Drawing.Point(6, 95)
		Me.lblTotalHops.Name = "lblTotalHops"
		Me.lblTotalHops.Size = New System.Drawing.Size(88, 17)
		Me.lblTotalHops.TabIndex = 489
		Me.lblTotalHops.Text = "Total Hops"
		Me.lblTotalHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblTotalHops.valrevexDpName = "TotalHops"
		Me.lblTotalHops.valrevexGrpIndex = 2
		'
		'HopsRight
		'
		Me.HopsRight.BackColor = System.Drawing.SystemColors.Control
		Me.HopsRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HopsRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HopsRight.ForeColor = System.Drawing.Color.Black
		Me.HopsRight.FormatToType = ValrevexLabel.FormatType.None
		Me.HopsRight.Location = New System.Drawing.Point(180, 61)
		Me.HopsRight.Name = "HopsRight"
		Me.HopsRight.Size = New System.Drawing.Size(80, 17)
		Me.HopsRight.TabIndex = 54
		Me.HopsRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.HopsRight.valrevexDisableBackColor = False
		Me.HopsRight.valrevexDisableText = False
		Me.HopsRight.valrevexDpName = "RingHopsR"
		Me.HopsRight.valrevexGrpIndex = 1
		'
		'HopsLeft
		'
		Me.HopsLeft.BackColor = System.Drawing.SystemColors.Control
		Me.HopsLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HopsLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HopsLeft.ForeColor = System.Drawing.Color.Black
		Me.HopsLeft.FormatToType = ValrevexLabel.FormatType.None
		Me.HopsLeft.Location = New System.Drawing.Point(100, 61)
		Me.HopsLeft.Name = "HopsLeft"
		Me.HopsLeft.Size = New System.Drawing.Size(80, 17)
		Me.HopsLeft.TabIndex = 52
		Me.HopsLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.HopsLeft.valrevexDisableBackColor = False
		Me.HopsLeft.valrevexDisableText = False
		Me.HopsLeft.valrevexDpName = "RingHopsL"
		Me.HopsLeft.valrevexGrpIndex = 1
		'
		'lblPkLatency
		'
		Me.lblPkLatency.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.lblPkLatency.Location = New System.Drawing.Point(6, 44)
		Me.lblPkLatency.Name = "lblPkLatency"
		Me.lblPkLatency.Size = New System.Drawing.Size(88, 17)
		Me.lblPkLatency.TabIndex = 619
		Me.lblPkLatency.Text = "Latency - Peak"
		Me.lblPkLatency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPkLatency.valrevexDpName = "PeakLatency"
		Me.lblPkLatency.valrevexGrpIndex = 1
		'
		'LatencyPkLR
		'
		Me.LatencyPkLR.BackColor = System.Drawing.SystemColors.Control
		Me.LatencyPkLR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LatencyPkLR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LatencyPkLR.ForeColor = System.Drawing.Color.Black
		Me.LatencyPkLR.FormatToType = ValrevexLabel.FormatType.None
		Me.LatencyPkLR.Location = New System.Drawing.Point(180, 44)
		Me.LatencyPkLR.Name = "LatencyPkLR"
		Me.LatencyPkLR.Size = New System.Drawing.Size(80, 17)
		Me.LatencyPkLR.TabIndex = 617
		Me.LatencyPkLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LatencyPkLR.valrevexDisableBackColor = False
		Me.LatencyPkLR.valrevexDisableText = False
		Me.LatencyPkLR.valrevexDpName = "LatencyPkLR"
		Me.LatencyPkLR.valrevexGrpIndex = 1
		'
		'LatencyRL
		'
		Me.LatencyRL.BackColor = System.Drawing.SystemColors.Control
		Me.LatencyRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LatencyRL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LatencyRL.ForeColor = System.Drawing.Color.Black
		Me.LatencyRL.FormatToType = ValrevexLabel.FormatType.None
		Me.LatencyRL.Location = New System.Drawing.Point(100, 27)
		Me.LatencyRL.Name = "LatencyRL"
		Me.LatencyRL.Size = New System.Drawing.Size(80, 17)
		Me.LatencyRL.TabIndex = 612
		Me.LatencyRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LatencyRL.valrevexDisableBackColor = False
		Me.LatencyRL.valrevexDisableText = False
		Me.LatencyRL.valrevexDpName = "LatencyRL"
		Me.LatencyRL.valrevexGrpIndex = 1
		'
		'LatencyPkRL
		'
		Me.LatencyPkRL.BackColor = System.Drawing.SystemColors.Control
		Me.LatencyPkRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LatencyPkRL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LatencyPkRL.ForeColor = System.Drawing.Color.Black
		Me.LatencyPkRL.FormatToType = ValrevexLabel.FormatType.None
		Me.LatencyPkRL.Location = New System.Drawing.Point(100, 44)
		Me.LatencyPkRL.Name = "LatencyPkRL"
		Me.LatencyPkRL.Size = New System.Drawing.Size(80, 17)
		Me.LatencyPkRL.TabIndex = 618
		Me.LatencyPkRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LatencyPkRL.valrevexDisableBackColor = False
		Me.LatencyPkRL.valrevexDisableText = False
		Me.LatencyPkRL.valrevexDpName = "LatencyPkRL"
		Me.LatencyPkRL.valrevexGrpIndex = 1
		'
		'FarR
		'
		Me.FarR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FarR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FarR.Location = New System.Drawing.Point(180, 78)
		Me.FarR.Name = "FarR"
		Me.FarR.Size = New System.Drawing.Size(80, 17)
		Me.FarR.TabIndex = 865
		Me.FarR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'FarRight
		'
		Me.FarRight.BackColor = System.Drawing.SystemColors.Control
		Me.FarRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FarRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FarRight.ForeColor = System.Drawing.Color.Black
		Me.FarRight.FormatToType = ValrevexLabel.FormatType.None
		Me.FarRight.Location = New System.Drawing.Point(180, 78)
		Me.FarRight.Name = "FarRight"
		Me.FarRight.Size = New System.Drawing.Size(80, 17)
		Me.FarRight.TabIndex = 488
		Me.FarRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FarRight.valrevexDisableBackColor = False
		Me.FarRight.valrevexDisableText = False
		Me.FarRight.valrevexDpName = "FarRight"
		Me.FarRight.valrevexGrpIndex = 1
		Me.FarRight.Visible = False
		'
		'FarL
		'
		Me.FarL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FarL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FarL.Location = New System.Drawing.Point(100, 78)
		Me.FarL.Name = "FarL"
		Me.FarL.Size = New System.Drawing.Size(80, 17)
		Me.FarL.TabIndex = 864
		Me.FarL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'FarLeft
		'
		Me.FarLeft.BackColor = System.Drawing.SystemColors.Control
		Me.FarLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FarLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FarLeft.ForeColor = System.Drawing.Color.Black
		Me.FarLeft.FormatToType = ValrevexLabel.FormatType.None
		Me.FarLeft.Location = New System.Drawing.Point(100, 78)
		Me.FarLeft.Name = "FarLeft"
		Me.FarLeft.Size = New System.Drawing.Size(80, 17)
		Me.FarLeft.TabIndex = 487
		Me.FarLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FarLeft.valrevexDisableBackColor = False
		Me.FarLeft.valrevexDisableText = False
		Me.FarLeft.valrevexDpName = "FarLeft"
		Me.FarLeft.valrevexGrpIndex = 1
		Me.FarLeft.Visible = False
		'
		'grbLocation
		'
		Me.grbLocation.Controls.Add(Me.Slot)
		Me.grbLocation.Controls.Add(Me.Rack)
		Me.grbLocation.Controls.Add(Me.Shelf)
		Me.grbLocation.Controls.Add(Me.lblRack)
		Me.grbLocation.Controls.Add(Me.lblShelf)
		Me.grbLocation.Controls.Add(Me.lblSlot)
		Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbLocation.Location = New System.Drawing.Point(2, 317)
		Me.grbLocation.Name = "grbLocation"
		Me.grbLocation.Size = New System.Drawing.Size(266, 42)
		Me.grbLocation.TabIndex = 340
		Me.grbLocation.TabStop = False
		Me.grbLocation.Text = "Unit Location"
		'
		'Slot
		'
		Me.Slot.BackColor = System.Drawing.SystemColors.Window
		Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Slot.ForeColor = System.Drawing.Color.Black
		Me.Slot.Location = New System.Drawing.Point(214, 15)
		Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
		Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
		Me.Slot.Name = "Slot"
		Me.Slot.Size = New System.Drawing.Size(48, 21)
		Me.Slot.TabIndex = 247
		Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Slot.valrevexDpMax = 15
		Me.Slot.valrevexDpMin = 1
		Me.Slot.valrevexDpName = "Slot"
		Me.Slot.valrevexGrpIndex = 2
		'
		'Rack
		'
		Me.Rack.BackColor = System.Drawing.SystemColors.Window
		Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Rack.ForeColor = System.Drawing.Color.Black
		Me.Rack.Location = New System.Drawing.Point(40, 15)
		Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
		Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
		Me.Rack.Name = "Rack"
		Me.Rack.Size = New System.Drawing.Size(48, 21)
		Me.Rack.TabIndex = 251
		Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Rack.valrevexDpMax = 64
		Me.Rack.valrevexDpMin = 1
		Me.Rack.valrevexDpName = "Rack"
		Me.Rack.valrevexGrpIndex = 2
		'
		'Shelf
		'
		Me.Shelf.BackColor = System.Drawing.SystemColors.Window
		Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Shelf.ForeColor = System.Drawing.Color.Black
		Me.Shelf.Location = New System.Drawing.Point(129, 15)
		Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
		Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
		Me.Shelf.Name = "Shelf"
		Me.Shelf.Size = New System.Drawing.Size(48, 21)
		Me.Shelf.TabIndex = 249
		Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Shelf.valrevexDpMax = 64
		Me.Shelf.valrevexDpMin = 1
		Me.Shelf.valrevexDpName = "Shelf"
		Me.Shelf.valrevexGrpIndex = 2
		'
		'lblRack
		'
		Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRack.Location = New System.Drawing.Point(8, 15)
		Me.lblRack.Name = "lblRack"
		Me.lblRack.Size = New System.Drawing.Size(33, 21)
		Me.lblRack.TabIndex = 252
		Me.lblRack.Text = "Rack"
		Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblRack.valrevexDpName = "Rack"
		Me.lblRack.valrevexGrpIndex = 2
		'
		'lblShelf
		'
		Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblShelf.Location = New System.Drawing.Point(95, 15)
		Me.lblShelf.Name = "lblShelf"
		Me.lblShelf.Size = New System.Drawing.Size(34, 21)
		Me.lblShelf.TabIndex = 250
		Me.lblShelf.Text = "Shelf"
		Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblShelf.valrevexDpName = "Shelf"
		Me.lblShelf.valrevexGrpIndex = 2
		'
		'lblSlot
		'
		Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSlot.Location = New System.Drawing.Point(184, 15)
		Me.lblSlot.Name = "lblSlot"
		Me.lblSlot.Size = New System.Drawing.Size(30, 21)
		Me.lblSlot.TabIndex = 248
		Me.lblSlot.Text = "Slot"
		Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblSlot.valrevexDpName = "Slot"
		Me.lblSlot.valrevexGrpIndex = 2
		'
		'grbSetup
		'
		Me.grbSetup.Controls.Add(Me.FrameMode)
		Me.grbSetup.Controls.Add(Me.Topology)
		Me.grbSetup.Controls.Add(Me.lblTopology)
		Me.grbSetup.Controls.Add(Me.NumSlots)
		Me.grbSetup.Controls.Add(Me.LinePortMode)
		Me.grbSetup.Controls.Add(Me.LinePortMode1)
		Me.grbSetup.Controls.Add(Me.lblPortMode)
		Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.grbSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.grbSetup.Location = New System.Drawing.Point(2, 118)
		Me.grbSetup.Name = "grbSetup"
		Me.grbSetup.Size = New System.Drawing.Size(266, 77)
		Me.grbSetup.TabIndex = 26
		Me.grbSetup.TabStop = False
		Me.grbSetup.Text = "Network Setup"
		'
		'FrameMode
		'
		Me.FrameMode.BackColor = System.Drawing.SystemColors.Window
		Me.FrameMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.FrameMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrameMode.ForeColor = System.Drawing.Color.Black
		Me.FrameMode.FormatToType = ValrevexComboBox.FormatType.None
		Me.FrameMode.ItemHeight = 13
		Me.FrameMode.Location = New System.Drawing.Point(134, 50)
		Me.FrameMode.MaxDropDownItems = 15
		Me.FrameMode.Name = "FrameMode"
		Me.FrameMode.Size = New System.Drawing.Size(126, 21)
		Me.FrameMode.TabIndex = 602
		Me.FrameMode.valrevexDisableText = False
		Me.FrameMode.valrevexDpAdditionalValue = "0"
		Me.FrameMode.valrevexDpMax = 0
		Me.FrameMode.valrevexDpMin = 0
		Me.FrameMode.valrevexDpName = "FrameMode"
		Me.FrameMode.valrevexGrpIndex = 2
		'
		'Topology
		'
		Me.Topology.BackColor = System.Drawing.SystemColors.Window
		Me.Topology.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.Topology.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Topology.ForeColor = System.Drawing.Color.Black
		Me.Topology.FormatToType = ValrevexComboBox.FormatType.None
		Me.Topology.ItemHeight = 13
		Me.Topology.Location = New System.Drawing.Point(134, 29)
		Me.Topology.MaxDropDownItems = 15
		Me.Topology.Name = "Topology"
		Me.Topology.Size = New System.Drawing.Size(126, 21)
		Me.Topology.TabIndex = 495
		Me.Topology.valrevexDisableText = False
		Me.Topology.valrevexDpAdditionalValue = "0"
		Me.Topology.valrevexDpMax = 0
		Me.Topology.valrevexDpMin = 0
		Me.Topology.valrevexDpName = "Topology"
		Me.Topology.valrevexGrpIndex = 2
		'
		'lblTopology
		'
		Me.lblTopology.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTopology.Location = New System.Drawing.Point(134, 13)
		Me.lblTopology.Name = "lblTopology"
		Me.lblTopology.Size = New System.Drawing.Size(126, 17)
		Me.lblTopology.TabIndex = 494
		Me.lblTopology.Text = "Network"
		Me.lblTopology.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTopology.valrevexDpName = "Topology"
		Me.lblTopology.valrevexGrpIndex = 2
		'
		'NumSlots
		'
		Me.NumSlots.BackColor = System.Drawing.SystemColors.Window
		Me.NumSlots.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.NumSlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumSlots.ForeColor = System.Drawing.Color.Black
		Me.NumSlots.FormatToType = ValrevexComboBox.FormatType.None
		Me.NumSlots.ItemHeight = 13
		Me.NumSlots.Location = New System.Drawing.Point(6, 50)
		Me.NumSlots.MaxDropDownItems = 15
		Me.NumSlots.Name = "NumSlots"
		Me.NumSlots.Size = New System.Drawing.Size(126, 21)
		Me.NumSlots.TabIndex = 489
		Me.NumSlots.valrevexDisableText = False
		Me.NumSlots.valrevexDpAdditionalValue = "0"
		Me.NumSlots.valrevexDpMax = 0
		Me.NumSlots.valrevexDpMin = 0
		Me.NumSlots.valrevexDpName = "NumSlots"
		Me.NumSlots.valrevexGrpIndex = 2
		'
		'LinePortMode
		'
		Me.LinePortMode.BackColor = System.Drawing.SystemColors.Window
		Me.LinePortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LinePortMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinePortMode.ForeColor = System.Drawing.Color.Black
		Me.LinePortMode.FormatToType = ValrevexComboBox.FormatType.None
		Me.LinePortMode.ItemHeight = 13
		Me.LinePortMode.Location = New System.Drawing.Point(6, 29)
		Me.LinePortMode.MaxDropDownItems = 15
		Me.LinePortMode.Name = "LinePortMode"
		Me.LinePortMode.Size = New System.Drawing.Size(126, 21)
		Me.LinePortMode.TabIndex = 15
		Me.LinePortMode.valrevexDisableText = False
		Me.LinePortMode.valrevexDpAdditionalValue = "0"
		Me.LinePortMode.valrevexDpMax = 0
		Me.LinePortMode.valrevexDpMin = 0
		Me.LinePortMode.valrevexDpName = "PortMode"
		Me.LinePortMode.valrevexGrpIndex = 2
		'
		'LinePortMode1
		'
		Me.LinePortMode1.BackColor = System.Drawing.SystemColors.Window
		Me.LinePortMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LinePortMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinePortMode1.ForeColor = System.Drawing.Color.Black
		Me.LinePortMode1.FormatToType = ValrevexComboBox.FormatType.None
		Me.LinePortMode1.ItemHeight = 13
		Me.LinePortMode1.Location = New System.Drawing.Point(6, 29)
		Me.LinePortMode1.MaxDropDownItems = 15
		Me.LinePortMode1.Name = "LinePortMode1"
		Me.LinePortMode1.Size = New System.Drawing.Size(126, 21)
		Me.LinePortMode1.TabIndex = 605
		Me.LinePortMode1.valrevexDisableText = False
		Me.LinePortMode1.valrevexDpAdditionalValue = "0"
		Me.LinePortMode1.valrevexDpMax = 0
		Me.LinePortMode1.valrevexDpMin = 0
		Me.LinePortMode1.valrevexDpName = "PortMode1"
		Me.LinePortMode1.valrevexGrpIndex = 2
		Me.LinePortMode1.Visible = False
		'
		'lblPortMode
		'
		Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPortMode.Location = New System.Drawing.Point(6, 13)
		Me.lblPortMode.Name = "lblPortMode"
		Me.lblPortMode.Size = New System.Drawing.Size(126, 17)
		Me.lblPortMode.TabIndex = 486
		Me.lblPortMode.Text = "Line Ports"
		Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblPortMode.valrevexDpName = "PortMode"
		Me.lblPortMode.valrevexGrpIndex = 2
		'
		'grbPorts
		'
		Me.grbPorts.Controls.Add(Me.Port0MII)
		Me.grbPorts.Controls.Add(Me.DropUseInAv)
		Me.grbPorts.Controls.Add(Me.BerThresh)
		Me.grbPorts.Controls.Add(Me.BerR)
		Me.grbPorts.Controls.Add(Me.lblUnit)
		Me.grbPorts.Controls.Add(Me.lblNode)
		Me.grbPorts.Controls.Add(Me.lblRing)
		Me.grbPorts.Controls.Add(Me.lblRateOutPk)
		Me.grbPorts.Controls.Add(Me.lblRateOutAv)
		Me.grbPorts.Controls.Add(Me.lblRateInPk)
		Me.grbPorts.Controls.Add(Me.lblRateInAv)
		Me.grbPorts.Controls.Add(Me.lblCv)
		Me.grbPorts.Controls.Add(Me.lblBer)
		Me.grbPorts.Controls.Add(Me.lblStatus)
		Me.grbPorts.Controls.Add(Me.btnUsageOutMode)
		Me.grbPorts.Controls.Add(Me.btnUsageInMode)
		Me.grbPorts.Controls.Add(Me.lblBerThresh)
		Me.grbPorts.Controls.Add(Me.Label18)
		Me.grbPorts.Controls.Add(Me.lblRight)
		Me.grbPorts.Controls.Add(Me.lblLeft)
		Me.grbPorts.Controls.Add(Me.Rnode)
		Me.grbPorts.Controls.Add(Me.Rring)
		Me.grbPorts.Controls.Add(Me.Rber)
		Me.grbPorts.Controls.Add(Me.Rcnt)
		Me.grbPorts.Controls.Add(Me.StatusR)
		Me.grbPorts.Controls.Add(Me.Label12)
		Me.grbPorts.Controls.Add(Me.Lnode)
		Me.grbPorts.Controls.Add(Me.Lring)
		Me.grbPorts.Controls.Add(Me.Lcnt)
		Me.grbPorts.Controls.Add(Me.StatusL)
		Me.grbPorts.Controls.Add(Me.Rtype)
		Me.grbPorts.Controls.Add(Me.Ltype)
		Me.grbPorts.Controls.Add(Me.DropUseInPk)
		Me.grbPorts.Controls.Add(Me.DropUseOutAv)
		Me.grbPorts.Controls.Add(Me.DropUseOutPk)
		Me.grbPorts.Controls.Add(Me.DropUseOutPkPct)
		Me.grbPorts.Controls.Add(Me.DropUseOutAvPct)
		Me.grbPorts.Controls.Add(Me.DropUseInPkPct)
		Me.grbPorts.Controls.Add(Me.DropUseInAvPct)
		Me.grbPorts.Controls.Add(Me.LUseInPk)
		Me.grbPorts.Controls.Add(Me.LUseOutAv)
		Me.grbPorts.Controls.Add(Me.LUseOutPk)
		Me.grbPorts.Controls.Add(Me.LUseOutPkPct)
		Me.grbPorts.Controls.Add(Me.LUseOutAvPct)
		Me.grbPorts.Controls.Add(Me.LUseInPkPct)
		Me.grbPorts.Controls.Add(Me.RUseInPk)
		Me.grbPorts.Controls.Add(Me.RUseInAv)
		Me.grbPorts.Controls.Add(Me.RUseOutAv)
		Me.grbPorts.Controls.Add(Me.RUseOutPk)
		Me.grbPorts.Controls.Add(Me.RUseOutPkPct)
		Me.grbPorts.Controls.Add(Me.RUseOutAvPct)
		Me.grbPorts.Controls.Add(Me.RUseInPkPct)
		Me.grbPorts.Controls.Add(Me.RUseInAvPct)
		Me.grbPorts.Controls.Add(Me.lblDrop)
		Me.grbPorts.Controls.Add(Me.DropPortType)
		Me.grbPorts.Controls.Add(Me.LUseInAv)
		Me.grbPorts.Controls.Add(Me.LUseInAvPct)
		Me.grbPorts.Controls.Add(Me.BerL)
		Me.grbPorts.Controls.Add(Me.Lber)
		Me.grbPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbPorts.Location = New System.Drawing.Point(2, -1)
		Me.grbPorts.Name = "grbPorts"
		Me.grbPorts.Size = New System.Drawing.Size(489, 115)
		Me.grbPorts.TabIndex = 21
		Me.grbPorts.TabStop = False
		Me.grbPorts.Text = "Ports Info"
		'
		'Port0MII
		'
		Me.Port0MII.BackColor = System.Drawing.SystemColors.Window
		Me.Port0MII.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.Port0MII.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Port0MII.ForeColor = System.Drawing.Color.Black
		Me.Port0MII.FormatToType = ValrevexComboBox.FormatType.None
		Me.Port0MII.ItemHeight = 13
		Me.Port0MII.Location = New System.Drawing.Point(392, 88)
		Me.Port0MII.MaxDropDownItems = 24
		Me.Port0MII.Name = "Port0MII"
		Me.Port0MII.Size = New System.Drawing.Size(88, 21)
		Me.Port0MII.TabIndex = 867
		Me.Port0MII.valrevexDisableText = False
		Me.Port0MII.valrevexDpAdditionalValue = "-"
		Me.Port0MII.valrevexDpMax = 15
		Me.Port0MII.valrevexDpMin = 1
		Me.Port0MII.valrevexDpName = "Port0toMII"
		Me.Port0MII.valrevexGrpIndex = 5
		Me.Port0MII.Visible = False
		'
		'DropUseInAv
		'
		Me.DropUseInAv.BackColor = System.Drawing.SystemColors.Control
		Me.DropUseInAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.DropUseInAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DropUseInAv.ForeColor = System.Drawing.Color.Black
		Me.DropUseInAv.FormatToType = ValrevexLabel.FormatType.None
		Me.DropUseInAv.Location = New System.Drawing.Point(171, 80)
		Me.DropUseInAv.Name = "DropUseInAv"
		Me.DropUseInAv.Size = New System.Drawing.Size(54, 18)
		Me.DropUseInAv.TabIndex = 610
		Me.DropUseInAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.DropUseInAv.valrevexDisableBackColor = False
		Me.DropUseInAv.valrevexDisableText = False
		Me.DropUseInAv.valrevexDpName = "RateInDropAv"
		Me.DropUseInAv.valrevexGrpIndex = 1
		'
		'BerThresh
		'
		Me.BerThresh.BackColor = System.Drawing.SystemColors.Window
		Me.BerThresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.BerThresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BerThresh.ForeColor = System.Drawing.Color.Black
		Me.BerThresh.FormatToType = ValrevexComboBox.FormatType.None
		Me.BerThresh.ItemHeight = 13
		Me.BerThresh.Location = New System.Drawing.Point(58, 90)
		Me.BerThresh.MaxDropDownItems = 15
		Me.BerThresh.Name = "BerThresh"
		Me.BerThresh.Size = New System.Drawing.Size(66, 21)
		Me.BerThresh.TabIndex = 581
		Me.BerThresh.valrevexDisableText = False
		Me.BerThresh.valrevexDpAdditionalValue = "-"
		Me.BerThresh.valrevexDpMax = 15
		Me.BerThresh.valrevexDpMin = 1
		Me.BerThresh.valrevexDpName = "B3BerThreshold"
		Me.BerThresh.valrevexGrpIndex = 2
		'
		'BerR
		'
		Me.BerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.BerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BerR.Location = New System.Drawing.Point(77, 62)
		Me.BerR.Name = "BerR"
		Me.BerR.Size = New System.Drawing.Size(55, 18)
		Me.BerR.TabIndex = 861
		Me.BerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblUnit
		'
		Me.lblUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnit.Location = New System.Drawing.Point(438, 33)
		Me.lblUnit.Name = "lblUnit"
		Me.lblUnit.Size = New System.Drawing.Size(45, 10)
		Me.lblUnit.TabIndex = 859
		Me.lblUnit.Text = "Port"
		Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNode
		'
		Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNode.Location = New System.Drawing.Point(412, 33)
		Me.lblNode.Name = "lblNode"
		Me.lblNode.Size = New System.Drawing.Size(26, 10)
		Me.lblNode.TabIndex = 858
		Me.lblNode.Text = "N"
		Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRing
		'
		Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRing.Location = New System.Drawing.Point(387, 33)
		Me.lblRing.Name = "lblRing"
		Me.lblRing.Size = New System.Drawing.Size(25, 10)
		Me.lblRing.TabIndex = 857
		Me.lblRing.Text = "R"
		Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRateOutPk
		'
		Me.lblRateOutPk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRateOutPk.Location = New System.Drawing.Point(333, 33)
		Me.lblRateOutPk.Name = "lblRateOutPk"
		Me.lblRateOutPk.Size = New System.Drawing.Size(54, 10)
		Me.lblRateOutPk.TabIndex = 856
		Me.lblRateOutPk.Text = "Peak"
		Me.lblRateOutPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRateOutAv
		'
		Me.lblRateOutAv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRateOutAv.Location = New System.Drawing.Point(279, 33)
		Me.lblRateOutAv.Name = "lblRateOutAv"
		Me.lblRateOutAv.Size = New System.Drawing.Size(54, 10)
		Me.lblRateOutAv.TabIndex = 855
		Me.lblRateOutAv.Text = "Now"
		Me.lblRateOutAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRateInPk
		'
		Me.lblRateInPk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRateInPk.Location = New System.Drawing.Point(225, 33)
		Me.lblRateInPk.Name = "lblRateInPk"
		Me.lblRateInPk.Size = New System.Drawing.Size(54, 10)
		Me.lblRateInPk.TabIndex = 854
		Me.lblRateInPk.Text = "Peak"
		Me.lblRateInPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRateInAv
		'
		Me.lblRateInAv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRateInAv.Location = New System.Drawing.Point(171, 33)
		Me.lblRateInAv.Name = "lblRateInAv"
		Me.lblRateInAv.Size = New System.Drawing.Size(54, 10)
		Me.lblRateInAv.TabIndex = 853
		Me.lblRateInAv.Text = "Now"
		Me.lblRateInAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCv
		'
		Me.lblCv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCv.Location = New System.Drawing.Point(132, 33)
		Me.lblCv.Name = "lblCv"
		Me.lblCv.Size = New System.Drawing.Size(39, 10)
		Me.lblCv.TabIndex = 852
		Me.lblCv.Text = "CV"
		Me.lblCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblBer
		'
		Me.lblBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBer.Location = New System.Drawing.Point(77, 33)
		Me.lblBer.Name = "lblBer"
		Me.lblBer.Size = New System.Drawing.Size(55, 10)
		Me.lblBer.TabIndex = 851
		Me.lblBer.Text = "BER"
		Me.lblBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblStatus
		'
		Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStatus.Location = New System.Drawing.Point(20, 33)
		Me.lblStatus.Name = "lblStatus"
		Me.lblStatus.Size = New System.Drawing.Size(57, 10)
		Me.lblStatus.TabIndex = 850
		Me.lblStatus.Text = "Status"
		Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnUsageOutMode
		'
		Me.btnUsageOutMode.Appearance = System.Windows.Forms.Appearance.Button
		Me.btnUsageOutMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnUsageOutMode.Location = New System.Drawing.Point(279, 10)
		Me.btnUsageOutMode.Name = "btnUsageOutMode"
		Me.btnUsageOutMode.Size = New System.Drawing.Size(110, 20)
		Me.btnUsageOutMode.TabIndex = 620
		Me.btnUsageOutMode.Text = "Usage Out - Mb/s"
		Me.btnUsageOutMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnUsageInMode
		'
		Me.btnUsageInMode.Appearance = System.Windows.Forms.Appearance.Button
		Me.btnUsageInMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnUsageInMode.Location = New System.Drawing.Point(171, 10)
		Me.btnUsageInMode.Name = "btnUsageInMode"
		Me.btnUsageInMode.Size = New System.Drawing.Size(108, 20)
		Me.btnUsageInMode.TabIndex = 619
		Me.btnUsageInMode.Text = "Usage In - Mb/s"
		Me.btnUsageInMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblBerThresh
		'
		Me.lblBerThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBerThresh.Location = New System.Drawing.Point(6, 93)
		Me.lblBerThresh.Name = "lblBerThresh"
		Me.lblBerThresh.Size = New System.Drawing.Size(54, 18)
		Me.lblBerThresh.TabIndex = 580
		Me.lblBerThresh.Text = "Alarm @"
		Me.lblBerThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblBerThresh.valrevexDpName = "B3BerThreshold"
		Me.lblBerThresh.valrevexGrpIndex = 2
		'
		'Label18
		'
		Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(387, 12)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(96, 16)
		Me.Label18.TabIndex = 545
		Me.Label18.Text = "Connected to"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblRight
		'
		Me.lblRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRight.Location = New System.Drawing.Point(6, 62)
		Me.lblRight.Name = "lblRight"
		Me.lblRight.Size = New System.Drawing.Size(14, 18)
		Me.lblRight.TabIndex = 530
		Me.lblRight.Text = "R"
		Me.lblRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblLeft
		'
		Me.lblLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeft.Location = New System.Drawing.Point(6, 44)
		Me.lblLeft.Name = "lblLeft"
		Me.lblLeft.Size = New System.Drawing.Size(14, 18)
		Me.lblLeft.TabIndex = 529
		Me.lblLeft.Text = "L"
		Me.lblLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Rnode
		'
		Me.Rnode.BackColor = System.Drawing.SystemColors.Control
		Me.Rnode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Rnode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Rnode.ForeColor = System.Drawing.Color.Black
		Me.Rnode.FormatToType = ValrevexLabel.FormatType.None
		Me.Rnode.Location = New System.Drawing.Point(412, 62)
		Me.Rnode.Name = "Rnode"
		Me.Rnode.Size = New System.Drawing.Size(26, 18)
		Me.Rnode.TabIndex = 527
		Me.Rnode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Rnode.valrevexDisableBackColor = False
		Me.Rnode.valrevexDisableText = False
		Me.Rnode.valrevexDpName = "NodeRight"
		Me.Rnode.valrevexGrpIndex = 1
		'
		'Rring
		'
		Me.Rring.BackColor = System.Drawing.SystemColors.Control
		Me.Rring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Rring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Rring.ForeColor = System.Drawing.Color.Black
		Me.Rring.FormatToType = ValrevexLabel.FormatType.None
		Me.Rring.Location = New System.Drawing.Point(387, 62)
		Me.Rring.Name = "Rring"
		Me.Rring.Size = New System.Drawing.Size(25, 18)
		Me.Rring.TabIndex = 526
		Me.Rring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Rring.valrevexDisableBackColor = False
		Me.Rring.valrevexDisableText = False
		Me.Rring.valrevexDpName = "RingRight"
		Me.Rring.valrevexGrpIndex = 1
		'
		'Rber
		'
		Me.Rber.BackColor = System.Drawing.SystemColors.Control
	End Sub

#End Region

End Class
