Partial Class valrevexGbeTdmSlots
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents lblSlot8 As System.Windows.Forms.Label
    Friend WithEvents lblSlot7 As System.Windows.Forms.Label
    Friend WithEvents lblSlot6 As System.Windows.Forms.Label
    Friend WithEvents lblSlot5 As System.Windows.Forms.Label
    Friend WithEvents lblSLot10 As System.Windows.Forms.Label
    Friend WithEvents lblSlot9 As System.Windows.Forms.Label
    Friend WithEvents lblSlot15 As System.Windows.Forms.Label
    Friend WithEvents lblSlot14 As System.Windows.Forms.Label
    Friend WithEvents lblSlot16 As System.Windows.Forms.Label
    Friend WithEvents lblSlot13 As System.Windows.Forms.Label
    Friend WithEvents lblSlot12 As System.Windows.Forms.Label
    Friend WithEvents lblSlot11 As System.Windows.Forms.Label
    Friend WithEvents lblSlot18 As System.Windows.Forms.Label
    Friend WithEvents lblSlot17 As System.Windows.Forms.Label
    Friend WithEvents lblSlot23 As System.Windows.Forms.Label
    Friend WithEvents lblSlot22 As System.Windows.Forms.Label
    Friend WithEvents lblSlot24 As System.Windows.Forms.Label
    Friend WithEvents lblSlot21 As System.Windows.Forms.Label
    Friend WithEvents lblSlot20 As System.Windows.Forms.Label
    Friend WithEvents lblSlot19 As System.Windows.Forms.Label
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
    Friend WithEvents lblPvid_2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSlot1 = New System.Windows.Forms.Label
        Me.lblSlot2 = New System.Windows.Forms.Label
        Me.lblSlot4 = New System.Windows.Forms.Label
        Me.lblSlot3 = New System.Windows.Forms.Label
        Me.lblSlot8 = New System.Windows.Forms.Label
        Me.lblSlot7 = New System.Windows.Forms.Label
        Me.lblSlot6 = New System.Windows.Forms.Label
        Me.lblSlot5 = New System.Windows.Forms.Label
        Me.lblSLot10 = New System.Windows.Forms.Label
        Me.lblSlot9 = New System.Windows.Forms.Label
        Me.lblSlot15 = New System.Windows.Forms.Label
        Me.lblSlot14 = New System.Windows.Forms.Label
        Me.lblSlot16 = New System.Windows.Forms.Label
        Me.lblSlot13 = New System.Windows.Forms.Label
        Me.lblSlot12 = New System.Windows.Forms.Label
        Me.lblSlot11 = New System.Windows.Forms.Label
        Me.lblSlot18 = New System.Windows.Forms.Label
        Me.lblSlot17 = New System.Windows.Forms.Label
        Me.lblSlot23 = New System.Windows.Forms.Label
        Me.lblSlot22 = New System.Windows.Forms.Label
        Me.lblSlot24 = New System.Windows.Forms.Label
        Me.lblSlot21 = New System.Windows.Forms.Label
        Me.lblSlot20 = New System.Windows.Forms.Label
        Me.lblSlot19 = New System.Windows.Forms.Label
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
        Me.SuspendLayout()
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot1.Location = New System.Drawing.Point(76, 6)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot1.TabIndex = 410
        Me.lblSlot1.Text = "1"
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot2.Location = New System.Drawing.Point(76, 18)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot2.TabIndex = 411
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot4.Location = New System.Drawing.Point(76, 42)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot4.TabIndex = 413
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot3.Location = New System.Drawing.Point(76, 30)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot3.TabIndex = 412
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot8
        '
        Me.lblSlot8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot8.Location = New System.Drawing.Point(76, 90)
        Me.lblSlot8.Name = "lblSlot8"
        Me.lblSlot8.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot8.TabIndex = 417
        Me.lblSlot8.Text = "8"
        Me.lblSlot8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot7
        '
        Me.lblSlot7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot7.Location = New System.Drawing.Point(76, 78)
        Me.lblSlot7.Name = "lblSlot7"
        Me.lblSlot7.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot7.TabIndex = 416
        Me.lblSlot7.Text = "7"
        Me.lblSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot6
        '
        Me.lblSlot6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot6.Location = New System.Drawing.Point(76, 66)
        Me.lblSlot6.Name = "lblSlot6"
        Me.lblSlot6.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot6.TabIndex = 415
        Me.lblSlot6.Text = "6"
        Me.lblSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot5
        '
        Me.lblSlot5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot5.Location = New System.Drawing.Point(76, 54)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot5.TabIndex = 414
        Me.lblSlot5.Text = "5"
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSLot10
        '
        Me.lblSLot10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSLot10.Location = New System.Drawing.Point(76, 114)
        Me.lblSLot10.Name = "lblSLot10"
        Me.lblSLot10.Size = New System.Drawing.Size(32, 12)
        Me.lblSLot10.TabIndex = 419
        Me.lblSLot10.Text = "10"
        Me.lblSLot10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot9
        '
        Me.lblSlot9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot9.Location = New System.Drawing.Point(76, 102)
        Me.lblSlot9.Name = "lblSlot9"
        Me.lblSlot9.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot9.TabIndex = 418
        Me.lblSlot9.Text = "9"
        Me.lblSlot9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot15
        '
        Me.lblSlot15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot15.Location = New System.Drawing.Point(76, 174)
        Me.lblSlot15.Name = "lblSlot15"
        Me.lblSlot15.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot15.TabIndex = 424
        Me.lblSlot15.Text = "15"
        Me.lblSlot15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot14
        '
        Me.lblSlot14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot14.Location = New System.Drawing.Point(76, 162)
        Me.lblSlot14.Name = "lblSlot14"
        Me.lblSlot14.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot14.TabIndex = 423
        Me.lblSlot14.Text = "14"
        Me.lblSlot14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot16
        '
        Me.lblSlot16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot16.Location = New System.Drawing.Point(76, 186)
        Me.lblSlot16.Name = "lblSlot16"
        Me.lblSlot16.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot16.TabIndex = 425
        Me.lblSlot16.Text = "16"
        Me.lblSlot16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot13
        '
        Me.lblSlot13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot13.Location = New System.Drawing.Point(76, 150)
        Me.lblSlot13.Name = "lblSlot13"
        Me.lblSlot13.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot13.TabIndex = 422
        Me.lblSlot13.Text = "13"
        Me.lblSlot13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot12
        '
        Me.lblSlot12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot12.Location = New System.Drawing.Point(76, 138)
        Me.lblSlot12.Name = "lblSlot12"
        Me.lblSlot12.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot12.TabIndex = 421
        Me.lblSlot12.Text = "12"
        Me.lblSlot12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot11
        '
        Me.lblSlot11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot11.Location = New System.Drawing.Point(76, 126)
        Me.lblSlot11.Name = "lblSlot11"
        Me.lblSlot11.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot11.TabIndex = 420
        Me.lblSlot11.Text = "11"
        Me.lblSlot11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot18
        '
        Me.lblSlot18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot18.Location = New System.Drawing.Point(76, 210)
        Me.lblSlot18.Name = "lblSlot18"
        Me.lblSlot18.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot18.TabIndex = 427
        Me.lblSlot18.Text = "18"
        Me.lblSlot18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot17
        '
        Me.lblSlot17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot17.Location = New System.Drawing.Point(76, 198)
        Me.lblSlot17.Name = "lblSlot17"
        Me.lblSlot17.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot17.TabIndex = 426
        Me.lblSlot17.Text = "17"
        Me.lblSlot17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot23
        '
        Me.lblSlot23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot23.Location = New System.Drawing.Point(76, 270)
        Me.lblSlot23.Name = "lblSlot23"
        Me.lblSlot23.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot23.TabIndex = 432
        Me.lblSlot23.Text = "23"
        Me.lblSlot23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot22
        '
        Me.lblSlot22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot22.Location = New System.Drawing.Point(76, 258)
        Me.lblSlot22.Name = "lblSlot22"
        Me.lblSlot22.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot22.TabIndex = 431
        Me.lblSlot22.Text = "22"
        Me.lblSlot22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot24
        '
        Me.lblSlot24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot24.Location = New System.Drawing.Point(76, 282)
        Me.lblSlot24.Name = "lblSlot24"
        Me.lblSlot24.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot24.TabIndex = 433
        Me.lblSlot24.Text = "24"
        Me.lblSlot24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot21
        '
        Me.lblSlot21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot21.Location = New System.Drawing.Point(76, 246)
        Me.lblSlot21.Name = "lblSlot21"
        Me.lblSlot21.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot21.TabIndex = 430
        Me.lblSlot21.Text = "21"
        Me.lblSlot21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot20
        '
        Me.lblSlot20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot20.Location = New System.Drawing.Point(76, 234)
        Me.lblSlot20.Name = "lblSlot20"
        Me.lblSlot20.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot20.TabIndex = 429
        Me.lblSlot20.Text = "20"
        Me.lblSlot20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot19
        '
        Me.lblSlot19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot19.Location = New System.Drawing.Point(76, 222)
        Me.lblSlot19.Name = "lblSlot19"
        Me.lblSlot19.Size = New System.Drawing.Size(32, 12)
        Me.lblSlot19.TabIndex = 428
        Me.lblSlot19.Text = "19"
        Me.lblSlot19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lblSlots.TabIndex = 434
        Me.lblSlots.Text = "SPE Slot Assignments"
        Me.lblSlots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvlans
        '
        Me.lblPvlans.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvlans.Location = New System.Drawing.Point(0, 306)
        Me.lblPvlans.Name = "lblPvlans"
        Me.lblPvlans.Size = New System.Drawing.Size(76, 18)
        Me.lblPvlans.TabIndex = 435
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
        Me.lblPvid_1.TabIndex = 436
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
        Me.lblPvid_4.TabIndex = 437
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
        Me.lblPvid_3.TabIndex = 438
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
        Me.lblPvid_2.TabIndex = 439
        Me.lblPvid_2.Text = "16-30"
        Me.lblPvid_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeTdmSlots
        '
        Me.Controls.Add(Me.lblPvlans)
        Me.Controls.Add(Me.lblSlot18)
        Me.Controls.Add(Me.lblSlot17)
        Me.Controls.Add(Me.lblSlot23)
        Me.Controls.Add(Me.lblSlot22)
        Me.Controls.Add(Me.lblSlot24)
        Me.Controls.Add(Me.lblSlot21)
        Me.Controls.Add(Me.lblSlot20)
        Me.Controls.Add(Me.lblSlot19)
        Me.Controls.Add(Me.lblSLot10)
        Me.Controls.Add(Me.lblSlot9)
        Me.Controls.Add(Me.lblSlot15)
        Me.Controls.Add(Me.lblSlot14)
        Me.Controls.Add(Me.lblSlot16)
        Me.Controls.Add(Me.lblSlot13)
        Me.Controls.Add(Me.lblSlot12)
        Me.Controls.Add(Me.lblSlot11)
        Me.Controls.Add(Me.lblSlot2)
        Me.Controls.Add(Me.lblSlot1)
        Me.Controls.Add(Me.lblSlot8)
        Me.Controls.Add(Me.lblSlot7)
        Me.Controls.Add(Me.lblSlot6)
        Me.Controls.Add(Me.lblSlot5)
        Me.Controls.Add(Me.lblSlot4)
        Me.Controls.Add(Me.lblSlot3)
        Me.Controls.Add(Me.lblSlots)
        Me.Controls.Add(Me.lblPvid_1)
        Me.Controls.Add(Me.lblPvid_2)
        Me.Controls.Add(Me.lblPvid_3)
        Me.Controls.Add(Me.lblPvid_4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeTdmSlots"
        Me.Size = New System.Drawing.Size(587, 336)
        Me.ResumeLayout(False)

    End Sub

End Class
