Partial Class valrevexChTblCdax
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (cmPriority Is Nothing) Then
                cmPriority.Dispose()
                cmPriority = Nothing
            End If
            If Not (cmForce Is Nothing) Then
                cmForce.Dispose()
                cmForce = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdClrTbls = New System.Windows.Forms.CheckBox()
        Me.ColumnChNums = New EnumColumn()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblOp = New System.Windows.Forms.Label()
        Me.lblForce = New System.Windows.Forms.Label()
        Me.lblPriority = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblChan = New System.Windows.Forms.Label()
        Me.StatusColumn = New GridColumn()
        Me.UnitTypeColumn = New GridColumn()
        Me.ForceColumn = New GridColumn()
        Me.PriorityColumn = New GridColumn()
        Me.OutputColumn = New GridColumn()
        Me.lblSlave = New System.Windows.Forms.Label()
        Me.cmPriority = New System.Windows.Forms.ContextMenu()
        Me.SetSingleLeft = New System.Windows.Forms.MenuItem()
        Me.SetSingleRight = New System.Windows.Forms.MenuItem()
        Me.SetSinglePTMLeft = New System.Windows.Forms.MenuItem()
        Me.SetSinglePTMRight = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.SetAllLeft = New System.Windows.Forms.MenuItem()
        Me.SetAllRight = New System.Windows.Forms.MenuItem()
        Me.cmForce = New System.Windows.Forms.ContextMenu()
        Me.EnableForceSingle = New System.Windows.Forms.MenuItem()
        Me.DisableForceSingle = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'cmdClrTbls
        '
        Me.cmdClrTbls.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdClrTbls.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClrTbls.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdClrTbls.ForeColor = System.Drawing.Color.Black
        Me.cmdClrTbls.Location = New System.Drawing.Point(48, 385)
        Me.cmdClrTbls.Name = "cmdClrTbls"
        Me.cmdClrTbls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClrTbls.Size = New System.Drawing.Size(144, 22)
        Me.cmdClrTbls.TabIndex = 619
        Me.cmdClrTbls.Text = "Clear Channel Tables"
        Me.cmdClrTbls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdClrTbls.UseVisualStyleBackColor = False
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(12, 16)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 24
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 289)
        Me.ColumnChNums.TabIndex = 627
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(136, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(60, 16)
        Me.lblStatus.TabIndex = 622
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOp
        '
        Me.lblOp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp.Location = New System.Drawing.Point(329, 0)
        Me.lblOp.Name = "lblOp"
        Me.lblOp.Size = New System.Drawing.Size(55, 16)
        Me.lblOp.TabIndex = 626
        Me.lblOp.Text = "Source"
        Me.lblOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblOp.Visible = False
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(270, 0)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(60, 16)
        Me.lblForce.TabIndex = 624
        Me.lblForce.Text = "Force"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblForce.Visible = False
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(196, 0)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(75, 16)
        Me.lblPriority.TabIndex = 623
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPriority.Visible = False
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(48, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(90, 16)
        Me.lblName.TabIndex = 621
        Me.lblName.Tag = ""
        Me.lblName.Text = "Unit Type"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChan
        '
        Me.lblChan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan.Location = New System.Drawing.Point(0, 0)
        Me.lblChan.Name = "lblChan"
        Me.lblChan.Size = New System.Drawing.Size(52, 16)
        Me.lblChan.TabIndex = 620
        Me.lblChan.Text = "Channel"
        Me.lblChan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusColumn
        '
        Me.StatusColumn.BackColor = System.Drawing.SystemColors.Control
        Me.StatusColumn.BlockMode = False
        Me.StatusColumn.EnableCustomColors = True
        Me.StatusColumn.ItemHeight = 12
        Me.StatusColumn.Location = New System.Drawing.Point(137, 16)
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.NumberOfRows = 24
        Me.StatusColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.StatusColumn.Size = New System.Drawing.Size(60, 289)
        Me.StatusColumn.TabIndex = 629
        '
        'UnitTypeColumn
        '
        Me.UnitTypeColumn.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTypeColumn.BlockMode = False
        Me.UnitTypeColumn.EnableCustomColors = True
        Me.UnitTypeColumn.ItemHeight = 12
        Me.UnitTypeColumn.Location = New System.Drawing.Point(48, 16)
        Me.UnitTypeColumn.Name = "UnitTypeColumn"
        Me.UnitTypeColumn.NumberOfRows = 24
        Me.UnitTypeColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.UnitTypeColumn.Size = New System.Drawing.Size(90, 289)
        Me.UnitTypeColumn.TabIndex = 628
        '
        'ForceColumn
        '
        Me.ForceColumn.BackColor = System.Drawing.SystemColors.Control
        Me.ForceColumn.BlockMode = False
        Me.ForceColumn.EnableCustomColors = True
        Me.ForceColumn.ItemHeight = 12
        Me.ForceColumn.Location = New System.Drawing.Point(270, 16)
        Me.ForceColumn.Name = "ForceColumn"
        Me.ForceColumn.NumberOfRows = 24
        Me.ForceColumn.Size = New System.Drawing.Size(60, 289)
        Me.ForceColumn.TabIndex = 633
        Me.ForceColumn.Visible = False
        '
        'PriorityColumn
        '
        Me.PriorityColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityColumn.BlockMode = False
        Me.PriorityColumn.ItemHeight = 12
        Me.PriorityColumn.Location = New System.Drawing.Point(196, 16)
        Me.PriorityColumn.Name = "PriorityColumn"
        Me.PriorityColumn.NumberOfRows = 24
        Me.PriorityColumn.Size = New System.Drawing.Size(75, 289)
        Me.PriorityColumn.TabIndex = 632
        Me.PriorityColumn.Visible = False
        '
        'OutputColumn
        '
        Me.OutputColumn.BackColor = System.Drawing.SystemColors.Control
        Me.OutputColumn.BlockMode = False
        Me.OutputColumn.EnableCustomColors = True
        Me.OutputColumn.ItemHeight = 12
        Me.OutputColumn.Location = New System.Drawing.Point(329, 16)
        Me.OutputColumn.Name = "OutputColumn"
        Me.OutputColumn.NumberOfRows = 24
        Me.OutputColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.OutputColumn.Size = New System.Drawing.Size(55, 289)
        Me.OutputColumn.TabIndex = 630
        Me.OutputColumn.Visible = False
        '
        'lblSlave
        '
        Me.lblSlave.BackColor = System.Drawing.Color.Silver
        Me.lblSlave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSlave.Location = New System.Drawing.Point(48, 16)
        Me.lblSlave.Name = "lblSlave"
        Me.lblSlave.Size = New System.Drawing.Size(150, 289)
        Me.lblSlave.TabIndex = 634
        Me.lblSlave.Text = "See companion unit for channel information"
        Me.lblSlave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlave.Visible = False
        '
        'cmPriority
        '
        Me.cmPriority.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SetSingleLeft, Me.SetSingleRight, Me.SetSinglePTMLeft, Me.SetSinglePTMRight, Me.MenuItem15, Me.SetAllLeft, Me.SetAllRight})
        '
        'SetSingleLeft
        '
        Me.SetSingleLeft.Index = 0
        Me.SetSingleLeft.Text = "Set Priority to Left"
        '
        'SetSingleRight
        '
        Me.SetSingleRight.Index = 1
        Me.SetSingleRight.Text = "Set Priority to Right"
        '
        'SetSinglePTMLeft
        '
        Me.SetSinglePTMLeft.Index = 2
        Me.SetSinglePTMLeft.Text = "Set Priority to Left PTM"
        '
        'SetSinglePTMRight
        '
        Me.SetSinglePTMRight.Index = 3
        Me.SetSinglePTMRight.Text = "Set Priority to Right PTM"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 4
        Me.MenuItem15.Text = "-"
        '
        'SetAllLeft
        '
        Me.SetAllLeft.Index = 5
        Me.SetAllLeft.Text = "Set all channels to Left"
        '
        'SetAllRight
        '
        Me.SetAllRight.Index = 6
        Me.SetAllRight.Text = "Set all channels to Right"
        '
        'cmForce
        '
        Me.cmForce.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EnableForceSingle, Me.DisableForceSingle})
        '
        'EnableForceSingle
        '
        Me.EnableForceSingle.Index = 0
        Me.EnableForceSingle.Text = "Enable Force Switch"
        '
        'DisableForceSingle
        '
        Me.DisableForceSingle.Index = 1
        Me.DisableForceSingle.Text = "Disable Force Switch"
        '
        'valrevexChTblCdax
        '
        Me.Controls.Add(Me.ForceColumn)
        Me.Controls.Add(Me.PriorityColumn)
        Me.Controls.Add(Me.OutputColumn)
        Me.Controls.Add(Me.StatusColumn)
        Me.Controls.Add(Me.UnitTypeColumn)
        Me.Controls.Add(Me.cmdClrTbls)
        Me.Controls.Add(Me.ColumnChNums)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblOp)
        Me.Controls.Add(Me.lblForce)
        Me.Controls.Add(Me.lblPriority)
        Me.Controls.Add(Me.lblChan)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblSlave)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Name = "valrevexChTblCdax"
        Me.Size = New System.Drawing.Size(392, 413)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdClrTbls As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnChNums As EnumColumn
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblOp As System.Windows.Forms.Label
    Friend WithEvents lblForce As System.Windows.Forms.Label
    Friend WithEvents lblPriority As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblChan As System.Windows.Forms.Label
    Friend WithEvents StatusColumn As GridColumn
    Friend WithEvents UnitTypeColumn As GridColumn
    Friend WithEvents ForceColumn As GridColumn
    Friend WithEvents PriorityColumn As GridColumn
    Friend WithEvents OutputColumn As GridColumn
    Friend WithEvents lblSlave As System.Windows.Forms.Label
    Friend WithEvents cmPriority As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents cmForce As System.Windows.Forms.ContextMenu
    Friend WithEvents SetSingleLeft As System.Windows.Forms.MenuItem
    Friend WithEvents SetSingleRight As System.Windows.Forms.MenuItem
    Friend WithEvents SetSinglePTMLeft As System.Windows.Forms.MenuItem
    Friend WithEvents SetSinglePTMRight As System.Windows.Forms.MenuItem
    Friend WithEvents SetAllLeft As System.Windows.Forms.MenuItem
    Friend WithEvents SetAllRight As System.Windows.Forms.MenuItem
    Friend WithEvents EnableForceSingle As System.Windows.Forms.MenuItem
    Friend WithEvents DisableForceSingle As System.Windows.Forms.MenuItem

End Class
