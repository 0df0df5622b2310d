Partial Public Class Eth1000
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TypeA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeA1.ForeColor = System.Drawing.Color.Black
        Me.TypeA1.FormatToType = valrevexLabel.FormatType.None
        Me.TypeA1.Location = New System.Drawing.Point(120, 32)
        Me.TypeA1.Name = "TypeA1"
        Me.TypeA1.Size = New System.Drawing.Size(56, 18)
        Me.TypeA1.TabIndex = 39
        Me.TypeA1.Text = "-"
        Me.TypeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeA1.valrevexDisableBackColor = False
        Me.TypeA1.valrevexDisableText = False
        Me.TypeA1.valrevexDpName = "TypeA"
        Me.TypeA1.valrevexGrpIndex = 4
        '
        'pbStatus
        '
        Me.pbStatus.BackColor = System.Drawing.SystemColors.Control
        Me.pbStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbStatus.ForeColor = System.Drawing.Color.Black
        Me.pbStatus.FormatToType = valrevexLabel.FormatType.None
        Me.pbStatus.Location = New System.Drawing.Point(176, 14)
        Me.pbStatus.Name = "pbStatus"
        Me.pbStatus.Size = New System.Drawing.Size(120, 18)
        Me.pbStatus.TabIndex = 63
        Me.pbStatus.Text = "-"
        Me.pbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pbStatus.valrevexDisableBackColor = False
        Me.pbStatus.valrevexDisableText = False
        Me.pbStatus.valrevexDpName = "GmiiStatus"
        Me.pbStatus.valrevexGrpIndex = 4
        '
        'StatusB1
        '
        Me.StatusB1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB1.ForeColor = System.Drawing.Color.Black
        Me.StatusB1.FormatToType = valrevexLabel.FormatType.None
        Me.StatusB1.Location = New System.Drawing.Point(176, 50)
        Me.StatusB1.Name = "StatusB1"
        Me.StatusB1.Size = New System.Drawing.Size(108, 18)
        Me.StatusB1.TabIndex = 55
        Me.StatusB1.Text = "-"
        Me.StatusB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB1.valrevexDisableBackColor = False
        Me.StatusB1.valrevexDisableText = False
        Me.StatusB1.valrevexDpName = "ModuleStatusB"
        Me.StatusB1.valrevexGrpIndex = 4
        '
        'TypeB1
        '
        Me.TypeB1.BackColor = System.Drawing.SystemColors.Control
        Me.TypeB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeB1.ForeColor = System.Drawing.Color.Black
        Me.TypeB1.FormatToType = valrevexLabel.FormatType.None
        Me.TypeB1.Location = New System.Drawing.Point(120, 50)
        Me.TypeB1.Name = "TypeB1"
        Me.TypeB1.Size = New System.Drawing.Size(56, 18)
        Me.TypeB1.TabIndex = 41
        Me.TypeB1.Text = "-"
        Me.TypeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeB1.valrevexDisableBackColor = False
        Me.TypeB1.valrevexDisableText = False
        Me.TypeB1.valrevexDpName = "TypeB"
        Me.TypeB1.valrevexGrpIndex = 4
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(120, 14)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(56, 18)
        Me.Paddleboard.TabIndex = 35
        Me.Paddleboard.Text = "-"
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "PaddleBoard"
        Me.Paddleboard.valrevexGrpIndex = 4
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(8, 14)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(114, 18)
        Me.lblPaddleboard.TabIndex = 36
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "PaddleBoard"
        Me.lblPaddleboard.valrevexGrpIndex = 4
        '
        'ModAb
        '
        Me.ModAb.disableColor = System.Drawing.SystemColors.ControlDark
        Me.ModAb.enableColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ModAb.Location = New System.Drawing.Point(4, 27)
        Me.ModAb.Name = "ModAb"
        Me.ModAb.Size = New System.Drawing.Size(24, 36)
        Me.ModAb.TabIndex = 85
        Me.ModAb.valrevexEnabled = False
        Me.ModAb.valrevexHeight = 36
        Me.ModAb.valrevexWidth = 24
        '
        'lblExpA1
        '
        Me.lblExpA1.Enabled = False
        Me.lblExpA1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpA1.Location = New System.Drawing.Point(8, 32)
        Me.lblExpA1.Name = "lblExpA1"
        Me.lblExpA1.Size = New System.Drawing.Size(120, 18)
        Me.lblExpA1.TabIndex = 40
        Me.lblExpA1.Text = "     Module A (1-4)"
        Me.lblExpA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpA1.valrevexDpName = "TypeA"
        Me.lblExpA1.valrevexGrpIndex = 4
        '
        'lblExpB5
        '
        Me.lblExpB5.Enabled = False
        Me.lblExpB5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpB5.Location = New System.Drawing.Point(8, 50)
        Me.lblExpB5.Name = "lblExpB5"
        Me.lblExpB5.Size = New System.Drawing.Size(120, 18)
        Me.lblExpB5.TabIndex = 42
        Me.lblExpB5.Text = "     Module B (5-8)"
        Me.lblExpB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpB5.valrevexDpName = "TypeB"
        Me.lblExpB5.valrevexGrpIndex = 4
        '
        'StatusA1
        '
        Me.StatusA1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA1.ForeColor = System.Drawing.Color.Black
        Me.StatusA1.FormatToType = valrevexLabel.FormatType.None
        Me.StatusA1.Location = New System.Drawing.Point(176, 32)
        Me.StatusA1.Name = "StatusA1"
        Me.StatusA1.Size = New System.Drawing.Size(108, 18)
        Me.StatusA1.TabIndex = 54
        Me.StatusA1.Text = "-"
        Me.StatusA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA1.valrevexDisableBackColor = False
        Me.StatusA1.valrevexDisableText = False
        Me.StatusA1.valrevexDpName = "ModuleStatusA"
        Me.StatusA1.valrevexGrpIndex = 4
        '
        'grbPeaks
        '
        Me.grbPeaks.Controls.Add(Me.PeakValid)
        Me.grbPeaks.Controls.Add(Me.lblPeakValid)
        Me.grbPeaks.Controls.Add(Me.PeakRatePeriod)
        Me.grbPeaks.Controls.Add(Me.lblPeakRatePeriod)
        Me.grbPeaks.Controls.Add(Me.clrCV)
        Me.grbPeaks.Controls.Add(Me.clrPkHist)
        Me.grbPeaks.Controls.Add(Me.clrAll)
        Me.grbPeaks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbPeaks.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPeaks.Location = New System.Drawing.Point(4, 248)
        Me.grbPeaks.Name = "grbPeaks"
        Me.grbPeaks.Size = New System.Drawing.Size(304, 80)
        Me.grbPeaks.TabIndex = 344
        Me.grbPeaks.TabStop = False
        Me.grbPeaks.Text = "Peaks and Counters Control"
        '
        'PeakValid
        '
        Me.PeakValid.BackColor = System.Drawing.SystemColors.Control
        Me.PeakValid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeakValid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakValid.ForeColor = System.Drawing.Color.Black
        Me.PeakValid.FormatToType = valrevexLabel.FormatType.None
        Me.PeakValid.Location = New System.Drawing.Point(156, 33)
        Me.PeakValid.Name = "PeakValid"
        Me.PeakValid.Size = New System.Drawing.Size(136, 19)
        Me.PeakValid.TabIndex = 868
        Me.PeakValid.Text = "-"
        Me.PeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeakValid.valrevexDisableBackColor = False
        Me.PeakValid.valrevexDisableText = False
        Me.PeakValid.valrevexDpName = "PeakValid"
        Me.PeakValid.valrevexGrpIndex = 2
        '
        'lblPeakValid
        '
        Me.lblPeakValid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakValid.Location = New System.Drawing.Point(8, 33)
        Me.lblPeakValid.Name = "lblPeakValid"
        Me.lblPeakValid.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakValid.TabIndex = 867
        Me.lblPeakValid.Text = "Last Clear Peaks"
        Me.lblPeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakValid.valrevexDpName = "PeakValid"
        Me.lblPeakValid.valrevexGrpIndex = 2
        '
        'PeakRatePeriod
        '
        Me.PeakRatePeriod.BackColor = System.Drawing.SystemColors.Window
        Me.PeakRatePeriod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PeakRatePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakRatePeriod.ForeColor = System.Drawing.Color.Black
        Me.PeakRatePeriod.FormatToType = valrevexComboBox.FormatType.None
        Me.PeakRatePeriod.ItemHeight = 13
        Me.PeakRatePeriod.Location = New System.Drawing.Point(156, 14)
        Me.PeakRatePeriod.MaxDropDownItems = 24
        Me.PeakRatePeriod.Name = "PeakRatePeriod"
        Me.PeakRatePeriod.Size = New System.Drawing.Size(136, 19)
        Me.PeakRatePeriod.TabIndex = 866
        Me.PeakRatePeriod.valrevexDisableText = False
        Me.PeakRatePeriod.valrevexDpAdditionalValue = "-"
        Me.PeakRatePeriod.valrevexDpMax = 15
        Me.PeakRatePeriod.valrevexDpMin = 1
        Me.PeakRatePeriod.valrevexDpName = "PeakDuration"
        Me.PeakRatePeriod.valrevexGrpIndex = 1
        '
        'lblPeakRatePeriod
        '
        Me.lblPeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakRatePeriod.Location = New System.Drawing.Point(8, 14)
        Me.lblPeakRatePeriod.Name = "lblPeakRatePeriod"
        Me.lblPeakRatePeriod.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakRatePeriod.TabIndex = 865
        Me.lblPeakRatePeriod.Text = "Peaks for Last"
        Me.lblPeakRatePeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakRatePeriod.valrevexDpName = "PeakDuration"
        Me.lblPeakRatePeriod.valrevexGrpIndex = 1
        '
        'clrCV
        '
        Me.clrCV.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCV.BackColor = System.Drawing.SystemColors.Control
        Me.clrCV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCV.ForeColor = System.Drawing.Color.Black
        Me.clrCV.Location = New System.Drawing.Point(6, 56)
        Me.clrCV.Name = "clrCV"
        Me.clrCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCV.Size = New System.Drawing.Size(98, 18)
        Me.clrCV.TabIndex = 864
        Me.clrCV.Text = "Clear CV Counts"
        Me.clrCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCV.UseVisualStyleBackColor = False
        Me.clrCV.valrevexDisableBackColor = False
        Me.clrCV.valrevexDisableText = False
        Me.clrCV.valrevexDpName = "clrCvCount"
        Me.clrCV.valrevexGrpIndex = 55
        Me.clrCV.Visible = False
        '
        'clrPkHist
        '
        Me.clrPkHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrPkHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrPkHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrPkHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrPkHist.ForeColor = System.Drawing.Color.Black
        Me.clrPkHist.Location = New System.Drawing.Point(104, 56)
        Me.clrPkHist.Name = "clrPkHist"
        Me.clrPkHist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrPkHist.Size = New System.Drawing.Size(98, 18)
        Me.clrPkHist.TabIndex = 863
        Me.clrPkHist.Text = "Clear Peaks"
        Me.clrPkHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrPkHist.UseVisualStyleBackColor = False
        Me.clrPkHist.valrevexDisableBackColor = False
        Me.clrPkHist.valrevexDisableText = False
        Me.clrPkHist.valrevexDpName = "clrPeakHistory"
        Me.clrPkHist.valrevexGrpIndex = 55
        Me.clrPkHist.Visible = False
        '
        'clrAll
        '
        Me.clrAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrAll.ForeColor = System.Drawing.Color.Black
        Me.clrAll.Location = New System.Drawing.Point(202, 56)
        Me.clrAll.Name = "clrAll"
        Me.clrAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrAll.Size = New System.Drawing.Size(98, 18)
        Me.clrAll.TabIndex = 615
        Me.clrAll.Text = "Clear All"
        Me.clrAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrAll.UseVisualStyleBackColor = False
        Me.clrAll.valrevexDisableBackColor = False
        Me.clrAll.valrevexDisableText = False
        Me.clrAll.valrevexDpName = "ClrAll"
        Me.clrAll.valrevexGrpIndex = 55
        Me.clrAll.Visible = False
        '
        'grbSlots
        '
        Me.grbSlots.Controls.Add(Me.NumSlots4m)
        Me.grbSlots.Controls.Add(Me.Topology4m)
        Me.grbSlots.Controls.Add(Me.NumSlots3m)
        Me.grbSlots.Controls.Add(Me.Topology3m)
        Me.grbSlots.Controls.Add(Me.NumSlots2m)
        Me.grbSlots.Controls.Add(Me.Topology2m)
        Me.grbSlots.Controls.Add(Me.NumSlots1m)
        Me.grbSlots.Controls.Add(Me.Topology1m)
        Me.grbSlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSlots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSlots.Location = New System.Drawing.Point(280, 300)
        Me.grbSlots.Name = "grbSlots"
        Me.grbSlots.Size = New System.Drawing.Size(80, 56)
        Me.grbSlots.TabIndex = 351
        Me.grbSlots.TabStop = False
        Me.grbSlots.Visible = False
        '
        'NumSlots4m
        '
        Me.NumSlots4m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots4m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots4m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots4m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots4m.FormatToType = valrevexLabel.FormatType.None
        Me.NumSlots4m.Location = New System.Drawing.Point(52, 29)
        Me.NumSlots4m.Name = "NumSlots4m"
        Me.NumSlots4m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots4m.TabIndex = 978
        Me.NumSlots4m.Text = "-"
        Me.NumSlots4m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots4m.valrevexDisableBackColor = False
        Me.NumSlots4m.valrevexDisableText = False
        Me.NumSlots4m.valrevexDpArrayIndex = 3
        Me.NumSlots4m.valrevexDpName = "NumSlots"
        Me.NumSlots4m.valrevexGrpIndex = 1
        '
        'Topology4m
        '
        Me.Topology4m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology4m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology4m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology4m.ForeColor = System.Drawing.Color.Black
        Me.Topology4m.FormatToType = valrevexLabel.FormatType.None
        Me.Topology4m.Location = New System.Drawing.Point(52, 10)
        Me.Topology4m.Name = "Topology4m"
        Me.Topology4m.Size = New System.Drawing.Size(16, 18)
        Me.Topology4m.TabIndex = 977
        Me.Topology4m.Text = "-"
        Me.Topology4m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology4m.valrevexDisableBackColor = False
        Me.Topology4m.valrevexDisableText = False
        Me.Topology4m.valrevexDpArrayIndex = 3
        Me.Topology4m.valrevexDpName = "Topology"
        Me.Topology4m.valrevexGrpIndex = 1
        '
        'NumSlots3m
        '
        Me.NumSlots3m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots3m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots3m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots3m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots3m.FormatToType = valrevexLabel.FormatType.None
        Me.NumSlots3m.Location = New System.Drawing.Point(36, 28)
        Me.NumSlots3m.Name = "NumSlots3m"
        Me.NumSlots3m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots3m.TabIndex = 976
        Me.NumSlots3m.Text = "-"
        Me.NumSlots3m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots3m.valrevexDisableBackColor = False
        Me.NumSlots3m.valrevexDisableText = False
        Me.NumSlots3m.valrevexDpArrayIndex = 2
        Me.NumSlots3m.valrevexDpName = "NumSlots"
        Me.NumSlots3m.valrevexGrpIndex = 1
        '
        'Topology3m
        '
        Me.Topology3m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology3m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology3m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology3m.ForeColor = System.Drawing.Color.Black
        Me.Topology3m.FormatToType = valrevexLabel.FormatType.None
        Me.Topology3m.Location = New System.Drawing.Point(36, 10)
        Me.Topology3m.Name = "Topology3m"
        Me.Topology3m.Size = New System.Drawing.Size(16, 18)
        Me.Topology3m.TabIndex = 975
        Me.Topology3m.Text = "-"
        Me.Topology3m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology3m.valrevexDisableBackColor = False
        Me.Topology3m.valrevexDisableText = False
        Me.Topology3m.valrevexDpArrayIndex = 2
        Me.Topology3m.valrevexDpName = "Topology"
        Me.Topology3m.valrevexGrpIndex = 1
        '
        'NumSlots2m
        '
        Me.NumSlots2m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots2m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots2m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots2m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots2m.FormatToType = valrevexLabel.FormatType.None
        Me.NumSlots2m.Location = New System.Drawing.Point(20, 28)
        Me.NumSlots2m.Name = "NumSlots2m"
        Me.NumSlots2m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots2m.TabIndex = 974
        Me.NumSlots2m.Text = "-"
        Me.NumSlots2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots2m.valrevexDisableBackColor = False
        Me.NumSlots2m.valrevexDisableText = False
        Me.NumSlots2m.valrevexDpArrayIndex = 1
        Me.NumSlots2m.valrevexDpName = "NumSlots"
        Me.NumSlots2m.valrevexGrpIndex = 1
        '
        'Topology2m
        '
        Me.Topology2m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology2m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology2m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology2m.ForeColor = System.Drawing.Color.Black
        Me.Topology2m.FormatToType = valrevexLabel.FormatType.None
        Me.Topology2m.Location = New System.Drawing.Point(20, 10)
        Me.Topology2m.Name = "Topology2m"
        Me.Topology2m.Size = New System.Drawing.Size(16, 18)
        Me.Topology2m.TabIndex = 973
        Me.Topology2m.Text = "-"
        Me.Topology2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology2m.valrevexDisableBackColor = False
        Me.Topology2m.valrevexDisableText = False
        Me.Topology2m.valrevexDpArrayIndex = 1
        Me.Topology2m.valrevexDpName = "Topology"
        Me.Topology2m.valrevexGrpIndex = 1
        '
        'NumSlots1m
        '
        Me.NumSlots1m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots1m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots1m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots1m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots1m.FormatToType = valrevexLabel.FormatType.None
        Me.NumSlots1m.Location = New System.Drawing.Point(4, 28)
        Me.NumSlots1m.Name = "NumSlots1m"
        Me.NumSlots1m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots1m.TabIndex = 972
        Me.NumSlots1m.Text = "-"
        Me.NumSlots1m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots1m.valrevexDisableBackColor = False
        Me.NumSlots1m.valrevexDisableText = False
        Me.NumSlots1m.valrevexDpName = "NumSlots"
        Me.NumSlots1m.valrevexGrpIndex = 1
        '
        'Topology1m
        '
        Me.Topology1m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology1m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology1m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology1m.ForeColor = System.Drawing.Color.Black
        Me.Topology1m.FormatToType = valrevexLabel.FormatType.None
        Me.Topology1m.Location = New System.Drawing.Point(4, 10)
        Me.Topology1m.Name = "Topology1m"
        Me.Topology1m.Size = New System.Drawing.Size(16, 18)
        Me.Topology1m.TabIndex = 971
        Me.Topology1m.Text = "-"
        Me.Topology1m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology1m.valrevexDisableBackColor = False
        Me.Topology1m.valrevexDisableText = False
        Me.Topology1m.valrevexDpName = "Topology"
        Me.Topology1m.valrevexGrpIndex = 1
        '
        'TabTdm
        '
        Me.TabTdm.BackColor = System.Drawing.SystemColors.Control
        Me.TabTdm.Controls.Add(Me.grbLoadDefaults)
        Me.TabTdm.Controls.Add(Me.grbSecurity)
        Me.TabTdm.Controls.Add(Me.grbNetworkSetup)
        Me.TabTdm.Controls.Add(Me.grbTdmSetup)
        Me.TabTdm.Location = New System.Drawing.Point(4, 23)
        Me.TabTdm.Name = "TabTdm"
        Me.TabTdm.Size = New System.Drawing.Size(192, 73)
        Me.TabTdm.TabIndex = 14
        Me.TabTdm.Text = "Line Setup"
        '
        'grbLoadDefaults
        '
        Me.grbLoadDefaults.Controls.Add(Me.cmdLoadDefaults)
        Me.grbLoadDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLoadDefaults.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbLoadDefaults.Location = New System.Drawing.Point(316, 486)
        Me.grbLoadDefaults.Name = "grbLoadDefaults"
        Me.grbLoadDefaults.Size = New System.Drawing.Size(300, 63)
        Me.grbLoadDefaults.TabIndex = 352
        Me.grbLoadDefaults.TabStop = False
        '
        'cmdLoadDefaults
        '
        Me.cmdLoadDefaults.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdLoadDefaults.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLoadDefaults.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdLoadDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdLoadDefaults.ForeColor = System.Drawing.Color.Black
        Me.cmdLoadDefaults.Location = New System.Drawing.Point(90, 22)
        Me.cmdLoadDefaults.Name = "cmdLoadDefaults"
        Me.cmdLoadDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLoadDefaults.Size = New System.Drawing.Size(120, 21)
        Me.cmdLoadDefaults.TabIndex = 626
        Me.cmdLoadDefaults.Text = "Load Defaults"
        Me.cmdLoadDefaults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLoadDefaults.UseVisualStyleBackColor = False
        Me.cmdLoadDefaults.valrevexDisableBackColor = False
        Me.cmdLoadDefaults.valrevexDisableText = False
        Me.cmdLoadDefaults.valrevexDpName = "LoadDefaults"
        Me.cmdLoadDefaults.valrevexGrpIndex = 2
        '
        'grbSecurity
        '
        Me.grbSecurity.Controls.Add(Me.SecurityMode1)
        Me.grbSecurity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSecurity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSecurity.Location = New System.Drawing.Point(6, 486)
        Me.grbSecurity.Name = "grbSecurity"
        Me.grbSecurity.Size = New System.Drawing.Size(300, 63)
        Me.grbSecurity.TabIndex = 351
        Me.grbSecurity.TabStop = False
        Me.grbSecurity.Text = "Security Mode"
        '
        'SecurityMode1
        '
        Me.SecurityMode1.BackColor = System.Drawing.SystemColors.Window
        Me.SecurityMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SecurityMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityMode1.ForeColor = System.Drawing.Color.Black
        Me.SecurityMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.SecurityMode1.ItemHeight = 13
        Me.SecurityMode1.Location = New System.Drawing.Point(90, 22)
        Me.SecurityMode1.MaxDropDownItems = 15
        Me.SecurityMode1.Name = "SecurityMode1"
        Me.SecurityMode1.Size = New System.Drawing.Size(120, 21)
        Me.SecurityMode1.TabIndex = 15
        Me.SecurityMode1.Tag = "-"
        Me.SecurityMode1.valrevexDisableText = False
        Me.SecurityMode1.valrevexDpAdditionalValue = "0"
        Me.SecurityMode1.valrevexDpMax = 0
        Me.SecurityMode1.valrevexDpMin = 0
        Me.SecurityMode1.valrevexDpName = "SecurityMode"
        Me.SecurityMode1.valrevexGrpIndex = 1
        '
        'grbNetworkSetup
        '
        Me.grbNetworkSetup.Controls.Add(Me.FrameMode)
        Me.grbNetworkSetup.Controls.Add(Me.lblFrameMode)
        Me.grbNetworkSetup.Controls.Add(Me.lblPortMode)
        Me.grbNetworkSetup.Controls.Add(Me.LinePortMode)
        Me.grbNetworkSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbNetworkSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbNetworkSetup.Location = New System.Drawing.Point(6, 8)
        Me.grbNetworkSetup.Name = "grbNetworkSetup"
        Me.grbNetworkSetup.Size = New System.Drawing.Size(610, 43)
        Me.grbNetworkSetup.TabIndex = 350
        Me.grbNetworkSetup.TabStop = False
        '
        'FrameMode
        '
        Me.FrameMode.BackColor = System.Drawing.SystemColors.Window
        Me.FrameMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameMode.ForeColor = System.Drawing.Color.Black
        Me.FrameMode.FormatToType = valrevexComboBox.FormatType.None
        Me.FrameMode.ItemHeight = 13
        Me.FrameMode.Location = New System.Drawing.Point(420, 14)
        Me.FrameMode.MaxDropDownItems = 15
        Me.FrameMode.Name = "FrameMode"
        Me.FrameMode.Size = New System.Drawing.Size(130, 21)
        Me.FrameMode.TabIndex = 602
        Me.FrameMode.valrevexDisableText = False
        Me.FrameMode.valrevexDpAdditionalValue = "0"
        Me.FrameMode.valrevexDpMax = 0
        Me.FrameMode.valrevexDpMin = 0
        Me.FrameMode.valrevexDpName = "FrameMode"
        Me.FrameMode.valrevexGrpIndex = 1
        '
        'lblFrameMode
        '
        Me.lblFrameMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameMode.Location = New System.Drawing.Point(362, 14)
        Me.lblFrameMode.Name = "lblFrameMode"
        Me.lblFrameMode.Size = New System.Drawing.Size(56, 21)
        Me.lblFrameMode.TabIndex = 494
        Me.lblFrameMode.Text = "Framing"
        Me.lblFrameMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrameMode.valrevexDpName = "FrameMode"
        Me.lblFrameMode.valrevexGrpIndex = 1
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(46, 14)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(90, 21)
        Me.lblPortMode.TabIndex = 486
        Me.lblPortMode.Text = "Line Port Mode"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'LinePortMode
        '
        Me.LinePortMode.BackColor = System.Drawing.SystemColors.Window
        Me.LinePortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LinePortMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinePortMode.ForeColor = System.Drawing.Color.Black
        Me.LinePortMode.FormatToType = valrevexComboBox.FormatType.None
        Me.LinePortMode.ItemHeight = 13
        Me.LinePortMode.Location = New System.Drawing.Point(142, 14)
        Me.LinePortMode.MaxDropDownItems = 15
        Me.LinePortMode.Name = "LinePortMode"
        Me.LinePortMode.Size = New System.Drawing.Size(130, 21)
        Me.LinePortMode.TabIndex = 610
        Me.LinePortMode.valrevexDisableText = False
        Me.LinePortMode.valrevexDpAdditionalValue = "0"
        Me.LinePortMode.valrevexDpMax = 0
        Me.LinePortMode.valrevexDpMin = 0
        Me.LinePortMode.valrevexDpName = "PortMode"
        Me.LinePortMode.valrevexGrpIndex = 1
        '
        'grbTdmSetup
        '
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_4)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_3)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_2)
        Me.grbTdmSetup.Controls.Add(Me.lblEther100Mode)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_1)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm4)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm3)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm2)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm1)
        Me.grbTdmSetup.Controls.Add(Me.Topology4)
        Me.grbTdmSetup.Controls.Add(Me.Topology3)
        Me.grbTdmSetup.Controls.Add(Me.Topology2)
        Me.grbTdmSetup.Controls.Add(Me.lblTopology)
        Me.grbTdmSetup.Controls.Add(Me.Topology1x)
        Me.grbTdmSetup.Controls.Add(Me.GbeTdmSlotsContainer)
        Me.grbTdmSetup.Controls.Add(Me.ValrevexGbeTdmIn1)
        Me.grbTdmSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTdmSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTdmSetup.Location = New System.Drawing.Point(6, 56)
        Me.grbTdmSetup.Name = "grbTdmSetup"
        Me.grbTdmSetup.Size = New System.Drawing.Size(610, 418)
        Me.grbTdmSetup.TabIndex = 349
        Me.grbTdmSetup.TabStop = False
        Me.grbTdmSetup.Text = "TDM pipe Setup"
        '
        'E100Mode_4
        '
        Me.E100Mode_4.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_4.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_4.Location = New System.Drawing.Point(491, 394)
        Me.E100Mode_4.Name = "E100Mode_4"
        Me.E100Mode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_4.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_4.TabIndex = 976
        Me.E100Mode_4.UseVisualStyleBackColor = False
        Me.E100Mode_4.valrevexDisableBackColor = False
        Me.E100Mode_4.valrevexDisableText = False
        Me.E100Mode_4.valrevexDpArrayIndex = 3
        Me.E100Mode_4.valrevexDpName = "TdmE100"
        Me.E100Mode_4.valrevexGrpIndex = 15
        Me.E100Mode_4.Visible = False
        '
        'E100Mode_3
        '
        Me.E100Mode_3.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_3.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_3.Location = New System.Drawing.Point(382, 394)
        Me.E100Mode_3.Name = "E100Mode_3"
        Me.E100Mode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_3.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_3.TabIndex = 975
        Me.E100Mode_3.UseVisualStyleBackColor = False
        Me.E100Mode_3.valrevexDisableBackColor = False
        Me.E100Mode_3.valrevexDisableText = False
        Me.E100Mode_3.valrevexDpArrayIndex = 2
        Me.E100Mode_3.valrevexDpName = "TdmE100"
        Me.E100Mode_3.valrevexGrpIndex = 15
        Me.E100Mode_3.Visible = False
        '
        'E100Mode_2
        '
        Me.E100Mode_2.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_2.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_2.Location = New System.Drawing.Point(273, 394)
        Me.E100Mode_2.Name = "E100Mode_2"
        Me.E100Mode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_2.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_2.TabIndex = 974
        Me.E100Mode_2.UseVisualStyleBackColor = False
        Me.E100Mode_2.valrevexDisableBackColor = False
        Me.E100Mode_2.valrevexDisableText = False
        Me.E100Mode_2.valrevexDpArrayIndex = 1
        Me.E100Mode_2.valrevexDpName = "TdmE100"
        Me.E100Mode_2.valrevexGrpIndex = 15
        Me.E100Mode_2.Visible = False
        '
        'lblEther100Mode
        '
        Me.lblEther100Mode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEther100Mode.Location = New System.Drawing.Point(5, 394)
        Me.lblEther100Mode.Name = "lblEther100Mode"
        Me.lblEther100Mode.Size = New System.Drawing.Size(114, 21)
        Me.lblEther100Mode.TabIndex = 973
        Me.lblEther100Mode.Text = "Contains Ether-100"
        Me.lblEther100Mode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEther100Mode.valrevexDpName = "TdmE100"
        Me.lblEther100Mode.valrevexGrpIndex = 15
        Me.lblEther100Mode.Visible = False
        '
        'E100Mode_1
        '
        Me.E100Mode_1.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_1.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_1.Location = New System.Drawing.Point(164, 394)
        Me.E100Mode_1.Name = "E100Mode_1"
        Me.E100Mode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_1.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_1.TabIndex = 972
        Me.E100Mode_1.UseVisualStyleBackColor = False
        Me.E100Mode_1.valrevexDisableBackColor = False
        Me.E100Mode_1.valrevexDisableText = False
        Me.E100Mode_1.valrevexDpName = "TdmE100"
        Me.E100Mode_1.valrevexGrpIndex = 15
        Me.E100Mode_1.Visible = False
        '
        'lblTdm4
        '
        Me.lblTdm4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm4.Location = New System.Drawing.Point(472, 16)
        Me.lblTdm4.Name = "lblTdm4"
        Me.lblTdm4.Size = New System.Drawing.Size(125, 21)
        Me.lblTdm4.TabIndex = 607
        Me.lblTdm4.Text = "TDM pipe #4"
        Me.lblTdm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm3
        '
        Me.lblTdm3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm3.Location = New System.Drawing.Point(340, 16)
        Me.lblTdm3.Name = "lblTdm3"
        Me.lblTdm3.Size = New System.Drawing.Size(125, 21)
        Me.lblTdm3.TabIndex = 606
        Me.lblTdm3.Text = "TDM pipe #3"
        Me.lblTdm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm2
        '
        Me.lblTdm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm2.Location = New System.Drawing.Point(208, 16)
        Me.lblTdm2.Name = "lblTdm2"
        Me.lblTdm2.Size = New System.Drawing.Size(125, 21)
        Me.lblTdm2.TabIndex = 605
        Me.lblTdm2.Text = "TDM pipe #2"
        Me.lblTdm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm1
        '
        Me.lblTdm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm1.Location = New System.Drawing.Point(76, 16)
        Me.lblTdm1.Name = "lblTdm1"
        Me.lblTdm1.Size = New System.Drawing.Size(125, 21)
        Me.lblTdm1.TabIndex = 604
        Me.lblTdm1.Text = "TDM pipe #1"
        Me.lblTdm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Topology4
        '
        Me.Topology4.BackColor = System.Drawing.SystemColors.Window
        Me.Topology4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Topology4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology4.ForeColor = System.Drawing.Color.Black
        Me.Topology4.FormatToType = valrevexComboBox.FormatType.None
        Me.Topology4.ItemHeight = 13
        Me.Topology4.Location = New System.Drawing.Point(472, 37)
        Me.Topology4.MaxDropDownItems = 15
        Me.Topology4.Name = "Topology4"
        Me.Topology4.Size = New System.Drawing.Size(125, 21)
        Me.Topology4.TabIndex = 600
        Me.Topology4.valrevexDisableText = False
        Me.Topology4.valrevexDpAdditionalValue = "0"
        Me.Topology4.valrevexDpArrayIndex = 3
        Me.Topology4.valrevexDpMax = 0
        Me.Topology4.valrevexDpMin = 0
        Me.Topology4.valrevexDpName = "Topology"
        Me.Topology4.valrevexGrpIndex = 1
        '
        'Topology3
        '
        Me.Topology3.BackColor = System.Drawing.SystemColors.Window
        Me.Topology3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Topology3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology3.ForeColor = System.Drawing.Color.Black
        Me.Topology3.FormatToType = valrevexComboBox.FormatType.None
        Me.Topology3.ItemHeight = 13
        Me.Topology3.Location = New System.Drawing.Point(340, 37)
        Me.Topology3.MaxDropDownItems = 15
        Me.Topology3.Name = "Topology3"
        Me.Topology3.Size = New System.Drawing.Size(125, 21)
        Me.Topology3.TabIndex = 599
        Me.Topology3.valrevexDisableText = False
        Me.Topology3.valrevexDpAdditionalValue = "0"
        Me.Topology3.valrevexDpArrayIndex = 2
        Me.Topology3.valrevexDpMax = 0
        Me.Topology3.valrevexDpMin = 0
        Me.Topology3.valrevexDpName = "Topology"
        Me.Topology3.valrevexGrpIndex = 1
        '
        'Topology2
        '
        Me.Topology2.BackColor = System.Drawing.SystemColors.Window
        Me.Topology2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Topology2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology2.ForeColor = System.Drawing.Color.Black
        Me.Topology2.FormatToType = valrevexComboBox.FormatType.None
        Me.Topology2.ItemHeight = 13
        Me.Topology2.Location = New System.Drawing.Point(208, 37)
        Me.Topology2.MaxDropDownItems = 15
        Me.Topology2.Name = "Topology2"
        Me.Topology2.Size = New System.Drawing.Size(125, 21)
        Me.Topology2.TabIndex = 598
        Me.Topology2.valrevexDisableText = False
        Me.Topology2.valrevexDpAdditionalValue = "0"
        Me.Topology2.valrevexDpArrayIndex = 1
        Me.Topology2.valrevexDpMax = 0
        Me.Topology2.valrevexDpMin = 0
        Me.Topology2.valrevexDpName = "Topology"
        Me.Topology2.valrevexGrpIndex = 1
        '
        'lblTopology
        '
        Me.lblTopology.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
