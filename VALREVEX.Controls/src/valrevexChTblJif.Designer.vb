<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class valrevexChTblJif
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblChan As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmdClrTbls As System.Windows.Forms.CheckBox
    Friend WithEvents StatusColumn As GridColumn
    Friend WithEvents UnitTypeColumn As GridColumn
    Friend WithEvents ColumnChNums As EnumColumn
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblChan = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmdClrTbls = New System.Windows.Forms.CheckBox()
        Me.StatusColumn = New GridColumn()
        Me.UnitTypeColumn = New GridColumn()
        Me.ColumnChNums = New EnumColumn()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Silver
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Location = New System.Drawing.Point(32, 16)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(124, 265)
        Me.lblMessage.TabIndex = 103
        Me.lblMessage.Text = "Companion unit is on-line for this port"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChan
        '
        Me.lblChan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan.Location = New System.Drawing.Point(0, 0)
        Me.lblChan.Name = "lblChan"
        Me.lblChan.Size = New System.Drawing.Size(36, 16)
        Me.lblChan.TabIndex = 100
        Me.lblChan.Text = "Chan"
        Me.lblChan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(32, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(81, 16)
        Me.lblType.TabIndex = 101
        Me.lblType.Text = "Unit Type"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(112, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(45, 16)
        Me.lblStatus.TabIndex = 102
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdClrTbls
        '
        Me.cmdClrTbls.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdClrTbls.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClrTbls.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdClrTbls.ForeColor = System.Drawing.Color.Black
        Me.cmdClrTbls.Location = New System.Drawing.Point(48, 285)
        Me.cmdClrTbls.Name = "cmdClrTbls"
        Me.cmdClrTbls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClrTbls.Size = New System.Drawing.Size(90, 30)
        Me.cmdClrTbls.TabIndex = 621
        Me.cmdClrTbls.Text = "Clear JVT-P Channel Table"
        Me.cmdClrTbls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusColumn
        '
        Me.StatusColumn.BackColor = System.Drawing.SystemColors.Control
        Me.StatusColumn.BlockMode = False
        Me.StatusColumn.EnableCustomColors = True
        Me.StatusColumn.ItemHeight = 11
        Me.StatusColumn.Location = New System.Drawing.Point(112, 16)
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.NumberOfRows = 24
        Me.StatusColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.StatusColumn.Size = New System.Drawing.Size(45, 265)
        Me.StatusColumn.TabIndex = 623
        '
        'UnitTypeColumn
        '
        Me.UnitTypeColumn.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTypeColumn.BlockMode = False
        Me.UnitTypeColumn.EnableCustomColors = True
        Me.UnitTypeColumn.ItemHeight = 11
        Me.UnitTypeColumn.Location = New System.Drawing.Point(32, 16)
        Me.UnitTypeColumn.Name = "UnitTypeColumn"
        Me.UnitTypeColumn.NumberOfRows = 24
        Me.UnitTypeColumn.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.UnitTypeColumn.Size = New System.Drawing.Size(81, 265)
        Me.UnitTypeColumn.TabIndex = 622
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 11
        Me.ColumnChNums.Location = New System.Drawing.Point(4, 16)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 24
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 264)
        Me.ColumnChNums.TabIndex = 624
        '
        'valrevexChTblJif
        '
        Me.Controls.Add(Me.lblChan)
        Me.Controls.Add(Me.ColumnChNums)
        Me.Controls.Add(Me.cmdClrTbls)
        Me.Controls.Add(Me.StatusColumn)
        Me.Controls.Add(Me.UnitTypeColumn)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblType)
        Me.Name = "valrevexChTblJif"
        Me.Size = New System.Drawing.Size(160, 320)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label

End Class
