Partial Class valrevexQTraffLost
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblP0m As System.Windows.Forms.Label
    Friend WithEvents lblP0p As System.Windows.Forms.Label
    Friend WithEvents lblP1m As System.Windows.Forms.Label
    Friend WithEvents lblP1p As System.Windows.Forms.Label
    Friend WithEvents lblP2m As System.Windows.Forms.Label
    Friend WithEvents lblP2p As System.Windows.Forms.Label
    Friend WithEvents lblP3m As System.Windows.Forms.Label
    Friend WithEvents lblP3p As System.Windows.Forms.Label
    Friend WithEvents lblP4m As System.Windows.Forms.Label
    Friend WithEvents lblP4p As System.Windows.Forms.Label
    Friend WithEvents lblP5m As System.Windows.Forms.Label
    Friend WithEvents lblP5p As System.Windows.Forms.Label
    Friend WithEvents lblP6m As System.Windows.Forms.Label
    Friend WithEvents lblP6p As System.Windows.Forms.Label
    Friend WithEvents lblP7m As System.Windows.Forms.Label
    Friend WithEvents lblP7p As System.Windows.Forms.Label

    Friend WithEvents lblLineLeftLost As System.Windows.Forms.Label
    Friend WithEvents lblLineRightLost As System.Windows.Forms.Label
    Friend WithEvents lblDropLost As System.Windows.Forms.Label

    'Control initialization code
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblP0m = New System.Windows.Forms.Label()
        Me.lblP0p = New System.Windows.Forms.Label()
        Me.lblP1m = New System.Windows.Forms.Label()
        Me.lblP1p = New System.Windows.Forms.Label()
        Me.lblP2m = New System.Windows.Forms.Label()
        Me.lblP2p = New System.Windows.Forms.Label()
        Me.lblP3m = New System.Windows.Forms.Label()
        Me.lblP3p = New System.Windows.Forms.Label()
        Me.lblP4m = New System.Windows.Forms.Label()
        Me.lblP4p = New System.Windows.Forms.Label()
        Me.lblP5m = New System.Windows.Forms.Label()
        Me.lblP5p = New System.Windows.Forms.Label()
        Me.lblP6m = New System.Windows.Forms.Label()
        Me.lblP6p = New System.Windows.Forms.Label()
        Me.lblP7m = New System.Windows.Forms.Label()
        Me.lblP7p = New System.Windows.Forms.Label()
        Me.lblLineLeftLost = New System.Windows.Forms.Label()
        Me.lblLineRightLost = New System.Windows.Forms.Label()
        Me.lblDropLost = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(98, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(300, 15)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Frame counts for egress queues"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(298, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 15)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "FPGA Drop Port"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(198, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 15)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Right Line Port"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(98, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 15)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "Left Line Port"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 15)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Priority Queue"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP0m
        '
        Me.lblP0m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP0m.Location = New System.Drawing.Point(2, 272)
        Me.lblP0m.Name = "lblP0m"
        Me.lblP0m.Size = New System.Drawing.Size(80, 15)
        Me.lblP0m.TabIndex = 85
        Me.lblP0m.Text = "0- (Lowest)"
        Me.lblP0m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP0p
        '
        Me.lblP0p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP0p.Location = New System.Drawing.Point(2, 257)
        Me.lblP0p.Name = "lblP0p"
        Me.lblP0p.Size = New System.Drawing.Size(80, 15)
        Me.lblP0p.TabIndex = 84
        Me.lblP0p.Text = "0+"
        Me.lblP0p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP1m
        '
        Me.lblP1m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1m.Location = New System.Drawing.Point(2, 242)
        Me.lblP1m.Name = "lblP1m"
        Me.lblP1m.Size = New System.Drawing.Size(80, 15)
        Me.lblP1m.TabIndex = 83
        Me.lblP1m.Text = "1-"
        Me.lblP1m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP1p
        '
        Me.lblP1p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1p.Location = New System.Drawing.Point(2, 227)
        Me.lblP1p.Name = "lblP1p"
        Me.lblP1p.Size = New System.Drawing.Size(80, 15)
        Me.lblP1p.TabIndex = 82
        Me.lblP1p.Text = "1+"
        Me.lblP1p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP2m
        '
        Me.lblP2m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2m.Location = New System.Drawing.Point(2, 212)
        Me.lblP2m.Name = "lblP2m"
        Me.lblP2m.Size = New System.Drawing.Size(80, 15)
        Me.lblP2m.TabIndex = 81
        Me.lblP2m.Text = "2-"
        Me.lblP2m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP2p
        '
        Me.lblP2p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2p.Location = New System.Drawing.Point(2, 197)
        Me.lblP2p.Name = "lblP2p"
        Me.lblP2p.Size = New System.Drawing.Size(80, 15)
        Me.lblP2p.TabIndex = 80
        Me.lblP2p.Text = "2+"
        Me.lblP2p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP3m
        '
        Me.lblP3m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3m.Location = New System.Drawing.Point(2, 182)
        Me.lblP3m.Name = "lblP3m"
        Me.lblP3m.Size = New System.Drawing.Size(80, 15)
        Me.lblP3m.TabIndex = 79
        Me.lblP3m.Text = "3-"
        Me.lblP3m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP3p
        '
        Me.lblP3p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3p.Location = New System.Drawing.Point(2, 167)
        Me.lblP3p.Name = "lblP3p"
        Me.lblP3p.Size = New System.Drawing.Size(80, 15)
        Me.lblP3p.TabIndex = 78
        Me.lblP3p.Text = "3+"
        Me.lblP3p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP4m
        '
        Me.lblP4m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4m.Location = New System.Drawing.Point(2, 152)
        Me.lblP4m.Name = "lblP4m"
        Me.lblP4m.Size = New System.Drawing.Size(80, 15)
        Me.lblP4m.TabIndex = 77
        Me.lblP4m.Text = "4-"
        Me.lblP4m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP4p
        '
        Me.lblP4p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4p.Location = New System.Drawing.Point(2, 137)
        Me.lblP4p.Name = "lblP4p"
        Me.lblP4p.Size = New System.Drawing.Size(80, 15)
        Me.lblP4p.TabIndex = 76
        Me.lblP4p.Text = "4+"
        Me.lblP4p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP5m
        '
        Me.lblP5m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5m.Location = New System.Drawing.Point(2, 122)
        Me.lblP5m.Name = "lblP5m"
        Me.lblP5m.Size = New System.Drawing.Size(80, 15)
        Me.lblP5m.TabIndex = 75
        Me.lblP5m.Text = "5-"
        Me.lblP5m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP5p
        '
        Me.lblP5p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5p.Location = New System.Drawing.Point(2, 107)
        Me.lblP5p.Name = "lblP5p"
        Me.lblP5p.Size = New System.Drawing.Size(80, 15)
        Me.lblP5p.TabIndex = 74
        Me.lblP5p.Text = "5+"
        Me.lblP5p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP6m
        '
        Me.lblP6m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6m.Location = New System.Drawing.Point(2, 92)
        Me.lblP6m.Name = "lblP6m"
        Me.lblP6m.Size = New System.Drawing.Size(80, 15)
        Me.lblP6m.TabIndex = 73
        Me.lblP6m.Text = "6-"
        Me.lblP6m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP6p
        '
        Me.lblP6p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6p.Location = New System.Drawing.Point(2, 77)
        Me.lblP6p.Name = "lblP6p"
        Me.lblP6p.Size = New System.Drawing.Size(80, 15)
        Me.lblP6p.TabIndex = 72
        Me.lblP6p.Text = "6+"
        Me.lblP6p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP7m
        '
        Me.lblP7m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP7m.Location = New System.Drawing.Point(2, 62)
        Me.lblP7m.Name = "lblP7m"
        Me.lblP7m.Size = New System.Drawing.Size(80, 15)
        Me.lblP7m.TabIndex = 71
        Me.lblP7m.Text = "7-"
        Me.lblP7m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP7p
        '
        Me.lblP7p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP7p.Location = New System.Drawing.Point(2, 47)
        Me.lblP7p.Name = "lblP7p"
        Me.lblP7p.Size = New System.Drawing.Size(80, 15)
        Me.lblP7p.TabIndex = 70
        Me.lblP7p.Text = "7+ (Highest)"
        Me.lblP7p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLineLeftLost
        '
        Me.lblLineLeftLost.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineLeftLost.Location = New System.Drawing.Point(98, 32)
        Me.lblLineLeftLost.Name = "lblLineLeftLost"
        Me.lblLineLeftLost.Size = New System.Drawing.Size(100, 15)
        Me.lblLineLeftLost.TabIndex = 52
        Me.lblLineLeftLost.Text = "Discarded"
        Me.lblLineLeftLost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineRightLost
        '
        Me.lblLineRightLost.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineRightLost.Location = New System.Drawing.Point(198, 32)
        Me.lblLineRightLost.Name = "lblLineRightLost"
        Me.lblLineRightLost.Size = New System.Drawing.Size(100, 15)
        Me.lblLineRightLost.TabIndex = 53
        Me.lblLineRightLost.Text = "Discarded"
        Me.lblLineRightLost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDropLost
        '
        Me.lblDropLost.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDropLost.Location = New System.Drawing.Point(298, 32)
        Me.lblDropLost.Name = "lblDropLost"
        Me.lblDropLost.Size = New System.Drawing.Size(100, 15)
        Me.lblDropLost.TabIndex = 54
        Me.lblDropLost.Text = "Discarded"
        Me.lblDropLost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexQTraffLost
        '
        Me.Controls.Add(Me.lblDropLost)
        Me.Controls.Add(Me.lblLineRightLost)
        Me.Controls.Add(Me.lblLineLeftLost)
        Me.Controls.Add(Me.lblP0m)
        Me.Controls.Add(Me.lblP0p)
        Me.Controls.Add(Me.lblP1m)
        Me.Controls.Add(Me.lblP1p)
        Me.Controls.Add(Me.lblP2m)
        Me.Controls.Add(Me.lblP2p)
        Me.Controls.Add(Me.lblP3m)
        Me.Controls.Add(Me.lblP3p)
        Me.Controls.Add(Me.lblP4m)
        Me.Controls.Add(Me.lblP4p)
        Me.Controls.Add(Me.lblP5m)
        Me.Controls.Add(Me.lblP5p)
        Me.Controls.Add(Me.lblP6m)
        Me.Controls.Add(Me.lblP6p)
        Me.Controls.Add(Me.lblP7m)
        Me.Controls.Add(Me.lblP7p)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label28)
        Me.Name = "valrevexQTraffLost"
        Me.Size = New System.Drawing.Size(400, 290)
        Me.ResumeLayout(False)

    End Sub
End Class
