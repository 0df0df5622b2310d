Partial Class valrevexTsiSTM1
  Inherits System.Windows.Forms.UserControl

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
      If Not (cmTSI Is Nothing) Then
        cmTSI.Dispose()
        cmTSI = Nothing
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents BulkZ As System.Windows.Forms.Label
  Friend WithEvents BulkY As System.Windows.Forms.Label

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer
  Friend WithEvents cmTSI As System.Windows.Forms.ContextMenu
  Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem56 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem57 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem61 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem62 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem64 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem65 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem66 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem67 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem68 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem69 As System.Windows.Forms.MenuItem
  Friend WithEvents MenuItem70 As System.Windows.Forms.MenuItem
  Friend WithEvents ResetVt As System.Windows.Forms.MenuItem
  Friend WithEvents EditTsi As System.Windows.Forms.MenuItem
  Friend WithEvents Vc1 As System.Windows.Forms.MenuItem
  Friend WithEvents Vc2 As System.Windows.Forms.MenuItem
  Friend WithEvents Vc3 As System.Windows.Forms.MenuItem
  Friend WithEvents ClearTable As System.Windows.Forms.MenuItem

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.BulkZ = New System.Windows.Forms.Label
    Me.BulkY = New System.Windows.Forms.Label
    Me.cmTSI = New System.Windows.Forms.ContextMenu
    Me.ResetVt = New System.Windows.Forms.MenuItem
    Me.EditTsi = New System.Windows.Forms.MenuItem
    Me.Vc1 = New System.Windows.Forms.MenuItem
    Me.MenuItem6 = New System.Windows.Forms.MenuItem
    Me.MenuItem7 = New System.Windows.Forms.MenuItem
    Me.MenuItem8 = New System.Windows.Forms.MenuItem
    Me.MenuItem11 = New System.Windows.Forms.MenuItem
    Me.MenuItem12 = New System.Windows.Forms.MenuItem
    Me.MenuItem13 = New System.Windows.Forms.MenuItem
    Me.MenuItem14 = New System.Windows.Forms.MenuItem
    Me.MenuItem15 = New System.Windows.Forms.MenuItem
    Me.MenuItem16 = New System.Windows.Forms.MenuItem
    Me.MenuItem17 = New System.Windows.Forms.MenuItem
    Me.MenuItem18 = New System.Windows.Forms.MenuItem
    Me.MenuItem19 = New System.Windows.Forms.MenuItem
    Me.MenuItem20 = New System.Windows.Forms.MenuItem
    Me.MenuItem21 = New System.Windows.Forms.MenuItem
    Me.MenuItem22 = New System.Windows.Forms.MenuItem
    Me.MenuItem23 = New System.Windows.Forms.MenuItem
    Me.MenuItem24 = New System.Windows.Forms.MenuItem
    Me.MenuItem25 = New System.Windows.Forms.MenuItem
    Me.MenuItem26 = New System.Windows.Forms.MenuItem
    Me.MenuItem27 = New System.Windows.Forms.MenuItem
    Me.MenuItem28 = New System.Windows.Forms.MenuItem
    Me.Vc2 = New System.Windows.Forms.MenuItem
    Me.MenuItem29 = New System.Windows.Forms.MenuItem
    Me.MenuItem30 = New System.Windows.Forms.MenuItem
    Me.MenuItem31 = New System.Windows.Forms.MenuItem
    Me.Vc3 = New System.Windows.Forms.MenuItem
    Me.MenuItem3 = New System.Windows.Forms.MenuItem
    Me.ClearTable = New System.Windows.Forms.MenuItem
    Me.MenuItem32 = New System.Windows.Forms.MenuItem
    Me.MenuItem33 = New System.Windows.Forms.MenuItem
    Me.MenuItem34 = New System.Windows.Forms.MenuItem
    Me.MenuItem35 = New System.Windows.Forms.MenuItem
    Me.MenuItem36 = New System.Windows.Forms.MenuItem
    Me.MenuItem37 = New System.Windows.Forms.MenuItem
    Me.MenuItem38 = New System.Windows.Forms.MenuItem
    Me.MenuItem39 = New System.Windows.Forms.MenuItem
    Me.MenuItem40 = New System.Windows.Forms.MenuItem
    Me.MenuItem41 = New System.Windows.Forms.MenuItem
    Me.MenuItem42 = New System.Windows.Forms.MenuItem
    Me.MenuItem43 = New System.Windows.Forms.MenuItem
    Me.MenuItem44 = New System.Windows.Forms.MenuItem
    Me.MenuItem45 = New System.Windows.Forms.MenuItem
    Me.MenuItem46 = New System.Windows.Forms.MenuItem
    Me.MenuItem47 = New System.Windows.Forms.MenuItem
    Me.MenuItem48 = New System.Windows.Forms.MenuItem
    Me.MenuItem49 = New System.Windows.Forms.MenuItem
    Me.MenuItem50 = New System.Windows.Forms.MenuItem
    Me.MenuItem51 = New System.Windows.Forms.MenuItem
    Me.MenuItem52 = New System.Windows.Forms.MenuItem
    Me.MenuItem53 = New System.Windows.Forms.MenuItem
    Me.MenuItem54 = New System.Windows.Forms.MenuItem
    Me.MenuItem55 = New System.Windows.Forms.MenuItem
    Me.MenuItem56 = New System.Windows.Forms.MenuItem
    Me.MenuItem57 = New System.Windows.Forms.MenuItem
    Me.MenuItem58 = New System.Windows.Forms.MenuItem
    Me.MenuItem59 = New System.Windows.Forms.MenuItem
    Me.MenuItem60 = New System.Windows.Forms.MenuItem
    Me.MenuItem61 = New System.Windows.Forms.MenuItem
    Me.MenuItem62 = New System.Windows.Forms.MenuItem
    Me.MenuItem63 = New System.Windows.Forms.MenuItem
    Me.MenuItem64 = New System.Windows.Forms.MenuItem
    Me.MenuItem65 = New System.Windows.Forms.MenuItem
    Me.MenuItem66 = New System.Windows.Forms.MenuItem
    Me.MenuItem67 = New System.Windows.Forms.MenuItem
    Me.MenuItem68 = New System.Windows.Forms.MenuItem
    Me.MenuItem69 = New System.Windows.Forms.MenuItem
    Me.MenuItem70 = New System.Windows.Forms.MenuItem
    Me.SuspendLayout()
    '
    'BulkZ
    '
    Me.BulkZ.BackColor = System.Drawing.Color.Silver
    Me.BulkZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BulkZ.Location = New System.Drawing.Point(128, 10)
    Me.BulkZ.Name = "BulkZ"
    Me.BulkZ.Size = New System.Drawing.Size(85, 232)
    Me.BulkZ.TabIndex = 1
    Me.BulkZ.Text = "TU-3 #3"
    Me.BulkZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BulkY
    '
    Me.BulkY.BackColor = System.Drawing.Color.Silver
    Me.BulkY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BulkY.Location = New System.Drawing.Point(15, 10)
    Me.BulkY.Name = "BulkY"
    Me.BulkY.Size = New System.Drawing.Size(85, 232)
    Me.BulkY.TabIndex = 0
    Me.BulkY.Text = "TU-3 #2"
    Me.BulkY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmTSI
    '
    Me.cmTSI.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ResetVt, Me.EditTsi, Me.MenuItem3, Me.ClearTable})
    '
    'ResetVt
    '
    Me.ResetVt.Index = 0
    Me.ResetVt.Text = "Reset TU-1"
    '
    'EditTsi
    '
    Me.EditTsi.Index = 1
    Me.EditTsi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Vc1, Me.Vc2, Me.Vc3})
    Me.EditTsi.Text = "TSI"
    '
    'Vc1
    '
    Me.Vc1.Index = 0
    Me.Vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23, Me.MenuItem24, Me.MenuItem25, Me.MenuItem26, Me.MenuItem27, Me.MenuItem28})
    Me.Vc1.Text = "TUG-3#1"
    '
    'MenuItem6
    '
    Me.MenuItem6.Index = 0
    Me.MenuItem6.Text = "Timeslot 1"
    '
    'MenuItem7
    '
    Me.MenuItem7.Index = 1
    Me.MenuItem7.Text = "Timeslot 4"
    '
    'MenuItem8
    '
    Me.MenuItem8.Index = 2
    Me.MenuItem8.Text = "Timeslot 7"
    '
    'MenuItem11
    '
    Me.MenuItem11.Index = 3
    Me.MenuItem11.Text = "Timeslot 10"
    '
    'MenuItem12
    '
    Me.MenuItem12.Index = 4
    Me.MenuItem12.Text = "Timeslot 13"
    '
    'MenuItem13
    '
    Me.MenuItem13.Index = 5
    Me.MenuItem13.Text = "Timeslot 16"
    '
    'MenuItem14
    '
    Me.MenuItem14.Index = 6
    Me.MenuItem14.Text = "Timeslot 19"
    '
    'MenuItem15
    '
    Me.MenuItem15.Index = 7
    Me.MenuItem15.Text = "Timeslot 22"
    '
    'MenuItem16
    '
    Me.MenuItem16.Index = 8
    Me.MenuItem16.Text = "Timeslot 25"
    '
    'MenuItem17
    '
    Me.MenuItem17.Index = 9
    Me.MenuItem17.Text = "Timeslot 28"
    '
    'MenuItem18
    '
    Me.MenuItem18.Index = 10
    Me.MenuItem18.Text = "Timeslot 31"
    '
    'MenuItem19
    '
    Me.MenuItem19.Index = 11
    Me.MenuItem19.Text = "Timeslot 34"
    '
    'MenuItem20
    '
    Me.MenuItem20.Index = 12
    Me.MenuItem20.Text = "Timeslot 37"
    '
    'MenuItem21
    '
    Me.MenuItem21.Index = 13
    Me.MenuItem21.Text = "Timeslot 40"
    '
    'MenuItem22
    '
    Me.MenuItem22.Index = 14
    Me.MenuItem22.Text = "Timeslot 43"
    '
    'MenuItem23
    '
    Me.MenuItem23.Index = 15
    Me.MenuItem23.Text = "Timeslot 46"
    '
    'MenuItem24
    '
    Me.MenuItem24.Index = 16
    Me.MenuItem24.Text = "Timeslot 49"
    '
    'MenuItem25
    '
    Me.MenuItem25.Index = 17
    Me.MenuItem25.Text = "Timeslot 52"
    '
    'MenuItem26
    '
    Me.MenuItem26.Index = 18
    Me.MenuItem26.Text = "Timeslot 55"
    '
    'MenuItem27
    '
    Me.MenuItem27.Index = 19
    Me.MenuItem27.Text = "Timeslot 58"
    '
    'MenuItem28
    '
    Me.MenuItem28.Index = 20
    Me.MenuItem28.Text = "Timeslot 61"
    '
    'Vc2
    '
    Me.Vc2.Index = 1
    Me.Vc2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem29, Me.MenuItem30, Me.MenuItem31, Me.MenuItem32, Me.MenuItem33, Me.MenuItem34, Me.MenuItem35, Me.MenuItem36, Me.MenuItem37, Me.MenuItem38, Me.MenuItem39, Me.MenuItem40, Me.MenuItem41, Me.MenuItem42, Me.MenuItem43, Me.MenuItem44, Me.MenuItem45, Me.MenuItem46, Me.MenuItem47, Me.MenuItem48, Me.MenuItem49})
    Me.Vc2.Text = "TUG-3#2"
    '
    'MenuItem29
    '
    Me.MenuItem29.Index = 0
    Me.MenuItem29.Text = "Timeslot 2"
    '
    'MenuItem30
    '
    Me.MenuItem30.Index = 1
    Me.MenuItem30.Text = "Timeslot 5"
    '
    'MenuItem31
    '
    Me.MenuItem31.Index = 2
    Me.MenuItem31.Text = "Timeslot 8"
    '
    'Vc3
    '
    Me.Vc3.Index = 2
    Me.Vc3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem50, Me.MenuItem51, Me.MenuItem52, Me.MenuItem53, Me.MenuItem54, Me.MenuItem55, Me.MenuItem56, Me.MenuItem57, Me.MenuItem58, Me.MenuItem59, Me.MenuItem60, Me.MenuItem61, Me.MenuItem62, Me.MenuItem63, Me.MenuItem64, Me.MenuItem65, Me.MenuItem66, Me.MenuItem67, Me.MenuItem68, Me.MenuItem69, Me.MenuItem70})
    Me.Vc3.Text = "TUG-3#3"
    '
    'MenuItem3
    '
    Me.MenuItem3.Index = 2
    Me.MenuItem3.Text = "-"
    '
    'ClearTable
    '
    Me.ClearTable.Index = 3
    Me.ClearTable.Text = "Reset All TU-1s"
    '
    'MenuItem32
    '
    Me.MenuItem32.Index = 3
    Me.MenuItem32.Text = "Timeslot 11"
    '
    'MenuItem33
    '
    Me.MenuItem33.Index = 4
    Me.MenuItem33.Text = "Timeslot 14"
    '
    'MenuItem34
    '
    Me.MenuItem34.Index = 5
    Me.MenuItem34.Text = "Timeslot 17"
    '
    'MenuItem35
    '
    Me.MenuItem35.Index = 6
    Me.MenuItem35.Text = "Timeslot 20"
    '
    'MenuItem36
    '
    Me.MenuItem36.Index = 7
    Me.MenuItem36.Text = "Timeslot 23"
    '
    'MenuItem37
    '
    Me.MenuItem37.Index = 8
    Me.MenuItem37.Text = "Timeslot 26"
    '
    'MenuItem38
    '
    Me.MenuItem38.Index = 9
    Me.MenuItem38.Text = "Timeslot 29"
    '
    'MenuItem39
    '
    Me.MenuItem39.Index = 10
    Me.MenuItem39.Text = "Timeslot 32"
    '
    'MenuItem40
    '
    Me.MenuItem40.Index = 11
    Me.MenuItem40.Text = "Timeslot 35"
    '
    'MenuItem41
    '
    Me.MenuItem41.Index = 12
    Me.MenuItem41.Text = "Timeslot 38"
    '
    'MenuItem42
    '
    Me.MenuItem42.Index = 13
    Me.MenuItem42.Text = "Timeslot 41"
    '
    'MenuItem43
    '
    Me.MenuItem43.Index = 14
    Me.MenuItem43.Text = "Timeslot 44"
    '
    'MenuItem44
    '
    Me.MenuItem44.Index = 15
    Me.MenuItem44.Text = "Timeslot 47"
    '
    'MenuItem45
    '
    Me.MenuItem45.Index = 16
    Me.MenuItem45.Text = "Timeslot 50"
    '
    'MenuItem46
    '
    Me.MenuItem46.Index = 17
    Me.MenuItem46.Text = "Timeslot 53"
    '
    'MenuItem47
    '
    Me.MenuItem47.Index = 18
    Me.MenuItem47.Text = "Timeslot 56"
    '
    'MenuItem48
    '
    Me.MenuItem48.Index = 19
    Me.MenuItem48.Text = "Timeslot 59"
    '
    'MenuItem49
    '
    Me.MenuItem49.Index = 20
    Me.MenuItem49.Text = "Timeslot 62"
    '
    'MenuItem50
    '
    Me.MenuItem50.Index = 0
    Me.MenuItem50.Text = "Timeslot 3"
    '
    'MenuItem51
    '
    Me.MenuItem51.Index = 1
    Me.MenuItem51.Text = "Timeslot 6"
    '
    'MenuItem52
    '
    Me.MenuItem52.Index = 2
    Me.MenuItem52.Text = "Timeslot 9"
    '
    'MenuItem53
    '
    Me.MenuItem53.Index = 3
    Me.MenuItem53.Text = "Timeslot 12"
    '
    'MenuItem54
    '
    Me.MenuItem54.Index = 4
    Me.MenuItem54.Text = "Timeslot 15"
    '
    'MenuItem55
    '
    Me.MenuItem55.Index = 5
    Me.MenuItem55.Text = "Timeslot 18"
    '
    'MenuItem56
    '
    Me.MenuItem56.Index = 6
    Me.MenuItem56.Text = "Timeslot 21"
    '
    'MenuItem57
    '
    Me.MenuItem57.Index = 7
    Me.MenuItem57.Text = "Timeslot 24"
    '
    'MenuItem58
    '
    Me.MenuItem58.Index = 8
    Me.MenuItem58.Text = "Timeslot 27"
    '
    'MenuItem59
    '
    Me.MenuItem59.Index = 9
    Me.MenuItem59.Text = "Timeslot 30"
    '
    'MenuItem60
    '
    Me.MenuItem60.Index = 10
    Me.MenuItem60.Text = "Timeslot 33"
    '
    'MenuItem61
    '
    Me.MenuItem61.Index = 11
    Me.MenuItem61.Text = "Timeslot 36"
    '
    'MenuItem62
    '
    Me.MenuItem62.Index = 12
    Me.MenuItem62.Text = "Timeslot 39"
    '
    'MenuItem63
    '
    Me.MenuItem63.Index = 13
    Me.MenuItem63.Text = "Timeslot 42"
    '
    'MenuItem64
    '
    Me.MenuItem64.Index = 14
    Me.MenuItem64.Text = "Timeslot 45"
    '
    'MenuItem65
    '
    Me.MenuItem65.Index = 15
    Me.MenuItem65.Text = "Timeslot 48"
    '
    'MenuItem66
    '
    Me.MenuItem66.Index = 16
    Me.MenuItem66.Text = "Timeslot 51"
    '
    'MenuItem67
    '
    Me.MenuItem67.Index = 17
    Me.MenuItem67.Text = "Timeslot 54"
    '
    'MenuItem68
    '
    Me.MenuItem68.Index = 18
    Me.MenuItem68.Text = "Timeslot 57"
    '
    'MenuItem69
    '
    Me.MenuItem69.Index = 19
    Me.MenuItem69.Text = "Timeslot 60"
    '
    'MenuItem70
    '
    Me.MenuItem70.Index = 20
    Me.MenuItem70.Text = "Timeslot 63"
    '
    'valrevexTsiSTM1
    '
    Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BulkZ, Me.BulkY})
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "valrevexTsiSTM1"
    Me.Size = New System.Drawing.Size(434, 247)
    Me.ResumeLayout(False)

  End Sub

End Class
