Partial Class valrevexTsiOC3
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents BulkY As System.Windows.Forms.Label
    Friend WithEvents BulkZ As System.Windows.Forms.Label
    Friend WithEvents cmTSI As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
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
    Friend WithEvents EditTsi As System.Windows.Forms.MenuItem
    Friend WithEvents vc1 As System.Windows.Forms.MenuItem
    Friend WithEvents ResetVt As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BulkY = New System.Windows.Forms.Label
        Me.BulkZ = New System.Windows.Forms.Label
        Me.cmTSI = New System.Windows.Forms.ContextMenu
        Me.ResetVt = New System.Windows.Forms.MenuItem
        Me.EditTsi = New System.Windows.Forms.MenuItem
        Me.vc1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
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
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.ClearTable = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'BulkY
        '
        Me.BulkY.BackColor = System.Drawing.Color.Silver
        Me.BulkY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkY.Location = New System.Drawing.Point(12, 13)
        Me.BulkY.Name = "BulkY"
        Me.BulkY.Size = New System.Drawing.Size(88, 309)
        Me.BulkY.TabIndex = 0
        Me.BulkY.Text = "STS-1 SPE #2"
        Me.BulkY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkZ
        '
        Me.BulkZ.BackColor = System.Drawing.Color.Silver
        Me.BulkZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkZ.Location = New System.Drawing.Point(120, 13)
        Me.BulkZ.Name = "BulkZ"
        Me.BulkZ.Size = New System.Drawing.Size(88, 309)
        Me.BulkZ.TabIndex = 1
        Me.BulkZ.Text = "STS-1 SPE #3"
        Me.BulkZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmTSI
        '
        Me.cmTSI.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ResetVt, Me.EditTsi, Me.MenuItem32, Me.ClearTable})
        '
        'ResetVt
        '
        Me.ResetVt.Index = 0
        Me.ResetVt.Text = "Reset VT"
        '
        'EditTsi
        '
        Me.EditTsi.Index = 1
        Me.EditTsi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.EditTsi.Text = "TSI"
        '
        'vc1
        '
        Me.vc1.Index = 0
        Me.vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem9, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23, Me.MenuItem24, Me.MenuItem25, Me.MenuItem26, Me.MenuItem27, Me.MenuItem28, Me.MenuItem29, Me.MenuItem30, Me.MenuItem31})
        Me.vc1.Text = "STS-1#1"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "VT#1"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "VT#2"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.Text = "VT#3"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Text = "VT#4"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 4
        Me.MenuItem8.Text = "VT#5"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 5
        Me.MenuItem9.Text = "VT#6"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 6
        Me.MenuItem10.Text = "VT#7"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 7
        Me.MenuItem11.Text = "VT#8"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 8
        Me.MenuItem12.Text = "VT#9"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 9
        Me.MenuItem13.Text = "VT#10"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 10
        Me.MenuItem14.Text = "VT#11"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 11
        Me.MenuItem15.Text = "VT#12"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 12
        Me.MenuItem16.Text = "VT#13"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 13
        Me.MenuItem17.Text = "VT#14"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 14
        Me.MenuItem18.Text = "VT#15"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 15
        Me.MenuItem19.Text = "VT#16"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 16
        Me.MenuItem20.Text = "VT#17"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 17
        Me.MenuItem21.Text = "VT#18"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 18
        Me.MenuItem22.Text = "VT#19"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 19
        Me.MenuItem23.Text = "VT#20"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 20
        Me.MenuItem24.Text = "VT#21"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 21
        Me.MenuItem25.Text = "VT#22"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 22
        Me.MenuItem26.Text = "VT#23"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 23
        Me.MenuItem27.Text = "VT#24"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 24
        Me.MenuItem28.Text = "VT#25"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 25
        Me.MenuItem29.Text = "VT#26"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 26
        Me.MenuItem30.Text = "VT#27"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 27
        Me.MenuItem31.Text = "VT#28"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 2
        Me.MenuItem32.Text = "-"
        '
        'ClearTable
        '
        Me.ClearTable.Index = 3
        Me.ClearTable.Text = "Reset All VTs"
        '
        'valrevexTsiOC3
        '
        Me.Controls.Add(Me.BulkZ)
        Me.Controls.Add(Me.BulkY)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiOC3"
        Me.Size = New System.Drawing.Size(371, 328)
        Me.ResumeLayout(False)

    End Sub
End Class
