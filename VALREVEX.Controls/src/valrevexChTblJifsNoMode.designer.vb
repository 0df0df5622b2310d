Partial Class valrevexChTblJifsNoMode
#Region " Component Designer generated code "
    'Overrides dispose so that contextmenus are cleaned up
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  
    ' Do not modify it using the code editor.
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblChan As System.Windows.Forms.Label
    Friend WithEvents lblPriority As System.Windows.Forms.Label
    Friend WithEvents lblForce As System.Windows.Forms.Label
    Friend WithEvents lblOp As System.Windows.Forms.Label
    Friend WithEvents lblSlave As System.Windows.Forms.Label
    Friend WithEvents lblAis As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmPriority As System.Windows.Forms.ContextMenu
    Friend WithEvents cmForce As System.Windows.Forms.ContextMenu
    Friend WithEvents SetLeftSingle As System.Windows.Forms.MenuItem
    Friend WithEvents SetRightSingle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents SetLeftAll As System.Windows.Forms.MenuItem
    Friend WithEvents SetRightAll As System.Windows.Forms.MenuItem
    Friend WithEvents EnableForce As System.Windows.Forms.MenuItem
    Friend WithEvents DisableForce As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnChNums As Global.VALREVEX.VALREVEX.EnumColumn
    Friend WithEvents UnitTypeColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents StatusColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents OutputColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents AisColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PriorityColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents ForceColumn As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents cmdClrTbls As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSlave = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblChan = New System.Windows.Forms.Label
        Me.lblPriority = New System.Windows.Forms.Label
        Me.lblForce = New System.Windows.Forms.Label
        Me.lblAis = New System.Windows.Forms.Label
        Me.lblOp = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.cmPriority = New System.Windows.Forms.ContextMenu
        Me.SetLeftSingle = New System.Windows.Forms.MenuItem
        Me.SetRightSingle = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.SetLeftAll = New System.Windows.Forms.MenuItem
        Me.SetRightAll = New System.Windows.Forms.MenuItem
        Me.cmForce = New System.Windows.Forms.ContextMenu
        Me.EnableForce = New System.Windows.Forms.MenuItem
        Me.DisableForce = New System.Windows.Forms.MenuItem
        Me.ColumnChNums = New Global.VALREVEX.VALREVEX.EnumColumn
        Me.UnitTypeColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.StatusColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.OutputColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.AisColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.PriorityColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.ForceColumn = New Global.VALREVEX.VALREVEX.GridColumn
        Me.cmdClrTbls = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblSlave
        '
        Me.lblSlave.BackColor = System.Drawing.Color.Silver
        Me.lblSlave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSlave.Location = New System.Drawing.Point(51, 16)
        Me.lblSlave.Name = "lblSlave"
        Me.lblSlave.Size = New System.Drawing.Size(359, 265)
        Me.lblSlave.TabIndex = 208
        Me.lblSlave.Text = "Channel Unit Information is loading..."
        Me.lblSlave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(52, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(80, 16)
        Me.lblName.TabIndex = 201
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
        Me.lblChan.TabIndex = 200
        Me.lblChan.Text = "Channel"
        Me.lblChan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(223, 0)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(57, 16)
        Me.lblPriority.TabIndex = 204
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(280, 0)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(49, 16)
        Me.lblForce.TabIndex = 205
        Me.lblForce.Text = "Force"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAis
        '
        Me.lblAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAis.Location = New System.Drawing.Point(329, 0)
        Me.lblAis.Name = "lblAis"
        Me.lblAis.Size = New System.Drawing.Size(28, 16)
        Me.lblAis.TabIndex = 206
        Me.lblAis.Text = "AIS"
        Me.lblAis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOp
        '
        Me.lblOp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp.Location = New System.Drawing.Point(357, 0)
        Me.lblOp.Name = "lblOp"
        Me.lblOp.Size = New System.Drawing.Size(53, 16)
        Me.lblOp.TabIndex = 207
        Me.lblOp.Text = "Output"
        Me.lblOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(132, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(44, 16)
        Me.lblStatus.TabIndex = 202
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmPriority
        '
        Me.cmPriority.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SetLeftSingle, Me.SetRightSingle, Me.MenuItem15, Me.SetLeftAll, Me.SetRightAll})
        '
        'SetLeftSingle
        '
        Me.SetLeftSingle.Index = 0
        Me.SetLeftSingle.Text = "Set Priority to Left"
        '
        'SetRightSingle
        '
        Me.SetRightSingle.Index = 1
        Me.SetRightSingle.Text = "Set Priority to Right"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 2
        Me.MenuItem15.Text = "-"
        '
        'SetLeftAll
        '
        Me.SetLeftAll.Index = 3
        Me.SetLeftAll.Text = "Set all channels to Left"
        '
        'SetRightAll
        '
        Me.SetRightAll.Index = 4
        Me.SetRightAll.Text = "Set all channels to Right"
        '
        'cmForce
        '
        Me.cmForce.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EnableForce, Me.DisableForce})
        '
        'EnableForce
        '
        Me.EnableForce.Index = 0
        Me.EnableForce.Text = "Enable Force Switch"
        '
        'DisableForce
        '
        Me.DisableForce.Index = 1
        Me.DisableForce.Text = "Disable Force Switch"
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 11
        Me.ColumnChNums.Location = New System.Drawing.Point(14, 16)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 24
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 264)
        Me.ColumnChNums.TabIndex = 618
        '
        'UnitTypeColumn
        '
        Me.UnitTypeColumn.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTypeColumn.BlockMode = False
        Me.UnitTypeColumn.EnableCustomColors = True
        Me.UnitTypeColumn.ItemHeight = 11
        Me.UnitTypeColumn.Location = New System.Drawing.Point(52, 16)
        Me.UnitTypeColumn.Name = "UnitTypeColumn"
        Me.UnitTypeColumn.NumberOfRows = 24
        Me.UnitTypeColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.UnitTypeColumn.Size = New System.Drawing.Size(81, 265)
        Me.UnitTypeColumn.TabIndex = 619
        Me.UnitTypeColumn.Visible = False
        '
        'StatusColumn
        '
        Me.StatusColumn.BackColor = System.Drawing.SystemColors.Control
        Me.StatusColumn.BlockMode = False
        Me.StatusColumn.EnableCustomColors = True
        Me.StatusColumn.ItemHeight = 11
        Me.StatusColumn.Location = New System.Drawing.Point(132, 16)
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.NumberOfRows = 24
        Me.StatusColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.StatusColumn.Size = New System.Drawing.Size(45, 265)
        Me.StatusColumn.TabIndex = 620
        Me.StatusColumn.Visible = False
        '
        'OutputColumn
        '
        Me.OutputColumn.BackColor = System.Drawing.SystemColors.Control
        Me.OutputColumn.BlockMode = False
        Me.OutputColumn.ItemHeight = 11
        Me.OutputColumn.Location = New System.Drawing.Point(357, 16)
        Me.OutputColumn.Name = "OutputColumn"
        Me.OutputColumn.NumberOfRows = 24
        Me.OutputColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.OutputColumn.Size = New System.Drawing.Size(53, 265)
        Me.OutputColumn.TabIndex = 621
        Me.OutputColumn.Visible = False
        '
        'AisColumn
        '
        Me.AisColumn.BackColor = System.Drawing.SystemColors.Control
        Me.AisColumn.BlockMode = False
        Me.AisColumn.ItemHeight = 11
        Me.AisColumn.Location = New System.Drawing.Point(329, 16)
        Me.AisColumn.Name = "AisColumn"
        Me.AisColumn.NumberOfRows = 24
        Me.AisColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.AisColumn.Size = New System.Drawing.Size(29, 265)
        Me.AisColumn.TabIndex = 622
        Me.AisColumn.Visible = False
        '
        'PriorityColumn
        '
        Me.PriorityColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityColumn.BlockMode = False
        Me.PriorityColumn.EnableCustomColors = True
        Me.PriorityColumn.ItemHeight = 11
        Me.PriorityColumn.Location = New System.Drawing.Point(223, 16)
        Me.PriorityColumn.Name = "PriorityColumn"
        Me.PriorityColumn.NumberOfRows = 24
        Me.PriorityColumn.Size = New System.Drawing.Size(58, 265)
        Me.PriorityColumn.TabIndex = 624
        Me.PriorityColumn.Visible = False
        '
        'ForceColumn
        '
        Me.ForceColumn.BackColor = System.Drawing.SystemColors.Control
        Me.ForceColumn.BlockMode = False
        Me.ForceColumn.EnableCustomColors = True
        Me.ForceColumn.ItemHeight = 11
        Me.ForceColumn.Location = New System.Drawing.Point(280, 16)
        Me.ForceColumn.Name = "ForceColumn"
        Me.ForceColumn.NumberOfRows = 24
        Me.ForceColumn.Size = New System.Drawing.Size(50, 265)
        Me.ForceColumn.TabIndex = 625
        Me.ForceColumn.Visible = False
        '
        'cmdClrTbls
        '
        Me.cmdClrTbls.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdClrTbls.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClrTbls.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdClrTbls.ForeColor = System.Drawing.Color.Black
        Me.cmdClrTbls.Location = New System.Drawing.Point(52, 284)
        Me.cmdClrTbls.Name = "cmdClrTbls"
        Me.cmdClrTbls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClrTbls.Size = New System.Drawing.Size(126, 21)
        Me.cmdClrTbls.TabIndex = 1
        Me.cmdClrTbls.Text = "Clear Channel Tables"
        Me.cmdClrTbls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdClrTbls.UseVisualStyleBackColor = False
        '
        'valrevexChTblJifsNoMode
        '
        Me.Controls.Add(Me.lblSlave)
        Me.Controls.Add(Me.cmdClrTbls)
        Me.Controls.Add(Me.ForceColumn)
        Me.Controls.Add(Me.PriorityColumn)
        Me.Controls.Add(Me.AisColumn)
        Me.Controls.Add(Me.OutputColumn)
        Me.Controls.Add(Me.StatusColumn)
        Me.Controls.Add(Me.UnitTypeColumn)
        Me.Controls.Add(Me.ColumnChNums)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblOp)
        Me.Controls.Add(Me.lblAis)
        Me.Controls.Add(Me.lblForce)
        Me.Controls.Add(Me.lblPriority)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblChan)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexChTblJifsNoMode"
        Me.Size = New System.Drawing.Size(410, 312)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
