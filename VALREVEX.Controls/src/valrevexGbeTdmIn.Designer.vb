Partial Class valrevexGbeTdmIn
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

            If Not cmPvid Is Nothing Then
                cmPvid.Dispose()
                cmPvid = Nothing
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
        Me.lblPvid4 = New System.Windows.Forms.Label
        Me.lblPvid3 = New System.Windows.Forms.Label
        Me.lblPvid2 = New System.Windows.Forms.Label
        Me.lblPvid1 = New System.Windows.Forms.Label
        Me.lblSts4 = New System.Windows.Forms.Label
        Me.lblSts3 = New System.Windows.Forms.Label
        Me.lblSts2 = New System.Windows.Forms.Label
        Me.lblSts1 = New System.Windows.Forms.Label
        Me.pnlTdm1 = New System.Windows.Forms.Panel
        Me.pnlTdm2 = New System.Windows.Forms.Panel
        Me.pnlTdm3 = New System.Windows.Forms.Panel
        Me.pnlTdm4 = New System.Windows.Forms.Panel
        Me.lblSlot1 = New System.Windows.Forms.Label
        Me.lblSlot2 = New System.Windows.Forms.Label
        Me.lblSlot4 = New System.Windows.Forms.Label
        Me.lblSlot3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.cmPvid = New System.Windows.Forms.ContextMenu
        Me.ClearPvid = New System.Windows.Forms.MenuItem
        Me.ConnectPvid = New System.Windows.Forms.MenuItem
        Me.Pvid1 = New System.Windows.Forms.MenuItem
        Me.ClearTdmPvid = New System.Windows.Forms.MenuItem
        Me.ClearAllPvid = New System.Windows.Forms.MenuItem
        Me.Assigned2 = New System.Windows.Forms.Label
        Me.Assigned3 = New System.Windows.Forms.Label
        Me.Assigned4 = New System.Windows.Forms.Label
        Me.lblAssigned1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblPvid4
        '
        Me.lblPvid4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid4.Location = New System.Drawing.Point(516, 24)
        Me.lblPvid4.Name = "lblPvid4"
        Me.lblPvid4.Size = New System.Drawing.Size(65, 18)
        Me.lblPvid4.TabIndex = 408
        Me.lblPvid4.Text = "D-PVLANs"
        Me.lblPvid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid3
        '
        Me.lblPvid3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid3.Location = New System.Drawing.Point(384, 24)
        Me.lblPvid3.Name = "lblPvid3"
        Me.lblPvid3.Size = New System.Drawing.Size(65, 18)
        Me.lblPvid3.TabIndex = 406
        Me.lblPvid3.Text = "D-PVLANs"
        Me.lblPvid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid2
        '
        Me.lblPvid2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid2.Location = New System.Drawing.Point(252, 24)
        Me.lblPvid2.Name = "lblPvid2"
        Me.lblPvid2.Size = New System.Drawing.Size(65, 18)
        Me.lblPvid2.TabIndex = 404
        Me.lblPvid2.Text = "D-PVLANs"
        Me.lblPvid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPvid1
        '
        Me.lblPvid1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPvid1.Location = New System.Drawing.Point(120, 24)
        Me.lblPvid1.Name = "lblPvid1"
        Me.lblPvid1.Size = New System.Drawing.Size(65, 18)
        Me.lblPvid1.TabIndex = 402
        Me.lblPvid1.Text = "D-PVLANs"
        Me.lblPvid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts4
        '
        Me.lblSts4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSts4.Location = New System.Drawing.Point(456, 24)
        Me.lblSts4.Name = "lblSts4"
        Me.lblSts4.Size = New System.Drawing.Size(60, 18)
        Me.lblSts4.TabIndex = 407
        Me.lblSts4.Text = "SPE Slots"
        Me.lblSts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts3
        '
        Me.lblSts3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSts3.Location = New System.Drawing.Point(324, 24)
        Me.lblSts3.Name = "lblSts3"
        Me.lblSts3.Size = New System.Drawing.Size(60, 18)
        Me.lblSts3.TabIndex = 405
        Me.lblSts3.Text = "SPE Slots"
        Me.lblSts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts2
        '
        Me.lblSts2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSts2.Location = New System.Drawing.Point(192, 24)
        Me.lblSts2.Name = "lblSts2"
        Me.lblSts2.Size = New System.Drawing.Size(60, 18)
        Me.lblSts2.TabIndex = 403
        Me.lblSts2.Text = "SPE Slots"
        Me.lblSts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts1
        '
        Me.lblSts1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSts1.Location = New System.Drawing.Point(60, 24)
        Me.lblSts1.Name = "lblSts1"
        Me.lblSts1.Size = New System.Drawing.Size(60, 18)
        Me.lblSts1.TabIndex = 401
        Me.lblSts1.Text = "SPE Slots"
        Me.lblSts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTdm1
        '
        Me.pnlTdm1.AutoScroll = True
        Me.pnlTdm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTdm1.Location = New System.Drawing.Point(120, 42)
        Me.pnlTdm1.Name = "pnlTdm1"
        Me.pnlTdm1.Size = New System.Drawing.Size(65, 288)
        Me.pnlTdm1.TabIndex = 624
        '
        'pnlTdm2
        '
        Me.pnlTdm2.AutoScroll = True
        Me.pnlTdm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTdm2.Location = New System.Drawing.Point(252, 42)
        Me.pnlTdm2.Name = "pnlTdm2"
        Me.pnlTdm2.Size = New System.Drawing.Size(65, 288)
        Me.pnlTdm2.TabIndex = 625
        '
        'pnlTdm3
        '
        Me.pnlTdm3.AutoScroll = True
        Me.pnlTdm3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTdm3.Location = New System.Drawing.Point(384, 42)
        Me.pnlTdm3.Name = "pnlTdm3"
        Me.pnlTdm3.Size = New System.Drawing.Size(65, 288)
        Me.pnlTdm3.TabIndex = 626
        '
        'pnlTdm4
        '
        Me.pnlTdm4.AutoScroll = True
        Me.pnlTdm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTdm4.Location = New System.Drawing.Point(516, 42)
        Me.pnlTdm4.Name = "pnlTdm4"
        Me.pnlTdm4.Size = New System.Drawing.Size(65, 288)
        Me.pnlTdm4.TabIndex = 627
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot1.Location = New System.Drawing.Point(6, 42)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot1.TabIndex = 410
        Me.lblSlot1.Text = "1"
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot2.Location = New System.Drawing.Point(6, 54)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot2.TabIndex = 411
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot4.Location = New System.Drawing.Point(6, 78)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot4.TabIndex = 413
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot3.Location = New System.Drawing.Point(6, 66)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot3.TabIndex = 412
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 18)
        Me.Label1.TabIndex = 400
        Me.Label1.Text = "SPE Slot"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'lblSlot8
        '
        Me.lblSlot8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot8.Location = New System.Drawing.Point(6, 126)
        Me.lblSlot8.Name = "lblSlot8"
        Me.lblSlot8.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot8.TabIndex = 417
        Me.lblSlot8.Text = "8"
        Me.lblSlot8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot7
        '
        Me.lblSlot7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot7.Location = New System.Drawing.Point(6, 114)
        Me.lblSlot7.Name = "lblSlot7"
        Me.lblSlot7.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot7.TabIndex = 416
        Me.lblSlot7.Text = "7"
        Me.lblSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot6
        '
        Me.lblSlot6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot6.Location = New System.Drawing.Point(6, 102)
        Me.lblSlot6.Name = "lblSlot6"
        Me.lblSlot6.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot6.TabIndex = 415
        Me.lblSlot6.Text = "6"
        Me.lblSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot5
        '
        Me.lblSlot5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot5.Location = New System.Drawing.Point(6, 90)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot5.TabIndex = 414
        Me.lblSlot5.Text = "5"
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSLot10
        '
        Me.lblSLot10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSLot10.Location = New System.Drawing.Point(6, 150)
        Me.lblSLot10.Name = "lblSLot10"
        Me.lblSLot10.Size = New System.Drawing.Size(47, 12)
        Me.lblSLot10.TabIndex = 419
        Me.lblSLot10.Text = "10"
        Me.lblSLot10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot9
        '
        Me.lblSlot9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot9.Location = New System.Drawing.Point(6, 138)
        Me.lblSlot9.Name = "lblSlot9"
        Me.lblSlot9.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot9.TabIndex = 418
        Me.lblSlot9.Text = "9"
        Me.lblSlot9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot15
        '
        Me.lblSlot15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot15.Location = New System.Drawing.Point(6, 210)
        Me.lblSlot15.Name = "lblSlot15"
        Me.lblSlot15.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot15.TabIndex = 424
        Me.lblSlot15.Text = "15"
        Me.lblSlot15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot14
        '
        Me.lblSlot14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot14.Location = New System.Drawing.Point(6, 198)
        Me.lblSlot14.Name = "lblSlot14"
        Me.lblSlot14.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot14.TabIndex = 423
        Me.lblSlot14.Text = "14"
        Me.lblSlot14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot16
        '
        Me.lblSlot16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot16.Location = New System.Drawing.Point(6, 222)
        Me.lblSlot16.Name = "lblSlot16"
        Me.lblSlot16.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot16.TabIndex = 425
        Me.lblSlot16.Text = "16"
        Me.lblSlot16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot13
        '
        Me.lblSlot13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot13.Location = New System.Drawing.Point(6, 186)
        Me.lblSlot13.Name = "lblSlot13"
        Me.lblSlot13.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot13.TabIndex = 422
        Me.lblSlot13.Text = "13"
        Me.lblSlot13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot12
        '
        Me.lblSlot12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot12.Location = New System.Drawing.Point(6, 174)
        Me.lblSlot12.Name = "lblSlot12"
        Me.lblSlot12.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot12.TabIndex = 421
        Me.lblSlot12.Text = "12"
        Me.lblSlot12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot11
        '
        Me.lblSlot11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot11.Location = New System.Drawing.Point(6, 162)
        Me.lblSlot11.Name = "lblSlot11"
        Me.lblSlot11.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot11.TabIndex = 420
        Me.lblSlot11.Text = "11"
        Me.lblSlot11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot18
        '
        Me.lblSlot18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot18.Location = New System.Drawing.Point(6, 246)
        Me.lblSlot18.Name = "lblSlot18"
        Me.lblSlot18.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot18.TabIndex = 427
        Me.lblSlot18.Text = "18"
        Me.lblSlot18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot17
        '
        Me.lblSlot17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot17.Location = New System.Drawing.Point(6, 234)
        Me.lblSlot17.Name = "lblSlot17"
        Me.lblSlot17.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot17.TabIndex = 426
        Me.lblSlot17.Text = "17"
        Me.lblSlot17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot23
        '
        Me.lblSlot23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot23.Location = New System.Drawing.Point(6, 306)
        Me.lblSlot23.Name = "lblSlot23"
        Me.lblSlot23.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot23.TabIndex = 432
        Me.lblSlot23.Text = "23"
        Me.lblSlot23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot22
        '
        Me.lblSlot22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot22.Location = New System.Drawing.Point(6, 294)
        Me.lblSlot22.Name = "lblSlot22"
        Me.lblSlot22.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot22.TabIndex = 431
        Me.lblSlot22.Text = "22"
        Me.lblSlot22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot24
        '
        Me.lblSlot24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot24.Location = New System.Drawing.Point(6, 318)
        Me.lblSlot24.Name = "lblSlot24"
        Me.lblSlot24.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot24.TabIndex = 433
        Me.lblSlot24.Text = "24"
        Me.lblSlot24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot21
        '
        Me.lblSlot21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot21.Location = New System.Drawing.Point(6, 282)
        Me.lblSlot21.Name = "lblSlot21"
        Me.lblSlot21.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot21.TabIndex = 430
        Me.lblSlot21.Text = "21"
        Me.lblSlot21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot20
        '
        Me.lblSlot20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot20.Location = New System.Drawing.Point(6, 270)
        Me.lblSlot20.Name = "lblSlot20"
        Me.lblSlot20.Size = New System.Drawing.Size(47, 12)
        Me.lblSlot20.TabIndex = 429
        Me.lblSlot20.Text = "20"
        Me.lblSlot20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSlot19
        '
        Me.lblSlot19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlot19.Location = New System.Drawing.Point(6, 258)
        Me.lblSlot19.Name = "lblSlot19"
        Me.lblSlot19.Size = New System.Drawing.Size(47, 12)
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
        'cmPvid
        '
        Me.cmPvid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearPvid, Me.ConnectPvid, Me.ClearTdmPvid, Me.ClearAllPvid})
        '
        'ClearPvid
        '
        Me.ClearPvid.Index = 0
        Me.ClearPvid.Text = "Unassign this D-PVLAN"
        '
        'ConnectPvid
        '
        Me.ConnectPvid.Index = 1
        Me.ConnectPvid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Pvid1})
        Me.ConnectPvid.Text = "Assign D-PVLAN"
        '
        'Pvid1
        '
        Me.Pvid1.Index = 0
        Me.Pvid1.Text = "PVID #1"
        '
        'ClearTdmPvid
        '
        Me.ClearTdmPvid.Index = 2
        Me.ClearTdmPvid.Text = "Unassign all D-PVLANs from this TDM pipe"
        '
        'ClearAllPvid
        '
        Me.ClearAllPvid.Index = 3
        Me.ClearAllPvid.Text = "Unassign all D-PVLANs from all TDM pipes"
        '
        'Assigned2
        '
        Me.Assigned2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Assigned2.Location = New System.Drawing.Point(192, 6)
        Me.Assigned2.Name = "Assigned2"
        Me.Assigned2.Size = New System.Drawing.Size(125, 18)
        Me.Assigned2.TabIndex = 629
        Me.Assigned2.Text = "Assignments"
        Me.Assigned2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Assigned3
        '
        Me.Assigned3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Assigned3.Location = New System.Drawing.Point(324, 6)
        Me.Assigned3.Name = "Assigned3"
        Me.Assigned3.Size = New System.Drawing.Size(125, 18)
        Me.Assigned3.TabIndex = 630
        Me.Assigned3.Text = "Assignments"
        Me.Assigned3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Assigned4
        '
        Me.Assigned4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Assigned4.Location = New System.Drawing.Point(456, 6)
        Me.Assigned4.Name = "Assigned4"
        Me.Assigned4.Size = New System.Drawing.Size(125, 18)
        Me.Assigned4.TabIndex = 631
        Me.Assigned4.Text = "Assignments"
        Me.Assigned4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAssigned1
        '
        Me.lblAssigned1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAssigned1.Location = New System.Drawing.Point(60, 6)
        Me.lblAssigned1.Name = "lblAssigned1"
        Me.lblAssigned1.Size = New System.Drawing.Size(125, 18)
        Me.lblAssigned1.TabIndex = 628
        Me.lblAssigned1.Text = "Assignments"
        Me.lblAssigned1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeTdmIn
        '
        Me.Controls.Add(Me.Assigned4)
        Me.Controls.Add(Me.Assigned3)
        Me.Controls.Add(Me.Assigned2)
        Me.Controls.Add(Me.lblAssigned1)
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
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSlot2)
        Me.Controls.Add(Me.lblSlot1)
        Me.Controls.Add(Me.pnlTdm4)
        Me.Controls.Add(Me.pnlTdm3)
        Me.Controls.Add(Me.pnlTdm2)
        Me.Controls.Add(Me.pnlTdm1)
        Me.Controls.Add(Me.lblPvid4)
        Me.Controls.Add(Me.lblPvid3)
        Me.Controls.Add(Me.lblPvid2)
        Me.Controls.Add(Me.lblPvid1)
        Me.Controls.Add(Me.lblSts4)
        Me.Controls.Add(Me.lblSts3)
        Me.Controls.Add(Me.lblSts2)
        Me.Controls.Add(Me.lblSts1)
        Me.Controls.Add(Me.lblSlot8)
        Me.Controls.Add(Me.lblSlot7)
        Me.Controls.Add(Me.lblSlot6)
        Me.Controls.Add(Me.lblSlot5)
        Me.Controls.Add(Me.lblSlot4)
        Me.Controls.Add(Me.lblSlot3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeTdmIn"
        Me.Size = New System.Drawing.Size(587, 336)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPvid4 As System.Windows.Forms.Label
    Friend WithEvents lblPvid3 As System.Windows.Forms.Label
    Friend WithEvents lblPvid2 As System.Windows.Forms.Label
    Friend WithEvents lblPvid1 As System.Windows.Forms.Label
    Friend WithEvents lblSts4 As System.Windows.Forms.Label
    Friend WithEvents lblSts3 As System.Windows.Forms.Label
    Friend WithEvents lblSts2 As System.Windows.Forms.Label
    Friend WithEvents lblSts1 As System.Windows.Forms.Label
    Friend WithEvents pnlTdm1 As System.Windows.Forms.Panel
    Friend WithEvents pnlTdm2 As System.Windows.Forms.Panel
    Friend WithEvents pnlTdm3 As System.Windows.Forms.Panel
    Friend WithEvents pnlTdm4 As System.Windows.Forms.Panel
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents cmPvid As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearSts As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectSts As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTdmSts As System.Windows.Forms.MenuItem
    Friend WithEvents ClearAllSts As System.Windows.Forms.MenuItem
    Friend WithEvents ClearPvid As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPvid As System.Windows.Forms.MenuItem
    Friend WithEvents Pvid1 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTdmPvid As System.Windows.Forms.MenuItem
    Friend WithEvents Assigned2 As System.Windows.Forms.Label
    Friend WithEvents Assigned3 As System.Windows.Forms.Label
    Friend WithEvents Assigned4 As System.Windows.Forms.Label
    Friend WithEvents lblAssigned1 As System.Windows.Forms.Label
    Friend WithEvents ClearAllPvid As System.Windows.Forms.MenuItem
End Class
