Partial Class GbeTdmSlots
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not cmSts Is Nothing Then
                cmSts.Dispose()
                cmSts = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents cmSts As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearSts As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectSts As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTdmSts As System.Windows.Forms.MenuItem
    Friend WithEvents ClearAllSts As System.Windows.Forms.MenuItem
    Friend WithEvents lblSlots As System.Windows.Forms.Label
    Friend WithEvents lblPvlans As System.Windows.Forms.Label
    Friend WithEvents lblPvid_1 As System.Windows.Forms.Label
    Friend WithEvents lblPvid_4 As System.Windows.Forms.Label
    Friend WithEvents lblPvid_3 As System.Windows.Forms.Label
    Friend WithEvents SlotNumbers As EnumColumn
    Friend WithEvents TdmColumn1 As valrevexGbeTdmPipeSlots
    Friend WithEvents TdmColumn2 As valrevexGbeTdmPipeSlots
    Friend WithEvents TdmColumn3 As valrevexGbeTdmPipeSlots
    Friend WithEvents TdmColumn4 As valrevexGbeTdmPipeSlots
    Friend WithEvents lblPvid_2 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmSts = New System.Windows.Forms.ContextMenu
        Me.ClearSts = New System.Windows.Forms.MenuItem
        Me.ConnectSts = New System.Windows.Forms.MenuItem
        Me.ClearTdmSts = New System.Windows.Forms.MenuItem
        Me.ClearAllSts = New System.Windows.Forms.MenuItem
        Me.lblSlots = New System.Windows.Forms.Label
        Me.lblPvlans = New System.Windows.Forms.Label
        Me.lblPvid_1 = New System.Windows.Forms.Label
        Me.lblPvid_4 = New System.Windows.Forms.Label
        Me.lblPvid_3 = New System.Windows.Forms.Label
        Me.lblPvid_2 = New System.Windows.Forms.Label
        Me.SlotNumbers = New EnumColumn
        Me.TdmColumn1 = New valrevexGbeTdmPipeSlots
        Me.TdmColumn2 = New valrevexGbeTdmPipeSlots
        Me.TdmColumn3 = New valrevexGbeTdmPipeSlots
        Me.TdmColumn4 = New valrevexGbeTdmPipeSlots
        Me.SuspendLayout()
        '
        'cmSts
        '
        Me.cmSts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearSts, Me.ConnectSts, Me.ClearTdmSts, Me.ClearAllSts})
        '
        'ClearSts
        '
        Me.ClearSts.Index = 0
        Me.ClearSts.Text = "Unassign this SPE Slot"
        '
        'ConnectSts
        '
        Me.ConnectSts.Index = 1
        Me.ConnectSts.Text = "Assign SPE Slot #"
        '
        'ClearTdmSts
        '
        Me.ClearTdmSts.Index = 2
        Me.ClearTdmSts.Text = "Unassign all SPE slots from this TDM pipe"
        '
        'ClearAllSts
        '
        Me.ClearAllSts.Index = 3
        Me.ClearAllSts.Text = "Unassign all SPE slots from all TDM pipes"
        '
        'lblSlots
        '
        Me.lblSlots.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlots.Location = New System.Drawing.Point(0, 132)
        Me.lblSlots.Name = "lblSlots"
        Me.lblSlots.Size = New System.Drawing.Size(76, 36)
        Me.lblSlots.TabIndex = 1
        Me.lblSlots.Text = "SPE Slot Assignments"
        Me.lblSlots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvlans
        '
        Me.lblPvlans.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvlans.Location = New System.Drawing.Point(0, 306)
        Me.lblPvlans.Name = "lblPvlans"
        Me.lblPvlans.Size = New System.Drawing.Size(76, 18)
        Me.lblPvlans.TabIndex = 3
        Me.lblPvlans.Text = "D-PVLANs"
        Me.lblPvlans.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvid_1
        '
        Me.lblPvid_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPvid_1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid_1.Location = New System.Drawing.Point(115, 306)
        Me.lblPvid_1.Name = "lblPvid_1"
        Me.lblPvid_1.Size = New System.Drawing.Size(102, 18)
        Me.lblPvid_1.TabIndex = 4
        Me.lblPvid_1.Text = "1-15"
        Me.lblPvid_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid_4
        '
        Me.lblPvid_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPvid_4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid_4.Location = New System.Drawing.Point(442, 306)
        Me.lblPvid_4.Name = "lblPvid_4"
        Me.lblPvid_4.Size = New System.Drawing.Size(102, 18)
        Me.lblPvid_4.TabIndex = 7
        Me.lblPvid_4.Text = "46-60"
        Me.lblPvid_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid_3
        '
        Me.lblPvid_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPvid_3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid_3.Location = New System.Drawing.Point(333, 306)
        Me.lblPvid_3.Name = "lblPvid_3"
        Me.lblPvid_3.Size = New System.Drawing.Size(102, 18)
        Me.lblPvid_3.TabIndex = 6
        Me.lblPvid_3.Text = "31-45"
        Me.lblPvid_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid_2
        '
        Me.lblPvid_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPvid_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid_2.Location = New System.Drawing.Point(224, 306)
        Me.lblPvid_2.Name = "lblPvid_2"
        Me.lblPvid_2.Size = New System.Drawing.Size(102, 18)
        Me.lblPvid_2.TabIndex = 5
        Me.lblPvid_2.Text = "16-30"
        Me.lblPvid_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SlotNumbers
        '
        Me.SlotNumbers.BackColor = System.Drawing.SystemColors.Control
        Me.SlotNumbers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotNumbers.ItemHeight = 12
        Me.SlotNumbers.Location = New System.Drawing.Point(76, 6)
        Me.SlotNumbers.Name = "SlotNumbers"
        Me.SlotNumbers.NumberOfRows = 24
        Me.SlotNumbers.Prefix = ""
        Me.SlotNumbers.Size = New System.Drawing.Size(24, 289)
        Me.SlotNumbers.TabIndex = 2
        '
        'TdmColumn1
        '
        Me.TdmColumn1.BackColor = System.Drawing.SystemColors.Control
        Me.TdmColumn1.BlockMode = False
        Me.TdmColumn1.EnableCustomColors = True
        Me.TdmColumn1.FibreFormatSDH = False
        Me.TdmColumn1.ItemHeight = 12
        Me.TdmColumn1.Location = New System.Drawing.Point(115, 6)
        Me.TdmColumn1.Name = "TdmColumn1"
        Me.TdmColumn1.NumberOfRows = 24
        Me.TdmColumn1.Size = New System.Drawing.Size(102, 289)
        Me.TdmColumn1.TabIndex = 11
        Me.TdmColumn1.TabStop = False
        Me.TdmColumn1.TdmIndex = 0
        Me.TdmColumn1.Text = "-"
        Me.TdmColumn1.valrevexGrpIndex = 1
        '
        'TdmColumn2
        '
        Me.TdmColumn2.BackColor = System.Drawing.SystemColors.Control
        Me.TdmColumn2.BlockMode = False
        Me.TdmColumn2.EnableCustomColors = True
        Me.TdmColumn2.FibreFormatSDH = False
        Me.TdmColumn2.ItemHeight = 12
        Me.TdmColumn2.Location = New System.Drawing.Point(224, 6)
        Me.TdmColumn2.Name = "TdmColumn2"
        Me.TdmColumn2.NumberOfRows = 24
        Me.TdmColumn2.Size = New System.Drawing.Size(102, 289)
        Me.TdmColumn2.TabIndex = 12
        Me.TdmColumn2.TabStop = False
        Me.TdmColumn2.TdmIndex = 1
        Me.TdmColumn2.Text = "-"
        Me.TdmColumn2.valrevexGrpIndex = 1
        '
        'TdmColumn3
        '
        Me.TdmColumn3.BackColor = System.Drawing.SystemColors.Control
        Me.TdmColumn3.BlockMode = False
        Me.TdmColumn3.EnableCustomColors = True
        Me.TdmColumn3.FibreFormatSDH = False
        Me.TdmColumn3.ItemHeight = 12
        Me.TdmColumn3.Location = New System.Drawing.Point(333, 6)
        Me.TdmColumn3.Name = "TdmColumn3"
        Me.TdmColumn3.NumberOfRows = 24
        Me.TdmColumn3.Size = New System.Drawing.Size(102, 289)
        Me.TdmColumn3.TabIndex = 13
        Me.TdmColumn3.TabStop = False
        Me.TdmColumn3.TdmIndex = 2
        Me.TdmColumn3.Text = "-"
        Me.TdmColumn3.valrevexGrpIndex = 1
        '
        'TdmColumn4
        '
        Me.TdmColumn4.BackColor = System.Drawing.SystemColors.Control
        Me.TdmColumn4.BlockMode = False
        Me.TdmColumn4.EnableCustomColors = True
        Me.TdmColumn4.FibreFormatSDH = False
        Me.TdmColumn4.ItemHeight = 12
        Me.TdmColumn4.Location = New System.Drawing.Point(442, 6)
        Me.TdmColumn4.Name = "TdmColumn4"
        Me.TdmColumn4.NumberOfRows = 24
        Me.TdmColumn4.Size = New System.Drawing.Size(102, 289)
        Me.TdmColumn4.TabIndex = 14
        Me.TdmColumn4.TabStop = False
        Me.TdmColumn4.TdmIndex = 3
        Me.TdmColumn4.Text = "-"
        Me.TdmColumn4.valrevexGrpIndex = 1
        '
        'valrevexGbeTdmSlots
        '
        Me.Controls.Add(Me.TdmColumn4)
        Me.Controls.Add(Me.TdmColumn3)
        Me.Controls.Add(Me.TdmColumn2)
        Me.Controls.Add(Me.TdmColumn1)
        Me.Controls.Add(Me.SlotNumbers)
        Me.Controls.Add(Me.lblPvlans)
        Me.Controls.Add(Me.lblSlots)
        Me.Controls.Add(Me.lblPvid_1)
        Me.Controls.Add(Me.lblPvid_2)
        Me.Controls.Add(Me.lblPvid_3)
        Me.Controls.Add(Me.lblPvid_4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeTdmSlots"
        Me.Size = New System.Drawing.Size(557, 336)
        Me.ResumeLayout(False)

    End Sub

End Class
