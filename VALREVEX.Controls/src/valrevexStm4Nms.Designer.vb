Partial Class valrevexStm4Nms
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
            If Not cmNms Is Nothing Then
                cmNms.Dispose()
                cmNms = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents nmsMode As System.Windows.Forms.Label
    Friend WithEvents cmNms As System.Windows.Forms.ContextMenu
    Friend WithEvents SohMode As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4Mode As System.Windows.Forms.MenuItem
    Friend WithEvents Tu12Mode As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4Vc41 As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4Vc42 As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4Vc43 As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4Vc44 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu1 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu2 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu3 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu4 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu5 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu6 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu7 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu8 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu9 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu10 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu11 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu12 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu13 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu14 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu15 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu16 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu17 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu18 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu19 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu20 As System.Windows.Forms.MenuItem
    Friend WithEvents TuVc41Tug31Tu21 As System.Windows.Forms.MenuItem
    Friend WithEvents lblNmsMode As System.Windows.Forms.Label
    Friend WithEvents TuAssigned As CheckBoxColored

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.nmsMode = New System.Windows.Forms.Label
        Me.cmNms = New System.Windows.Forms.ContextMenu
        Me.SohMode = New System.Windows.Forms.MenuItem
        Me.Vc4Mode = New System.Windows.Forms.MenuItem
        Me.Vc4Vc41 = New System.Windows.Forms.MenuItem
        Me.Vc4Vc42 = New System.Windows.Forms.MenuItem
        Me.Vc4Vc43 = New System.Windows.Forms.MenuItem
        Me.Vc4Vc44 = New System.Windows.Forms.MenuItem
        Me.Tu12Mode = New System.Windows.Forms.MenuItem
        Me.TuVc41 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu1 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu2 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu3 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu4 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu5 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu6 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu7 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu8 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu9 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu10 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu11 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu12 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu13 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu14 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu15 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu16 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu17 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu18 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu19 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu20 = New System.Windows.Forms.MenuItem
        Me.TuVc41Tug31Tu21 = New System.Windows.Forms.MenuItem
        Me.lblNmsMode = New System.Windows.Forms.Label
        Me.TuAssigned = New CheckBoxColored
        Me.SuspendLayout()
        '
        'nmsMode
        '
        Me.nmsMode.BackColor = System.Drawing.SystemColors.Window
        Me.nmsMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nmsMode.ContextMenu = Me.cmNms
        Me.nmsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmsMode.Location = New System.Drawing.Point(84, 4)
        Me.nmsMode.Name = "nmsMode"
        Me.nmsMode.Size = New System.Drawing.Size(180, 21)
        Me.nmsMode.TabIndex = 1
        Me.nmsMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmNms
        '
        Me.cmNms.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SohMode, Me.Vc4Mode, Me.Tu12Mode})
        '
        'SohMode
        '
        Me.SohMode.Index = 0
        Me.SohMode.Text = "SOH"
        '
        'Vc4Mode
        '
        Me.Vc4Mode.Index = 1
        Me.Vc4Mode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Vc4Vc41, Me.Vc4Vc42, Me.Vc4Vc43, Me.Vc4Vc44})
        Me.Vc4Mode.Text = "VC-4"
        '
        'Vc4Vc41
        '
        Me.Vc4Vc41.Index = 0
        Me.Vc4Vc41.Text = "VC-4#1"
        '
        'Vc4Vc42
        '
        Me.Vc4Vc42.Index = 1
        Me.Vc4Vc42.Text = "VC-4#2"
        Me.Vc4Vc42.Visible = False
        '
        'Vc4Vc43
        '
        Me.Vc4Vc43.Index = 2
        Me.Vc4Vc43.Text = "VC-4#3"
        Me.Vc4Vc43.Visible = False
        '
        'Vc4Vc44
        '
        Me.Vc4Vc44.Index = 3
        Me.Vc4Vc44.Text = "VC-4#4"
        Me.Vc4Vc44.Visible = False
        '
        'Tu12Mode
        '
        Me.Tu12Mode.Index = 2
        Me.Tu12Mode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.TuVc41})
        Me.Tu12Mode.Text = "TU-12"
        '
        'TuVc41
        '
        Me.TuVc41.Index = 0
        Me.TuVc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.TuVc41Tug31})
        Me.TuVc41.Text = "VC-4#1"
        '
        'TuVc41Tug31
        '
        Me.TuVc41Tug31.Index = 0
        Me.TuVc41Tug31.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.TuVc41Tug31Tu1, Me.TuVc41Tug31Tu2, Me.TuVc41Tug31Tu3, Me.TuVc41Tug31Tu4, Me.TuVc41Tug31Tu5, Me.TuVc41Tug31Tu6, Me.TuVc41Tug31Tu7, Me.TuVc41Tug31Tu8, Me.TuVc41Tug31Tu9, Me.TuVc41Tug31Tu10, Me.TuVc41Tug31Tu11, Me.TuVc41Tug31Tu12, Me.TuVc41Tug31Tu13, Me.TuVc41Tug31Tu14, Me.TuVc41Tug31Tu15, Me.TuVc41Tug31Tu16, Me.TuVc41Tug31Tu17, Me.TuVc41Tug31Tu18, Me.TuVc41Tug31Tu19, Me.TuVc41Tug31Tu20, Me.TuVc41Tug31Tu21})
        Me.TuVc41Tug31.Text = "TUG-3#1"
        '
        'TuVc41Tug31Tu1
        '
        Me.TuVc41Tug31Tu1.Index = 0
        Me.TuVc41Tug31Tu1.Text = "TU-12#1"
        '
        'TuVc41Tug31Tu2
        '
        Me.TuVc41Tug31Tu2.Index = 1
        Me.TuVc41Tug31Tu2.Text = "TU-12#2"
        '
        'TuVc41Tug31Tu3
        '
        Me.TuVc41Tug31Tu3.Index = 2
        Me.TuVc41Tug31Tu3.Text = "TU-12#3"
        '
        'TuVc41Tug31Tu4
        '
        Me.TuVc41Tug31Tu4.Index = 3
        Me.TuVc41Tug31Tu4.Text = "TU-12#4"
        '
        'TuVc41Tug31Tu5
        '
        Me.TuVc41Tug31Tu5.Index = 4
        Me.TuVc41Tug31Tu5.Text = "TU-12#5"
        '
        'TuVc41Tug31Tu6
        '
        Me.TuVc41Tug31Tu6.Index = 5
        Me.TuVc41Tug31Tu6.Text = "TU-12#6"
        '
        'TuVc41Tug31Tu7
        '
        Me.TuVc41Tug31Tu7.Index = 6
        Me.TuVc41Tug31Tu7.Text = "TU-12#7"
        '
        'TuVc41Tug31Tu8
        '
        Me.TuVc41Tug31Tu8.Index = 7
        Me.TuVc41Tug31Tu8.Text = "TU-12#8"
        '
        'TuVc41Tug31Tu9
        '
        Me.TuVc41Tug31Tu9.Index = 8
        Me.TuVc41Tug31Tu9.Text = "TU-12#9"
        '
        'TuVc41Tug31Tu10
        '
        Me.TuVc41Tug31Tu10.Index = 9
        Me.TuVc41Tug31Tu10.Text = "TU-12#10"
        '
        'TuVc41Tug31Tu11
        '
        Me.TuVc41Tug31Tu11.Index = 10
        Me.TuVc41Tug31Tu11.Text = "TU-12#11"
        '
        'TuVc41Tug31Tu12
        '
        Me.TuVc41Tug31Tu12.Index = 11
        Me.TuVc41Tug31Tu12.Text = "TU-12#12"
        '
        'TuVc41Tug31Tu13
        '
        Me.TuVc41Tug31Tu13.Index = 12
        Me.TuVc41Tug31Tu13.Text = "TU-12#13"
        '
        'TuVc41Tug31Tu14
        '
        Me.TuVc41Tug31Tu14.Index = 13
        Me.TuVc41Tug31Tu14.Text = "TU-12#14"
        '
        'TuVc41Tug31Tu15
        '
        Me.TuVc41Tug31Tu15.Index = 14
        Me.TuVc41Tug31Tu15.Text = "TU-12#15"
        '
        'TuVc41Tug31Tu16
        '
        Me.TuVc41Tug31Tu16.Index = 15
        Me.TuVc41Tug31Tu16.Text = "TU-12#16"
        '
        'TuVc41Tug31Tu17
        '
        Me.TuVc41Tug31Tu17.Index = 16
        Me.TuVc41Tug31Tu17.Text = "TU-12#17"
        '
        'TuVc41Tug31Tu18
        '
        Me.TuVc41Tug31Tu18.Index = 17
        Me.TuVc41Tug31Tu18.Text = "TU-12#18"
        '
        'TuVc41Tug31Tu19
        '
        Me.TuVc41Tug31Tu19.Index = 18
        Me.TuVc41Tug31Tu19.Text = "TU-12#19"
        '
        'TuVc41Tug31Tu20
        '
        Me.TuVc41Tug31Tu20.Index = 19
        Me.TuVc41Tug31Tu20.Text = "TU-12#20"
        '
        'TuVc41Tug31Tu21
        '
        Me.TuVc41Tug31Tu21.Index = 20
        Me.TuVc41Tug31Tu21.Text = "TU-12#21"
        '
        'lblNmsMode
        '
        Me.lblNmsMode.BackColor = System.Drawing.Color.Transparent
        Me.lblNmsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNmsMode.Location = New System.Drawing.Point(4, 4)
        Me.lblNmsMode.Name = "lblNmsMode"
        Me.lblNmsMode.Size = New System.Drawing.Size(78, 21)
        Me.lblNmsMode.TabIndex = 2
        Me.lblNmsMode.Text = "NMS location"
        Me.lblNmsMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TuAssigned
        '
        Me.TuAssigned.BackColor = System.Drawing.SystemColors.Control
        Me.TuAssigned.CheckBoxColor = System.Drawing.Color.White
        Me.TuAssigned.CustomBackColor = System.Drawing.SystemColors.Control
        Me.TuAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuAssigned.Location = New System.Drawing.Point(84, 27)
        Me.TuAssigned.Name = "TuAssigned"
        Me.TuAssigned.Size = New System.Drawing.Size(100, 20)
        Me.TuAssigned.TabIndex = 4
        Me.TuAssigned.Text = "TU-12 Assigned"
        Me.TuAssigned.Visible = False
        '
        'valrevexStm4Nms
        '
        Me.Controls.Add(Me.TuAssigned)
        Me.Controls.Add(Me.nmsMode)
        Me.Controls.Add(Me.lblNmsMode)
        Me.Name = "valrevexStm4Nms"
        Me.Size = New System.Drawing.Size(268, 50)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
