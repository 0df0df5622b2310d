Partial Class Eth100
    Inherits UnitBaseControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        lblF2R.Text = "F2"
        lblF2R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblF2R.valrevexDpName = "F2ByteRcvRight"
        Me.lblF2R.valrevexGrpIndex = 3
        '
        'LocCvR5
        '
        Me.LocCvR5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR5.ForeColor = System.Drawing.Color.Black
        Me.LocCvR5.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocCvR5.Location = New System.Drawing.Point(303, 126)
        Me.LocCvR5.Name = "LocCvR5"
        Me.LocCvR5.Size = New System.Drawing.Size(55, 19)
        Me.LocCvR5.TabIndex = 632
        Me.LocCvR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR5.valrevexDisableBackColor = False
        Me.LocCvR5.valrevexDisableText = False
        Me.LocCvR5.valrevexDpArrayIndex = 4
        Me.LocCvR5.valrevexDpName = "LocBerCountRight"
        Me.LocCvR5.valrevexGrpIndex = 3
        '
        'FarBerR6
        '
        Me.FarBerR6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR6.ForeColor = System.Drawing.Color.Black
        Me.FarBerR6.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerR6.Location = New System.Drawing.Point(358, 145)
        Me.FarBerR6.Name = "FarBerR6"
        Me.FarBerR6.Size = New System.Drawing.Size(55, 19)
        Me.FarBerR6.TabIndex = 644
        Me.FarBerR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR6.valrevexDisableBackColor = False
        Me.FarBerR6.valrevexDisableText = False
        Me.FarBerR6.valrevexDpArrayIndex = 5
        Me.FarBerR6.valrevexDpName = "FarBerRight"
        Me.FarBerR6.valrevexGrpIndex = 3
        '
        'FarBerR5
        '
        Me.FarBerR5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerR5.ForeColor = System.Drawing.Color.Black
        Me.FarBerR5.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerR5.Location = New System.Drawing.Point(358, 126)
        Me.FarBerR5.Name = "FarBerR5"
        Me.FarBerR5.Size = New System.Drawing.Size(55, 19)
        Me.FarBerR5.TabIndex = 643
        Me.FarBerR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerR5.valrevexDisableBackColor = False
        Me.FarBerR5.valrevexDisableText = False
        Me.FarBerR5.valrevexDpArrayIndex = 4
        Me.FarBerR5.valrevexDpName = "FarBerRight"
        Me.FarBerR5.valrevexGrpIndex = 3
        '
        'LocCvR6
        '
        Me.LocCvR6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvR6.ForeColor = System.Drawing.Color.Black
        Me.LocCvR6.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocCvR6.Location = New System.Drawing.Point(303, 145)
        Me.LocCvR6.Name = "LocCvR6"
        Me.LocCvR6.Size = New System.Drawing.Size(55, 19)
        Me.LocCvR6.TabIndex = 633
        Me.LocCvR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvR6.valrevexDisableBackColor = False
        Me.LocCvR6.valrevexDisableText = False
        Me.LocCvR6.valrevexDpArrayIndex = 5
        Me.LocCvR6.valrevexDpName = "LocBerCountRight"
        Me.LocCvR6.valrevexGrpIndex = 3
        '
        'XmtH4R
        '
        Me.XmtH4R.BackColor = System.Drawing.SystemColors.Window
        Me.XmtH4R.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtH4R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4R.ForeColor = System.Drawing.Color.Black
        Me.XmtH4R.FormatToType = ValrevexComboBox.FormatType.None
        Me.XmtH4R.ItemHeight = 13
        Me.XmtH4R.Items.AddRange(New Object() {"xx", "yy"})
        Me.XmtH4R.Location = New System.Drawing.Point(304, 136)
        Me.XmtH4R.MaxDropDownItems = 15
        Me.XmtH4R.Name = "XmtH4R"
        Me.XmtH4R.Size = New System.Drawing.Size(66, 21)
        Me.XmtH4R.TabIndex = 669
        Me.XmtH4R.valrevexDisableText = False
        Me.XmtH4R.valrevexDpAdditionalValue = "-"
        Me.XmtH4R.valrevexDpMax = 15
        Me.XmtH4R.valrevexDpMin = 1
        Me.XmtH4R.valrevexDpName = "H4ByteXmtRight"
        Me.XmtH4R.valrevexGrpIndex = 3
        '
        'grbLineLeft
        '
        Me.grbLineLeft.Controls.Add(Me.Lineportmode2)
        Me.grbLineLeft.Controls.Add(Me.Topology2)
        Me.grbLineLeft.Controls.Add(Me.NumSlots1)
        Me.grbLineLeft.Controls.Add(Me.lblPortSlotL)
        Me.grbLineLeft.Controls.Add(Me.cmdIncH4L)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L6)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L5)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L4)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L3)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L2)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L1)
        Me.grbLineLeft.Controls.Add(Me.lblFarCvL)
        Me.grbLineLeft.Controls.Add(Me.lblFarBerL)
        Me.grbLineLeft.Controls.Add(Me.lblLocCvL)
        Me.grbLineLeft.Controls.Add(Me.lblLocBerL)
        Me.grbLineLeft.Controls.Add(Me.lblRcvH4L)
        Me.grbLineLeft.Controls.Add(Me.lblSlotStatusL)
        Me.grbLineLeft.Controls.Add(Me.lblTestL)
        Me.grbLineLeft.Controls.Add(Me.FarCvL6)
        Me.grbLineLeft.Controls.Add(Me.FarCvL5)
        Me.grbLineLeft.Controls.Add(Me.FarCvL4)
        Me.grbLineLeft.Controls.Add(Me.FarCvL3)
        Me.grbLineLeft.Controls.Add(Me.FarBerL4)
        Me.grbLineLeft.Controls.Add(Me.FarBerL3)
        Me.grbLineLeft.Controls.Add(Me.FarBerL2)
        Me.grbLineLeft.Controls.Add(Me.FarCvL2)
        Me.grbLineLeft.Controls.Add(Me.Label4)
        Me.grbLineLeft.Controls.Add(Me.FarBerL1)
        Me.grbLineLeft.Controls.Add(Me.FarCvL1)
        Me.grbLineLeft.Controls.Add(Me.LocCvL4)
        Me.grbLineLeft.Controls.Add(Me.LocCvL3)
        Me.grbLineLeft.Controls.Add(Me.LocBerL6)
        Me.grbLineLeft.Controls.Add(Me.LocBerL5)
        Me.grbLineLeft.Controls.Add(Me.LocBerL4)
        Me.grbLineLeft.Controls.Add(Me.LocBerL3)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L6)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L5)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L4)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L3)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L2)
        Me.grbLineLeft.Controls.Add(Me.RcvH4L1)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L6)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L5)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L4)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L3)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L2)
        Me.grbLineLeft.Controls.Add(Me.RcvF2L1)
        Me.grbLineLeft.Controls.Add(Me.Label1)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL6)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL5)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL4)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL3)
        Me.grbLineLeft.Controls.Add(Me.lblSlot6L)
        Me.grbLineLeft.Controls.Add(Me.lblSlot5L)
        Me.grbLineLeft.Controls.Add(Me.lblSlot4L)
        Me.grbLineLeft.Controls.Add(Me.lblSlot3L)
        Me.grbLineLeft.Controls.Add(Me.lblSLot2L)
        Me.grbLineLeft.Controls.Add(Me.lblSlot1L)
        Me.grbLineLeft.Controls.Add(Me.LocBerL2)
        Me.grbLineLeft.Controls.Add(Me.LocCvL2)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL2)
        Me.grbLineLeft.Controls.Add(Me.Label32)
        Me.grbLineLeft.Controls.Add(Me.LocBerL1)
        Me.grbLineLeft.Controls.Add(Me.LocCvL1)
        Me.grbLineLeft.Controls.Add(Me.SlotStatusL1)
        Me.grbLineLeft.Controls.Add(Me.lblF2L)
        Me.grbLineLeft.Controls.Add(Me.FarBerL6)
        Me.grbLineLeft.Controls.Add(Me.FarBerL5)
        Me.grbLineLeft.Controls.Add(Me.LocCvL6)
        Me.grbLineLeft.Controls.Add(Me.LocCvL5)
        Me.grbLineLeft.Controls.Add(Me.XmtH4L)
        Me.grbLineLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLineLeft.Location = New System.Drawing.Point(6, 4)
        Me.grbLineLeft.Name = "grbLineLeft"
        Me.grbLineLeft.Size = New System.Drawing.Size(474, 170)
        Me.grbLineLeft.TabIndex = 22
        Me.grbLineLeft.TabStop = False
        Me.grbLineLeft.Text = "Line Port - Left"
        '
        'Lineportmode2
        '
        Me.Lineportmode2.BackColor = System.Drawing.SystemColors.Control
        Me.Lineportmode2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lineportmode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lineportmode2.ForeColor = System.Drawing.Color.Black
        Me.Lineportmode2.FormatToType = ValrevexLabel.FormatType.None
        Me.Lineportmode2.Location = New System.Drawing.Point(48, 16)
        Me.Lineportmode2.Name = "Lineportmode2"
        Me.Lineportmode2.Size = New System.Drawing.Size(12, 12)
        Me.Lineportmode2.TabIndex = 846
        Me.Lineportmode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lineportmode2.valrevexDisableBackColor = False
        Me.Lineportmode2.valrevexDisableText = False
        Me.Lineportmode2.valrevexDpName = "PortMode"
        Me.Lineportmode2.valrevexGrpIndex = 2
        Me.Lineportmode2.Visible = False
        '
        'Topology2
        '
        Me.Topology2.BackColor = System.Drawing.SystemColors.Control
        Me.Topology2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology2.ForeColor = System.Drawing.Color.Black
        Me.Topology2.FormatToType = ValrevexLabel.FormatType.None
        Me.Topology2.Location = New System.Drawing.Point(32, 16)
        Me.Topology2.Name = "Topology2"
        Me.Topology2.Size = New System.Drawing.Size(12, 12)
        Me.Topology2.TabIndex = 845
        Me.Topology2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology2.valrevexDisableBackColor = False
        Me.Topology2.valrevexDisableText = False
        Me.Topology2.valrevexDpName = "Topology"
        Me.Topology2.valrevexGrpIndex = 2
        Me.Topology2.Visible = False
        '
        'NumSlots1
        '
        Me.NumSlots1.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots1.ForeColor = System.Drawing.Color.Black
        Me.NumSlots1.FormatToType = ValrevexLabel.FormatType.Int
        Me.NumSlots1.Location = New System.Drawing.Point(16, 16)
        Me.NumSlots1.Name = "NumSlots1"
        Me.NumSlots1.Size = New System.Drawing.Size(12, 12)
        Me.NumSlots1.TabIndex = 844
        Me.NumSlots1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots1.valrevexDisableBackColor = False
        Me.NumSlots1.valrevexDisableText = False
        Me.NumSlots1.valrevexDpName = "NumSlots"
        Me.NumSlots1.valrevexGrpIndex = 2
        Me.NumSlots1.Visible = False
        '
        'lblPortSlotL
        '
        Me.lblPortSlotL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortSlotL.Location = New System.Drawing.Point(8, 24)
        Me.lblPortSlotL.Name = "lblPortSlotL"
        Me.lblPortSlotL.Size = New System.Drawing.Size(32, 18)
        Me.lblPortSlotL.TabIndex = 600
        Me.lblPortSlotL.Text = "Path"
        Me.lblPortSlotL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdIncH4L
        '
        Me.cmdIncH4L.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncH4L.Location = New System.Drawing.Point(206, 24)
        Me.cmdIncH4L.Name = "cmdIncH4L"
        Me.cmdIncH4L.Size = New System.Drawing.Size(42, 18)
        Me.cmdIncH4L.TabIndex = 832
        Me.cmdIncH4L.Text = "Xmt"
        '
        'XmtH4L6
        '
        Me.XmtH4L6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L6.Location = New System.Drawing.Point(206, 144)
        Me.XmtH4L6.Name = "XmtH4L6"
        Me.XmtH4L6.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L6.TabIndex = 831
        Me.XmtH4L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtH4L5
        '
        Me.XmtH4L5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L5.Location = New System.Drawing.Point(206, 124)
        Me.XmtH4L5.Name = "XmtH4L5"
        Me.XmtH4L5.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L5.TabIndex = 830
        Me.XmtH4L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtH4L4
        '
        Me.XmtH4L4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L4.Location = New System.Drawing.Point(206, 104)
        Me.XmtH4L4.Name = "XmtH4L4"
        Me.XmtH4L4.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L4.TabIndex = 829
        Me.XmtH4L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtH4L3
        '
        Me.XmtH4L3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L3.Location = New System.Drawing.Point(206, 84)
        Me.XmtH4L3.Name = "XmtH4L3"
        Me.XmtH4L3.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L3.TabIndex = 828
        Me.XmtH4L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtH4L2
        '
        Me.XmtH4L2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L2.Location = New System.Drawing.Point(206, 64)
        Me.XmtH4L2.Name = "XmtH4L2"
        Me.XmtH4L2.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L2.TabIndex = 827
        Me.XmtH4L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XmtH4L1
        '
        Me.XmtH4L1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtH4L1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtH4L1.Location = New System.Drawing.Point(206, 44)
        Me.XmtH4L1.Name = "XmtH4L1"
        Me.XmtH4L1.Size = New System.Drawing.Size(42, 20)
        Me.XmtH4L1.TabIndex = 826
        Me.XmtH4L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFarCvL
        '
        Me.lblFarCvL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCvL.Location = New System.Drawing.Point(413, 24)
        Me.lblFarCvL.Name = "lblFarCvL"
        Me.lblFarCvL.Size = New System.Drawing.Size(55, 18)
        Me.lblFarCvL.TabIndex = 825
        Me.lblFarCvL.Text = "CV"
        Me.lblFarCvL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarCvL.valrevexDpName = "FarBerCountLeft"
        Me.lblFarCvL.valrevexGrpIndex = 3
        '
        'lblFarBerL
        '
        Me.lblFarBerL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBerL.Location = New System.Drawing.Point(358, 24)
        Me.lblFarBerL.Name = "lblFarBerL"
        Me.lblFarBerL.Size = New System.Drawing.Size(55, 18)
        Me.lblFarBerL.TabIndex = 824
        Me.lblFarBerL.Text = "BER"
        Me.lblFarBerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarBerL.valrevexDpName = "FarBerLeft"
        Me.lblFarBerL.valrevexGrpIndex = 3
        '
        'lblLocCvL
        '
        Me.lblLocCvL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocCvL.Location = New System.Drawing.Point(303, 24)
        Me.lblLocCvL.Name = "lblLocCvL"
        Me.lblLocCvL.Size = New System.Drawing.Size(55, 18)
        Me.lblLocCvL.TabIndex = 823
        Me.lblLocCvL.Text = "CV"
        Me.lblLocCvL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocCvL.valrevexDpName = "LocBerCountLeft"
        Me.lblLocCvL.valrevexGrpIndex = 3
        '
        'lblLocBerL
        '
        Me.lblLocBerL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBerL.Location = New System.Drawing.Point(248, 24)
        Me.lblLocBerL.Name = "lblLocBerL"
        Me.lblLocBerL.Size = New System.Drawing.Size(55, 18)
        Me.lblLocBerL.TabIndex = 822
        Me.lblLocBerL.Text = "BER"
        Me.lblLocBerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocBerL.valrevexDpName = "LocBerLeft"
        Me.lblLocBerL.valrevexGrpIndex = 3
        '
        'lblRcvH4L
        '
        Me.lblRcvH4L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvH4L.Location = New System.Drawing.Point(164, 24)
        Me.lblRcvH4L.Name = "lblRcvH4L"
        Me.lblRcvH4L.Size = New System.Drawing.Size(42, 18)
        Me.lblRcvH4L.TabIndex = 821
        Me.lblRcvH4L.Text = "Rcv"
        Me.lblRcvH4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRcvH4L.valrevexDpName = "H4ByteRcvLeft"
        Me.lblRcvH4L.valrevexGrpIndex = 3
        '
        'lblSlotStatusL
        '
        Me.lblSlotStatusL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotStatusL.Location = New System.Drawing.Point(36, 24)
        Me.lblSlotStatusL.Name = "lblSlotStatusL"
        Me.lblSlotStatusL.Size = New System.Drawing.Size(86, 18)
        Me.lblSlotStatusL.TabIndex = 819
        Me.lblSlotStatusL.Text = "Status"
        Me.lblSlotStatusL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlotStatusL.valrevexDpName = "PortStatusLeft"
        Me.lblSlotStatusL.valrevexGrpIndex = 3
        '
        'lblTestL
        '
        Me.lblTestL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestL.Location = New System.Drawing.Point(164, 12)
        Me.lblTestL.Name = "lblTestL"
        Me.lblTestL.Size = New System.Drawing.Size(84, 10)
        Me.lblTestL.TabIndex = 652
        Me.lblTestL.Text = "--- Test ---"
        Me.lblTestL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarCvL6
        '
        Me.FarCvL6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL6.ForeColor = System.Drawing.Color.Black
        Me.FarCvL6.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL6.Location = New System.Drawing.Point(413, 144)
        Me.FarCvL6.Name = "FarCvL6"
        Me.FarCvL6.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL6.TabIndex = 648
        Me.FarCvL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL6.valrevexDisableBackColor = False
        Me.FarCvL6.valrevexDisableText = False
        Me.FarCvL6.valrevexDpArrayIndex = 5
        Me.FarCvL6.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL6.valrevexGrpIndex = 3
        '
        'FarCvL5
        '
        Me.FarCvL5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL5.ForeColor = System.Drawing.Color.Black
        Me.FarCvL5.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL5.Location = New System.Drawing.Point(413, 124)
        Me.FarCvL5.Name = "FarCvL5"
        Me.FarCvL5.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL5.TabIndex = 647
        Me.FarCvL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL5.valrevexDisableBackColor = False
        Me.FarCvL5.valrevexDisableText = False
        Me.FarCvL5.valrevexDpArrayIndex = 4
        Me.FarCvL5.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL5.valrevexGrpIndex = 3
        '
        'FarCvL4
        '
        Me.FarCvL4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL4.ForeColor = System.Drawing.Color.Black
        Me.FarCvL4.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL4.Location = New System.Drawing.Point(413, 104)
        Me.FarCvL4.Name = "FarCvL4"
        Me.FarCvL4.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL4.TabIndex = 646
        Me.FarCvL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL4.valrevexDisableBackColor = False
        Me.FarCvL4.valrevexDisableText = False
        Me.FarCvL4.valrevexDpArrayIndex = 3
        Me.FarCvL4.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL4.valrevexGrpIndex = 3
        '
        'FarCvL3
        '
        Me.FarCvL3.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL3.ForeColor = System.Drawing.Color.Black
        Me.FarCvL3.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL3.Location = New System.Drawing.Point(413, 84)
        Me.FarCvL3.Name = "FarCvL3"
        Me.FarCvL3.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL3.TabIndex = 645
        Me.FarCvL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL3.valrevexDisableBackColor = False
        Me.FarCvL3.valrevexDisableText = False
        Me.FarCvL3.valrevexDpArrayIndex = 2
        Me.FarCvL3.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL3.valrevexGrpIndex = 3
        '
        'FarBerL4
        '
        Me.FarBerL4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL4.ForeColor = System.Drawing.Color.Black
        Me.FarBerL4.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerL4.Location = New System.Drawing.Point(358, 104)
        Me.FarBerL4.Name = "FarBerL4"
        Me.FarBerL4.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL4.TabIndex = 642
        Me.FarBerL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL4.valrevexDisableBackColor = False
        Me.FarBerL4.valrevexDisableText = False
        Me.FarBerL4.valrevexDpArrayIndex = 3
        Me.FarBerL4.valrevexDpName = "FarBerLeft"
        Me.FarBerL4.valrevexGrpIndex = 3
        '
        'FarBerL3
        '
        Me.FarBerL3.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL3.ForeColor = System.Drawing.Color.Black
        Me.FarBerL3.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerL3.Location = New System.Drawing.Point(358, 84)
        Me.FarBerL3.Name = "FarBerL3"
        Me.FarBerL3.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL3.TabIndex = 641
        Me.FarBerL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL3.valrevexDisableBackColor = False
        Me.FarBerL3.valrevexDisableText = False
        Me.FarBerL3.valrevexDpArrayIndex = 2
        Me.FarBerL3.valrevexDpName = "FarBerLeft"
        Me.FarBerL3.valrevexGrpIndex = 3
        '
        'FarBerL2
        '
        Me.FarBerL2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL2.ForeColor = System.Drawing.Color.Black
        Me.FarBerL2.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerL2.Location = New System.Drawing.Point(358, 64)
        Me.FarBerL2.Name = "FarBerL2"
        Me.FarBerL2.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL2.TabIndex = 639
        Me.FarBerL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL2.valrevexDisableBackColor = False
        Me.FarBerL2.valrevexDisableText = False
        Me.FarBerL2.valrevexDpArrayIndex = 1
        Me.FarBerL2.valrevexDpName = "FarBerLeft"
        Me.FarBerL2.valrevexGrpIndex = 3
        '
        'FarCvL2
        '
        Me.FarCvL2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL2.ForeColor = System.Drawing.Color.Black
        Me.FarCvL2.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL2.Location = New System.Drawing.Point(413, 64)
        Me.FarCvL2.Name = "FarCvL2"
        Me.FarCvL2.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL2.TabIndex = 640
        Me.FarCvL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL2.valrevexDisableBackColor = False
        Me.FarCvL2.valrevexDisableText = False
        Me.FarCvL2.valrevexDpArrayIndex = 1
        Me.FarCvL2.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL2.valrevexGrpIndex = 3
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(358, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 10)
        Me.Label4.TabIndex = 638
        Me.Label4.Text = "Far-End Errors"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarBerL1
        '
        Me.FarBerL1.BackColor = System.Drawing.SystemColors.Control
        Me.FarBerL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBerL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBerL1.ForeColor = System.Drawing.Color.Black
        Me.FarBerL1.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarBerL1.Location = New System.Drawing.Point(358, 44)
        Me.FarBerL1.Name = "FarBerL1"
        Me.FarBerL1.Size = New System.Drawing.Size(55, 20)
        Me.FarBerL1.TabIndex = 634
        Me.FarBerL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBerL1.valrevexDisableBackColor = False
        Me.FarBerL1.valrevexDisableText = False
        Me.FarBerL1.valrevexDpName = "FarBerLeft"
        Me.FarBerL1.valrevexGrpIndex = 3
        '
        'FarCvL1
        '
        Me.FarCvL1.BackColor = System.Drawing.SystemColors.Control
        Me.FarCvL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCvL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCvL1.ForeColor = System.Drawing.Color.Black
        Me.FarCvL1.FormatToType = ValrevexLabel.FormatType.Int
        Me.FarCvL1.Location = New System.Drawing.Point(413, 44)
        Me.FarCvL1.Name = "FarCvL1"
        Me.FarCvL1.Size = New System.Drawing.Size(55, 20)
        Me.FarCvL1.TabIndex = 635
        Me.FarCvL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCvL1.valrevexDisableBackColor = False
        Me.FarCvL1.valrevexDisableText = False
        Me.FarCvL1.valrevexDpName = "FarBerCountLeft"
        Me.FarCvL1.valrevexGrpIndex = 3
        '
        'LocCvL4
        '
        Me.LocCvL4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL4.ForeColor = System.Drawing.Color.Black
        Me.LocCvL4.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocCvL4.Location = New System.Drawing.Point(303, 104)
        Me.LocCvL4.Name = "LocCvL4"
        Me.LocCvL4.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL4.TabIndex = 631
        Me.LocCvL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL4.valrevexDisableBackColor = False
        Me.LocCvL4.valrevexDisableText = False
        Me.LocCvL4.valrevexDpArrayIndex = 3
        Me.LocCvL4.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL4.valrevexGrpIndex = 3
        '
        'LocCvL3
        '
        Me.LocCvL3.BackColor = System.Drawing.SystemColors.Control
        Me.LocCvL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCvL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCvL3.ForeColor = System.Drawing.Color.Black
        Me.LocCvL3.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocCvL3.Location = New System.Drawing.Point(303, 84)
        Me.LocCvL3.Name = "LocCvL3"
        Me.LocCvL3.Size = New System.Drawing.Size(55, 20)
        Me.LocCvL3.TabIndex = 630
        Me.LocCvL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCvL3.valrevexDisableBackColor = False
        Me.LocCvL3.valrevexDisableText = False
        Me.LocCvL3.valrevexDpArrayIndex = 2
        Me.LocCvL3.valrevexDpName = "LocBerCountLeft"
        Me.LocCvL3.valrevexGrpIndex = 3
        '
        'LocBerL6
        '
        Me.LocBerL6.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL6.ForeColor = System.Drawing.Color.Black
        Me.LocBerL6.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocBerL6.Location = New System.Drawing.Point(248, 144)
        Me.LocBerL6.Name = "LocBerL6"
        Me.LocBerL6.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL6.TabIndex = 629
        Me.LocBerL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL6.valrevexDisableBackColor = False
        Me.LocBerL6.valrevexDisableText = False
        Me.LocBerL6.valrevexDpArrayIndex = 5
        Me.LocBerL6.valrevexDpName = "LocBerLeft"
        Me.LocBerL6.valrevexGrpIndex = 3
        '
        'LocBerL5
        '
        Me.LocBerL5.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL5.ForeColor = System.Drawing.Color.Black
        Me.LocBerL5.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocBerL5.Location = New System.Drawing.Point(248, 124)
        Me.LocBerL5.Name = "LocBerL5"
        Me.LocBerL5.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL5.TabIndex = 628
        Me.LocBerL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL5.valrevexDisableBackColor = False
        Me.LocBerL5.valrevexDisableText = False
        Me.LocBerL5.valrevexDpArrayIndex = 4
        Me.LocBerL5.valrevexDpName = "LocBerLeft"
        Me.LocBerL5.valrevexGrpIndex = 3
        '
        'LocBerL4
        '
        Me.LocBerL4.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL4.ForeColor = System.Drawing.Color.Black
        Me.LocBerL4.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocBerL4.Location = New System.Drawing.Point(248, 104)
        Me.LocBerL4.Name = "LocBerL4"
        Me.LocBerL4.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL4.TabIndex = 627
        Me.LocBerL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL4.valrevexDisableBackColor = False
        Me.LocBerL4.valrevexDisableText = False
        Me.LocBerL4.valrevexDpArrayIndex = 3
        Me.LocBerL4.valrevexDpName = "LocBerLeft"
        Me.LocBerL4.valrevexGrpIndex = 3
        '
        'LocBerL3
        '
        Me.LocBerL3.BackColor = System.Drawing.SystemColors.Control
        Me.LocBerL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBerL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBerL3.ForeColor = System.Drawing.Color.Black
        Me.LocBerL3.FormatToType = ValrevexLabel.FormatType.Int
        Me.LocBerL3.Location = New System.Drawing.Point(248, 84)
        Me.LocBerL3.Name = "LocBerL3"
        Me.LocBerL3.Size = New System.Drawing.Size(55, 20)
        Me.LocBerL3.TabIndex = 626
        Me.LocBerL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBerL3.valrevexDisableBackColor = False
        Me.LocBerL3.valrevexDisableText = False
        Me.LocBerL3.valrevexDpArrayIndex = 2
        Me.LocBerL3.valrevexDpName = "LocBerLeft"
        Me.LocBerL3.valrevexGrpIndex = 3
        '
        'RcvH4L6
        '
        Me.RcvH4L6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L6.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L6.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L6.Location = New System.Drawing.Point(164, 144)
        Me.RcvH4L6.Name = "RcvH4L6"
        Me.RcvH4L6.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L6.TabIndex = 625
        Me.RcvH4L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L6.valrevexDisableBackColor = False
        Me.RcvH4L6.valrevexDisableText = False
        Me.RcvH4L6.valrevexDpArrayIndex = 5
        Me.RcvH4L6.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L6.valrevexGrpIndex = 3
        '
        'RcvH4L5
        '
        Me.RcvH4L5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L5.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L5.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L5.Location = New System.Drawing.Point(164, 124)
        Me.RcvH4L5.Name = "RcvH4L5"
        Me.RcvH4L5.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L5.TabIndex = 624
        Me.RcvH4L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L5.valrevexDisableBackColor = False
        Me.RcvH4L5.valrevexDisableText = False
        Me.RcvH4L5.valrevexDpArrayIndex = 4
        Me.RcvH4L5.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L5.valrevexGrpIndex = 3
        '
        'RcvH4L4
        '
        Me.RcvH4L4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L4.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L4.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L4.Location = New System.Drawing.Point(164, 104)
        Me.RcvH4L4.Name = "RcvH4L4"
        Me.RcvH4L4.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L4.TabIndex = 623
        Me.RcvH4L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L4.valrevexDisableBackColor = False
        Me.RcvH4L4.valrevexDisableText = False
        Me.RcvH4L4.valrevexDpArrayIndex = 3
        Me.RcvH4L4.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L4.valrevexGrpIndex = 3
        '
        'RcvH4L3
        '
        Me.RcvH4L3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L3.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L3.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L3.Location = New System.Drawing.Point(164, 84)
        Me.RcvH4L3.Name = "RcvH4L3"
        Me.RcvH4L3.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L3.TabIndex = 622
        Me.RcvH4L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L3.valrevexDisableBackColor = False
        Me.RcvH4L3.valrevexDisableText = False
        Me.RcvH4L3.valrevexDpArrayIndex = 2
        Me.RcvH4L3.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L3.valrevexGrpIndex = 3
        '
        'RcvH4L2
        '
        Me.RcvH4L2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L2.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L2.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L2.Location = New System.Drawing.Point(164, 64)
        Me.RcvH4L2.Name = "RcvH4L2"
        Me.RcvH4L2.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L2.TabIndex = 621
        Me.RcvH4L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L2.valrevexDisableBackColor = False
        Me.RcvH4L2.valrevexDisableText = False
        Me.RcvH4L2.valrevexDpArrayIndex = 1
        Me.RcvH4L2.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L2.valrevexGrpIndex = 3
        '
        'RcvH4L1
        '
        Me.RcvH4L1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvH4L1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvH4L1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvH4L1.ForeColor = System.Drawing.Color.Black
        Me.RcvH4L1.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvH4L1.Location = New System.Drawing.Point(164, 44)
        Me.RcvH4L1.Name = "RcvH4L1"
        Me.RcvH4L1.Size = New System.Drawing.Size(42, 20)
        Me.RcvH4L1.TabIndex = 620
        Me.RcvH4L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvH4L1.valrevexDisableBackColor = False
        Me.RcvH4L1.valrevexDisableText = False
        Me.RcvH4L1.valrevexDpName = "H4ByteRcvLeft"
        Me.RcvH4L1.valrevexGrpIndex = 3
        '
        'RcvF2L6
        '
        Me.RcvF2L6.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L6.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L6.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvF2L6.Location = New System.Drawing.Point(122, 144)
        Me.RcvF2L6.Name = "RcvF2L6"
        Me.RcvF2L6.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L6.TabIndex = 618
        Me.RcvF2L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L6.valrevexDisableBackColor = False
        Me.RcvF2L6.valrevexDisableText = False
        Me.RcvF2L6.valrevexDpArrayIndex = 5
        Me.RcvF2L6.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L6.valrevexGrpIndex = 3
        '
        'RcvF2L5
        '
        Me.RcvF2L5.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L5.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L5.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvF2L5.Location = New System.Drawing.Point(122, 124)
        Me.RcvF2L5.Name = "RcvF2L5"
        Me.RcvF2L5.Size = New System.Drawing.Size(42, 20)
        Me.RcvF2L5.TabIndex = 617
        Me.RcvF2L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvF2L5.valrevexDisableBackColor = False
        Me.RcvF2L5.valrevexDisableText = False
        Me.RcvF2L5.valrevexDpArrayIndex = 4
        Me.RcvF2L5.valrevexDpName = "F2ByteRcvLeft"
        Me.RcvF2L5.valrevexGrpIndex = 3
        '
        'RcvF2L4
        '
        Me.RcvF2L4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvF2L4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvF2L4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvF2L4.ForeColor = System.Drawing.Color.Black
        Me.RcvF2L4.FormatToType = ValrevexLabel.FormatType.Int
        Me.RcvF2L4.Location = New System.Drawing.Point(122, 104)
        Me.RcvF2L4.Name = "RcvF2L4"
    End Sub

End Class
