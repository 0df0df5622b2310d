<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexGbeStats
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.pnlJvtData = New System.Windows.Forms.Panel()
        Me.grbStatsOut = New System.Windows.Forms.GroupBox()
        Me.OctetsOut = New System.Windows.Forms.Label()
        Me.OctetMaxOut = New System.Windows.Forms.Label()
        Me.Octet1023Out = New System.Windows.Forms.Label()
        Me.Octet511Out = New System.Windows.Forms.Label()
        Me.Octet255Out = New System.Windows.Forms.Label()
        Me.Octet127Out = New System.Windows.Forms.Label()
        Me.Octet64Out = New System.Windows.Forms.Label()
        Me.DiscardsOut = New System.Windows.Forms.Label()
        Me.MulticastOut = New System.Windows.Forms.Label()
        Me.BroadcastOut = New System.Windows.Forms.Label()
        Me.PktsOut = New System.Windows.Forms.Label()
        Me.lblDiscardOut = New System.Windows.Forms.Label()
        Me.lblMulticastOut = New System.Windows.Forms.Label()
        Me.lblBroadcastOut = New System.Windows.Forms.Label()
        Me.lblOctetMaxOut = New System.Windows.Forms.Label()
        Me.lblOctet1023Out = New System.Windows.Forms.Label()
        Me.lblOctet511Out = New System.Windows.Forms.Label()
        Me.lblOctet255Out = New System.Windows.Forms.Label()
        Me.lblOctet127Out = New System.Windows.Forms.Label()
        Me.lblOctetsOut = New System.Windows.Forms.Label()
        Me.lblOctet64Out = New System.Windows.Forms.Label()
        Me.lblPktsOut = New System.Windows.Forms.Label()
        Me.grbStatsIn = New System.Windows.Forms.GroupBox()
        Me.OctetsIn = New System.Windows.Forms.Label()
        Me.OctetMaxIn = New System.Windows.Forms.Label()
        Me.Octet1023In = New System.Windows.Forms.Label()
        Me.Octet511In = New System.Windows.Forms.Label()
        Me.Octet255In = New System.Windows.Forms.Label()
        Me.Octet127In = New System.Windows.Forms.Label()
        Me.Octet64In = New System.Windows.Forms.Label()
        Me.DiscardsIn = New System.Windows.Forms.Label()
        Me.MulticastIn = New System.Windows.Forms.Label()
        Me.BroadcastIn = New System.Windows.Forms.Label()
        Me.PktsIn = New System.Windows.Forms.Label()
        Me.lblDiscardIn = New System.Windows.Forms.Label()
        Me.lblMulticastIn = New System.Windows.Forms.Label()
        Me.lblBroadcastIn = New System.Windows.Forms.Label()
        Me.lblOctetMaxIn = New System.Windows.Forms.Label()
        Me.lblOctetIn1023 = New System.Windows.Forms.Label()
        Me.lblOctetIn511 = New System.Windows.Forms.Label()
        Me.lblOctetIn255 = New System.Windows.Forms.Label()
        Me.lblOctetIn127 = New System.Windows.Forms.Label()
        Me.lblOctetsIn = New System.Windows.Forms.Label()
        Me.lblOctet64In = New System.Windows.Forms.Label()
        Me.lblPktsIn = New System.Windows.Forms.Label()
        Me.grbFrameCounts = New System.Windows.Forms.GroupBox()
        Me.ExtCollisions = New System.Windows.Forms.Label()
        Me.LateCollisions = New System.Windows.Forms.Label()
        Me.Collisions = New System.Windows.Forms.Label()
        Me.Jabber = New System.Windows.Forms.Label()
        Me.AlignmentErrors = New System.Windows.Forms.Label()
        Me.Fragments = New System.Windows.Forms.Label()
        Me.FcsErrors = New System.Windows.Forms.Label()
        Me.ShortPkts = New System.Windows.Forms.Label()
        Me.LongPkts = New System.Windows.Forms.Label()
        Me.lblExcessiveCollisions = New System.Windows.Forms.Label()
        Me.lblLateCollisions = New System.Windows.Forms.Label()
        Me.lblCollisions = New System.Windows.Forms.Label()
        Me.lblJabber = New System.Windows.Forms.Label()
        Me.lblAlignmentErrors = New System.Windows.Forms.Label()
        Me.lblFragments = New System.Windows.Forms.Label()
        Me.lblCrcErrors = New System.Windows.Forms.Label()
        Me.lblShortFrames = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblLongPkts = New System.Windows.Forms.Label()
        Me.pnlJvtData.SuspendLayout()
        Me.grbStatsOut.SuspendLayout()
        Me.grbStatsIn.SuspendLayout()
        Me.grbFrameCounts.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlJvtData
        '
        Me.pnlJvtData.Controls.Add(Me.grbStatsOut)
        Me.pnlJvtData.Controls.Add(Me.grbStatsIn)
        Me.pnlJvtData.Controls.Add(Me.grbFrameCounts)
        Me.pnlJvtData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJvtData.Location = New System.Drawing.Point(0, 0)
        Me.pnlJvtData.Name = "pnlJvtData"
        Me.pnlJvtData.Size = New System.Drawing.Size(446, 372)
        Me.pnlJvtData.TabIndex = 0
        '
        'grbStatsOut
        '
        Me.grbStatsOut.Controls.Add(Me.OctetsOut)
        Me.grbStatsOut.Controls.Add(Me.OctetMaxOut)
        Me.grbStatsOut.Controls.Add(Me.Octet1023Out)
        Me.grbStatsOut.Controls.Add(Me.Octet511Out)
        Me.grbStatsOut.Controls.Add(Me.Octet255Out)
        Me.grbStatsOut.Controls.Add(Me.Octet127Out)
        Me.grbStatsOut.Controls.Add(Me.Octet64Out)
        Me.grbStatsOut.Controls.Add(Me.DiscardsOut)
        Me.grbStatsOut.Controls.Add(Me.MulticastOut)
        Me.grbStatsOut.Controls.Add(Me.BroadcastOut)
        Me.grbStatsOut.Controls.Add(Me.PktsOut)
        Me.grbStatsOut.Controls.Add(Me.lblDiscardOut)
        Me.grbStatsOut.Controls.Add(Me.lblMulticastOut)
        Me.grbStatsOut.Controls.Add(Me.lblBroadcastOut)
        Me.grbStatsOut.Controls.Add(Me.lblOctetMaxOut)
        Me.grbStatsOut.Controls.Add(Me.lblOctet1023Out)
        Me.grbStatsOut.Controls.Add(Me.lblOctet511Out)
        Me.grbStatsOut.Controls.Add(Me.lblOctet255Out)
        Me.grbStatsOut.Controls.Add(Me.lblOctet127Out)
        Me.grbStatsOut.Controls.Add(Me.lblOctetsOut)
        Me.grbStatsOut.Controls.Add(Me.lblOctet64Out)
        Me.grbStatsOut.Controls.Add(Me.lblPktsOut)
        Me.grbStatsOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsOut.Location = New System.Drawing.Point(223, 185)
        Me.grbStatsOut.Name = "grbStatsOut"
        Me.grbStatsOut.Size = New System.Drawing.Size(219, 184)
        Me.grbStatsOut.TabIndex = 3
        Me.grbStatsOut.TabStop = False
        Me.grbStatsOut.Text = "Output Frame Stats"
        '
        'OctetsOut
        '
        Me.OctetsOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetsOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetsOut.Location = New System.Drawing.Point(119, 164)
        Me.OctetsOut.Name = "OctetsOut"
        Me.OctetsOut.Size = New System.Drawing.Size(92, 15)
        Me.OctetsOut.TabIndex = 30
        Me.OctetsOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OctetMaxOut
        '
        Me.OctetMaxOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetMaxOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetMaxOut.Location = New System.Drawing.Point(119, 149)
        Me.OctetMaxOut.Name = "OctetMaxOut"
        Me.OctetMaxOut.Size = New System.Drawing.Size(92, 15)
        Me.OctetMaxOut.TabIndex = 29
        Me.OctetMaxOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet1023Out
        '
        Me.Octet1023Out.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet1023Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet1023Out.Location = New System.Drawing.Point(119, 134)
        Me.Octet1023Out.Name = "Octet1023Out"
        Me.Octet1023Out.Size = New System.Drawing.Size(92, 15)
        Me.Octet1023Out.TabIndex = 28
        Me.Octet1023Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet511Out
        '
        Me.Octet511Out.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet511Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet511Out.Location = New System.Drawing.Point(119, 119)
        Me.Octet511Out.Name = "Octet511Out"
        Me.Octet511Out.Size = New System.Drawing.Size(92, 15)
        Me.Octet511Out.TabIndex = 27
        Me.Octet511Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet255Out
        '
        Me.Octet255Out.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet255Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet255Out.Location = New System.Drawing.Point(119, 104)
        Me.Octet255Out.Name = "Octet255Out"
        Me.Octet255Out.Size = New System.Drawing.Size(92, 15)
        Me.Octet255Out.TabIndex = 26
        Me.Octet255Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet127Out
        '
        Me.Octet127Out.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet127Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet127Out.Location = New System.Drawing.Point(119, 89)
        Me.Octet127Out.Name = "Octet127Out"
        Me.Octet127Out.Size = New System.Drawing.Size(92, 15)
        Me.Octet127Out.TabIndex = 25
        Me.Octet127Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet64Out
        '
        Me.Octet64Out.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet64Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet64Out.Location = New System.Drawing.Point(119, 74)
        Me.Octet64Out.Name = "Octet64Out"
        Me.Octet64Out.Size = New System.Drawing.Size(92, 15)
        Me.Octet64Out.TabIndex = 24
        Me.Octet64Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscardsOut
        '
        Me.DiscardsOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscardsOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscardsOut.Location = New System.Drawing.Point(119, 59)
        Me.DiscardsOut.Name = "DiscardsOut"
        Me.DiscardsOut.Size = New System.Drawing.Size(92, 15)
        Me.DiscardsOut.TabIndex = 23
        Me.DiscardsOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MulticastOut
        '
        Me.MulticastOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MulticastOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MulticastOut.Location = New System.Drawing.Point(119, 44)
        Me.MulticastOut.Name = "MulticastOut"
        Me.MulticastOut.Size = New System.Drawing.Size(92, 15)
        Me.MulticastOut.TabIndex = 22
        Me.MulticastOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BroadcastOut
        '
        Me.BroadcastOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BroadcastOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BroadcastOut.Location = New System.Drawing.Point(119, 29)
        Me.BroadcastOut.Name = "BroadcastOut"
        Me.BroadcastOut.Size = New System.Drawing.Size(92, 15)
        Me.BroadcastOut.TabIndex = 21
        Me.BroadcastOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PktsOut
        '
        Me.PktsOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PktsOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PktsOut.Location = New System.Drawing.Point(119, 14)
        Me.PktsOut.Name = "PktsOut"
        Me.PktsOut.Size = New System.Drawing.Size(92, 15)
        Me.PktsOut.TabIndex = 20
        Me.PktsOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiscardOut
        '
        Me.lblDiscardOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscardOut.Location = New System.Drawing.Point(40, 59)
        Me.lblDiscardOut.Name = "lblDiscardOut"
        Me.lblDiscardOut.Size = New System.Drawing.Size(74, 15)
        Me.lblDiscardOut.TabIndex = 3
        Me.lblDiscardOut.Text = "Discarded"
        Me.lblDiscardOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMulticastOut
        '
        Me.lblMulticastOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticastOut.Location = New System.Drawing.Point(40, 44)
        Me.lblMulticastOut.Name = "lblMulticastOut"
        Me.lblMulticastOut.Size = New System.Drawing.Size(74, 15)
        Me.lblMulticastOut.TabIndex = 2
        Me.lblMulticastOut.Text = "Multicast"
        Me.lblMulticastOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBroadcastOut
        '
        Me.lblBroadcastOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcastOut.Location = New System.Drawing.Point(40, 29)
        Me.lblBroadcastOut.Name = "lblBroadcastOut"
        Me.lblBroadcastOut.Size = New System.Drawing.Size(74, 15)
        Me.lblBroadcastOut.TabIndex = 1
        Me.lblBroadcastOut.Text = "Broadcast"
        Me.lblBroadcastOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetMaxOut
        '
        Me.lblOctetMaxOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetMaxOut.Location = New System.Drawing.Point(13, 149)
        Me.lblOctetMaxOut.Name = "lblOctetMaxOut"
        Me.lblOctetMaxOut.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetMaxOut.TabIndex = 9
        Me.lblOctetMaxOut.Text = "1024 - 1632 Bytes"
        Me.lblOctetMaxOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet1023Out
        '
        Me.lblOctet1023Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet1023Out.Location = New System.Drawing.Point(13, 134)
        Me.lblOctet1023Out.Name = "lblOctet1023Out"
        Me.lblOctet1023Out.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet1023Out.TabIndex = 8
        Me.lblOctet1023Out.Text = "512 - 1023 Bytes"
        Me.lblOctet1023Out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet511Out
        '
        Me.lblOctet511Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet511Out.Location = New System.Drawing.Point(13, 119)
        Me.lblOctet511Out.Name = "lblOctet511Out"
        Me.lblOctet511Out.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet511Out.TabIndex = 7
        Me.lblOctet511Out.Text = "256 - 511 Bytes"
        Me.lblOctet511Out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet255Out
        '
        Me.lblOctet255Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet255Out.Location = New System.Drawing.Point(13, 104)
        Me.lblOctet255Out.Name = "lblOctet255Out"
        Me.lblOctet255Out.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet255Out.TabIndex = 6
        Me.lblOctet255Out.Text = "128 - 255 Bytes"
        Me.lblOctet255Out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet127Out
        '
        Me.lblOctet127Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet127Out.Location = New System.Drawing.Point(13, 89)
        Me.lblOctet127Out.Name = "lblOctet127Out"
        Me.lblOctet127Out.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet127Out.TabIndex = 5
        Me.lblOctet127Out.Text = "65 - 127 Bytes"
        Me.lblOctet127Out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetsOut
        '
        Me.lblOctetsOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetsOut.Location = New System.Drawing.Point(8, 164)
        Me.lblOctetsOut.Name = "lblOctetsOut"
        Me.lblOctetsOut.Size = New System.Drawing.Size(111, 15)
        Me.lblOctetsOut.TabIndex = 10
        Me.lblOctetsOut.Text = "Bytes - Total"
        Me.lblOctetsOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet64Out
        '
        Me.lblOctet64Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet64Out.Location = New System.Drawing.Point(8, 74)
        Me.lblOctet64Out.Name = "lblOctet64Out"
        Me.lblOctet64Out.Size = New System.Drawing.Size(111, 15)
        Me.lblOctet64Out.TabIndex = 4
        Me.lblOctet64Out.Text = "Length: 64 Bytes"
        Me.lblOctet64Out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPktsOut
        '
        Me.lblPktsOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktsOut.Location = New System.Drawing.Point(8, 14)
        Me.lblPktsOut.Name = "lblPktsOut"
        Me.lblPktsOut.Size = New System.Drawing.Size(111, 15)
        Me.lblPktsOut.TabIndex = 0
        Me.lblPktsOut.Text = "Frames - Total"
        Me.lblPktsOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbStatsIn
        '
        Me.grbStatsIn.Controls.Add(Me.OctetsIn)
        Me.grbStatsIn.Controls.Add(Me.OctetMaxIn)
        Me.grbStatsIn.Controls.Add(Me.Octet1023In)
        Me.grbStatsIn.Controls.Add(Me.Octet511In)
        Me.grbStatsIn.Controls.Add(Me.Octet255In)
        Me.grbStatsIn.Controls.Add(Me.Octet127In)
        Me.grbStatsIn.Controls.Add(Me.Octet64In)
        Me.grbStatsIn.Controls.Add(Me.DiscardsIn)
        Me.grbStatsIn.Controls.Add(Me.MulticastIn)
        Me.grbStatsIn.Controls.Add(Me.BroadcastIn)
        Me.grbStatsIn.Controls.Add(Me.PktsIn)
        Me.grbStatsIn.Controls.Add(Me.lblDiscardIn)
        Me.grbStatsIn.Controls.Add(Me.lblMulticastIn)
        Me.grbStatsIn.Controls.Add(Me.lblBroadcastIn)
        Me.grbStatsIn.Controls.Add(Me.lblOctetMaxIn)
        Me.grbStatsIn.Controls.Add(Me.lblOctetIn1023)
        Me.grbStatsIn.Controls.Add(Me.lblOctetIn511)
        Me.grbStatsIn.Controls.Add(Me.lblOctetIn255)
        Me.grbStatsIn.Controls.Add(Me.lblOctetIn127)
        Me.grbStatsIn.Controls.Add(Me.lblOctetsIn)
        Me.grbStatsIn.Controls.Add(Me.lblOctet64In)
        Me.grbStatsIn.Controls.Add(Me.lblPktsIn)
        Me.grbStatsIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsIn.Location = New System.Drawing.Point(223, 1)
        Me.grbStatsIn.Name = "grbStatsIn"
        Me.grbStatsIn.Size = New System.Drawing.Size(219, 182)
        Me.grbStatsIn.TabIndex = 31
        Me.grbStatsIn.TabStop = False
        Me.grbStatsIn.Text = "Input Frame Stats"
        '
        'OctetsIn
        '
        Me.OctetsIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetsIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetsIn.Location = New System.Drawing.Point(119, 164)
        Me.OctetsIn.Name = "OctetsIn"
        Me.OctetsIn.Size = New System.Drawing.Size(92, 15)
        Me.OctetsIn.TabIndex = 31
        Me.OctetsIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OctetMaxIn
        '
        Me.OctetMaxIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetMaxIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetMaxIn.Location = New System.Drawing.Point(119, 149)
        Me.OctetMaxIn.Name = "OctetMaxIn"
        Me.OctetMaxIn.Size = New System.Drawing.Size(92, 15)
        Me.OctetMaxIn.TabIndex = 30
        Me.OctetMaxIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet1023In
        '
        Me.Octet1023In.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet1023In.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet1023In.Location = New System.Drawing.Point(119, 134)
        Me.Octet1023In.Name = "Octet1023In"
        Me.Octet1023In.Size = New System.Drawing.Size(92, 15)
        Me.Octet1023In.TabIndex = 29
        Me.Octet1023In.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet511In
        '
        Me.Octet511In.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet511In.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet511In.Location = New System.Drawing.Point(119, 119)
        Me.Octet511In.Name = "Octet511In"
        Me.Octet511In.Size = New System.Drawing.Size(92, 15)
        Me.Octet511In.TabIndex = 28
        Me.Octet511In.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet255In
        '
        Me.Octet255In.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet255In.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet255In.Location = New System.Drawing.Point(119, 104)
        Me.Octet255In.Name = "Octet255In"
        Me.Octet255In.Size = New System.Drawing.Size(92, 15)
        Me.Octet255In.TabIndex = 27
        Me.Octet255In.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet127In
        '
        Me.Octet127In.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet127In.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet127In.Location = New System.Drawing.Point(119, 89)
        Me.Octet127In.Name = "Octet127In"
        Me.Octet127In.Size = New System.Drawing.Size(92, 15)
        Me.Octet127In.TabIndex = 26
        Me.Octet127In.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Octet64In
        '
        Me.Octet64In.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet64In.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet64In.Location = New System.Drawing.Point(119, 74)
        Me.Octet64In.Name = "Octet64In"
        Me.Octet64In.Size = New System.Drawing.Size(92, 15)
        Me.Octet64In.TabIndex = 25
        Me.Octet64In.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscardsIn
        '
        Me.DiscardsIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscardsIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscardsIn.Location = New System.Drawing.Point(119, 59)
        Me.DiscardsIn.Name = "DiscardsIn"
        Me.DiscardsIn.Size = New System.Drawing.Size(92, 15)
        Me.DiscardsIn.TabIndex = 24
        Me.DiscardsIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MulticastIn
        '
        Me.MulticastIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MulticastIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MulticastIn.Location = New System.Drawing.Point(119, 44)
        Me.MulticastIn.Name = "MulticastIn"
        Me.MulticastIn.Size = New System.Drawing.Size(92, 15)
        Me.MulticastIn.TabIndex = 23
        Me.MulticastIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BroadcastIn
        '
        Me.BroadcastIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BroadcastIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BroadcastIn.Location = New System.Drawing.Point(119, 29)
        Me.BroadcastIn.Name = "BroadcastIn"
        Me.BroadcastIn.Size = New System.Drawing.Size(92, 15)
        Me.BroadcastIn.TabIndex = 21
        Me.BroadcastIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PktsIn
        '
        Me.PktsIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PktsIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PktsIn.Location = New System.Drawing.Point(119, 14)
        Me.PktsIn.Name = "PktsIn"
        Me.PktsIn.Size = New System.Drawing.Size(92, 15)
        Me.PktsIn.TabIndex = 20
        Me.PktsIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiscardIn
        '
        Me.lblDiscardIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscardIn.Location = New System.Drawing.Point(40, 59)
        Me.lblDiscardIn.Name = "lblDiscardIn"
        Me.lblDiscardIn.Size = New System.Drawing.Size(74, 15)
        Me.lblDiscardIn.TabIndex = 3
        Me.lblDiscardIn.Text = "Discarded"
        Me.lblDiscardIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMulticastIn
        '
        Me.lblMulticastIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticastIn.Location = New System.Drawing.Point(40, 44)
        Me.lblMulticastIn.Name = "lblMulticastIn"
        Me.lblMulticastIn.Size = New System.Drawing.Size(74, 15)
        Me.lblMulticastIn.TabIndex = 2
        Me.lblMulticastIn.Text = "Multicast"
        Me.lblMulticastIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBroadcastIn
        '
        Me.lblBroadcastIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcastIn.Location = New System.Drawing.Point(40, 29)
        Me.lblBroadcastIn.Name = "lblBroadcastIn"
        Me.lblBroadcastIn.Size = New System.Drawing.Size(74, 15)
        Me.lblBroadcastIn.TabIndex = 1
        Me.lblBroadcastIn.Text = "Broadcast"
        Me.lblBroadcastIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetMaxIn
        '
        Me.lblOctetMaxIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetMaxIn.Location = New System.Drawing.Point(13, 149)
        Me.lblOctetMaxIn.Name = "lblOctetMaxIn"
        Me.lblOctetMaxIn.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetMaxIn.TabIndex = 9
        Me.lblOctetMaxIn.Text = "1024 - 1632 Bytes"
        Me.lblOctetMaxIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetIn1023
        '
        Me.lblOctetIn1023.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetIn1023.Location = New System.Drawing.Point(13, 134)
        Me.lblOctetIn1023.Name = "lblOctetIn1023"
        Me.lblOctetIn1023.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetIn1023.TabIndex = 8
        Me.lblOctetIn1023.Text = "512 - 1023 Bytes"
        Me.lblOctetIn1023.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetIn511
        '
        Me.lblOctetIn511.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetIn511.Location = New System.Drawing.Point(13, 119)
        Me.lblOctetIn511.Name = "lblOctetIn511"
        Me.lblOctetIn511.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetIn511.TabIndex = 7
        Me.lblOctetIn511.Text = "256 - 511 Bytes"
        Me.lblOctetIn511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetIn255
        '
        Me.lblOctetIn255.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetIn255.Location = New System.Drawing.Point(13, 104)
        Me.lblOctetIn255.Name = "lblOctetIn255"
        Me.lblOctetIn255.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetIn255.TabIndex = 6
        Me.lblOctetIn255.Text = "128 - 255 Bytes"
        Me.lblOctetIn255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetIn127
        '
        Me.lblOctetIn127.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetIn127.Location = New System.Drawing.Point(13, 89)
        Me.lblOctetIn127.Name = "lblOctetIn127"
        Me.lblOctetIn127.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetIn127.TabIndex = 5
        Me.lblOctetIn127.Text = "65 - 127 Bytes"
        Me.lblOctetIn127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctetsIn
        '
        Me.lblOctetsIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetsIn.Location = New System.Drawing.Point(8, 164)
        Me.lblOctetsIn.Name = "lblOctetsIn"
        Me.lblOctetsIn.Size = New System.Drawing.Size(111, 15)
        Me.lblOctetsIn.TabIndex = 10
        Me.lblOctetsIn.Text = "Bytes - Total"
        Me.lblOctetsIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOctet64In
        '
        Me.lblOctet64In.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet64In.Location = New System.Drawing.Point(8, 74)
        Me.lblOctet64In.Name = "lblOctet64In"
        Me.lblOctet64In.Size = New System.Drawing.Size(111, 15)
        Me.lblOctet64In.TabIndex = 4
        Me.lblOctet64In.Text = "Length: 64 Bytes"
        Me.lblOctet64In.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPktsIn
        '
        Me.lblPktsIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktsIn.Location = New System.Drawing.Point(8, 14)
        Me.lblPktsIn.Name = "lblPktsIn"
        Me.lblPktsIn.Size = New System.Drawing.Size(111, 15)
        Me.lblPktsIn.TabIndex = 0
        Me.lblPktsIn.Text = "Frames - Total"
        Me.lblPktsIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbFrameCounts
        '
        Me.grbFrameCounts.Controls.Add(Me.ExtCollisions)
        Me.grbFrameCounts.Controls.Add(Me.LateCollisions)
        Me.grbFrameCounts.Controls.Add(Me.Collisions)
        Me.grbFrameCounts.Controls.Add(Me.Jabber)
        Me.grbFrameCounts.Controls.Add(Me.AlignmentErrors)
        Me.grbFrameCounts.Controls.Add(Me.Fragments)
        Me.grbFrameCounts.Controls.Add(Me.FcsErrors)
        Me.grbFrameCounts.Controls.Add(Me.ShortPkts)
        Me.grbFrameCounts.Controls.Add(Me.LongPkts)
        Me.grbFrameCounts.Controls.Add(Me.lblExcessiveCollisions)
        Me.grbFrameCounts.Controls.Add(Me.lblLateCollisions)
        Me.grbFrameCounts.Controls.Add(Me.lblCollisions)
        Me.grbFrameCounts.Controls.Add(Me.lblJabber)
        Me.grbFrameCounts.Controls.Add(Me.lblAlignmentErrors)
        Me.grbFrameCounts.Controls.Add(Me.lblFragments)
        Me.grbFrameCounts.Controls.Add(Me.lblCrcErrors)
        Me.grbFrameCounts.Controls.Add(Me.lblShortFrames)
        Me.grbFrameCounts.Controls.Add(Me.Label10)
        Me.grbFrameCounts.Controls.Add(Me.lblLongPkts)
        Me.grbFrameCounts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrameCounts.Location = New System.Drawing.Point(3, 1)
        Me.grbFrameCounts.Name = "grbFrameCounts"
        Me.grbFrameCounts.Size = New System.Drawing.Size(217, 165)
        Me.grbFrameCounts.TabIndex = 1
        Me.grbFrameCounts.TabStop = False
        Me.grbFrameCounts.Text = "Errored Frame Counts"
        '
        'ExtCollisions
        '
        Me.ExtCollisions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtCollisions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtCollisions.Location = New System.Drawing.Point(119, 144)
        Me.ExtCollisions.Name = "ExtCollisions"
        Me.ExtCollisions.Size = New System.Drawing.Size(92, 15)
        Me.ExtCollisions.TabIndex = 18
        Me.ExtCollisions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LateCollisions
        '
        Me.LateCollisions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LateCollisions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LateCollisions.Location = New System.Drawing.Point(119, 129)
        Me.LateCollisions.Name = "LateCollisions"
        Me.LateCollisions.Size = New System.Drawing.Size(92, 15)
        Me.LateCollisions.TabIndex = 17
        Me.LateCollisions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Collisions
        '
        Me.Collisions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Collisions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Collisions.Location = New System.Drawing.Point(119, 114)
        Me.Collisions.Name = "Collisions"
        Me.Collisions.Size = New System.Drawing.Size(92, 15)
        Me.Collisions.TabIndex = 16
        Me.Collisions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Jabber
        '
        Me.Jabber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jabber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jabber.Location = New System.Drawing.Point(119, 91)
        Me.Jabber.Name = "Jabber"
        Me.Jabber.Size = New System.Drawing.Size(92, 15)
        Me.Jabber.TabIndex = 15
        Me.Jabber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AlignmentErrors
        '
        Me.AlignmentErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AlignmentErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlignmentErrors.Location = New System.Drawing.Point(119, 76)
        Me.AlignmentErrors.Name = "AlignmentErrors"
        Me.AlignmentErrors.Size = New System.Drawing.Size(92, 15)
        Me.AlignmentErrors.TabIndex = 14
        Me.AlignmentErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fragments
        '
        Me.Fragments.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fragments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fragments.Location = New System.Drawing.Point(119, 61)
        Me.Fragments.Name = "Fragments"
        Me.Fragments.Size = New System.Drawing.Size(92, 15)
        Me.Fragments.TabIndex = 13
        Me.Fragments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FcsErrors
        '
        Me.FcsErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FcsErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FcsErrors.Location = New System.Drawing.Point(119, 46)
        Me.FcsErrors.Name = "FcsErrors"
        Me.FcsErrors.Size = New System.Drawing.Size(92, 15)
        Me.FcsErrors.TabIndex = 12
        Me.FcsErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShortPkts
        '
        Me.ShortPkts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShortPkts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortPkts.Location = New System.Drawing.Point(119, 31)
        Me.ShortPkts.Name = "ShortPkts"
        Me.ShortPkts.Size = New System.Drawing.Size(92, 15)
        Me.ShortPkts.TabIndex = 11
        Me.ShortPkts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LongPkts
        '
        Me.LongPkts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LongPkts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongPkts.Location = New System.Drawing.Point(119, 16)
        Me.LongPkts.Name = "LongPkts"
        Me.LongPkts.Size = New System.Drawing.Size(92, 15)
        Me.LongPkts.TabIndex = 10
        Me.LongPkts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExcessiveCollisions
        '
        Me.lblExcessiveCollisions.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExcessiveCollisions.Location = New System.Drawing.Point(8, 144)
        Me.lblExcessiveCollisions.Name = "lblExcessiveCollisions"
        Me.lblExcessiveCollisions.Size = New System.Drawing.Size(111, 15)
        Me.lblExcessiveCollisions.TabIndex = 8
        Me.lblExcessiveCollisions.Text = "Excessive Collisions"
        Me.lblExcessiveCollisions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLateCollisions
        '
        Me.lblLateCollisions.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLateCollisions.Location = New System.Drawing.Point(8, 129)
        Me.lblLateCollisions.Name = "lblLateCollisions"
        Me.lblLateCollisions.Size = New System.Drawing.Size(111, 15)
        Me.lblLateCollisions.TabIndex = 7
        Me.lblLateCollisions.Text = "Late Collisions"
        Me.lblLateCollisions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCollisions
        '
        Me.lblCollisions.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollisions.Location = New System.Drawing.Point(8, 114)
        Me.lblCollisions.Name = "lblCollisions"
        Me.lblCollisions.Size = New System.Drawing.Size(111, 15)
        Me.lblCollisions.TabIndex = 6
        Me.lblCollisions.Text = "Collisions"
        Me.lblCollisions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblJabber
        '
        Me.lblJabber.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJabber.Location = New System.Drawing.Point(8, 91)
        Me.lblJabber.Name = "lblJabber"
        Me.lblJabber.Size = New System.Drawing.Size(111, 15)
        Me.lblJabber.TabIndex = 5
        Me.lblJabber.Text = "Jabber"
        Me.lblJabber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlignmentErrors
        '
        Me.lblAlignmentErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlignmentErrors.Location = New System.Drawing.Point(8, 76)
        Me.lblAlignmentErrors.Name = "lblAlignmentErrors"
        Me.lblAlignmentErrors.Size = New System.Drawing.Size(111, 15)
        Me.lblAlignmentErrors.TabIndex = 4
        Me.lblAlignmentErrors.Text = "Alignment Errors"
        Me.lblAlignmentErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFragments
        '
        Me.lblFragments.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFragments.Location = New System.Drawing.Point(8, 61)
        Me.lblFragments.Name = "lblFragments"
        Me.lblFragments.Size = New System.Drawing.Size(111, 15)
        Me.lblFragments.TabIndex = 3
        Me.lblFragments.Text = "Fragments"
        Me.lblFragments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCrcErrors
        '
        Me.lblCrcErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrcErrors.Location = New System.Drawing.Point(8, 46)
        Me.lblCrcErrors.Name = "lblCrcErrors"
        Me.lblCrcErrors.Size = New System.Drawing.Size(111, 15)
        Me.lblCrcErrors.TabIndex = 2
        Me.lblCrcErrors.Text = "CRC Errors"
        Me.lblCrcErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblShortFrames
        '
        Me.lblShortFrames.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortFrames.Location = New System.Drawing.Point(8, 31)
        Me.lblShortFrames.Name = "lblShortFrames"
        Me.lblShortFrames.Size = New System.Drawing.Size(111, 15)
        Me.lblShortFrames.TabIndex = 1
        Me.lblShortFrames.Text = "Short Frames"
        Me.lblShortFrames.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(1, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(217, 2)
        Me.Label10.TabIndex = 620
        '
        'lblLongPkts
        '
        Me.lblLongPkts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongPkts.Location = New System.Drawing.Point(8, 16)
        Me.lblLongPkts.Name = "lblLongPkts"
        Me.lblLongPkts.Size = New System.Drawing.Size(111, 15)
        Me.lblLongPkts.TabIndex = 0
        Me.lblLongPkts.Text = "Long Frames"
        Me.lblLongPkts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexGbeStats
        '
        Me.Controls.Add(Me.pnlJvtData)
        Me.Name = "valrevexGbeStats"
        Me.Size = New System.Drawing.Size(446, 372)
        Me.pnlJvtData.ResumeLayout(False)
        Me.grbStatsOut.ResumeLayout(False)
        Me.grbStatsIn.ResumeLayout(False)
        Me.grbFrameCounts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlJvtData As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblLongPkts As System.Windows.Forms.Label
    Friend WithEvents lblShortFrames As System.Windows.Forms.Label
    Friend WithEvents lblFragments As System.Windows.Forms.Label
    Friend WithEvents lblAlignmentErrors As System.Windows.Forms.Label
    Friend WithEvents lblJabber As System.Windows.Forms.Label
    Friend WithEvents lblCollisions As System.Windows.Forms.Label
    Friend WithEvents lblLateCollisions As System.Windows.Forms.Label
    Friend WithEvents lblExcessiveCollisions As System.Windows.Forms.Label
    Friend WithEvents lblPktsIn As System.Windows.Forms.Label
    Friend WithEvents lblOctet64In As System.Windows.Forms.Label
    Friend WithEvents lblOctetsIn As System.Windows.Forms.Label
    Friend WithEvents lblPktsOut As System.Windows.Forms.Label
    Friend WithEvents lblOctet64Out As System.Windows.Forms.Label
    Friend WithEvents lblOctetsOut As System.Windows.Forms.Label
    Friend WithEvents lblOctetIn127 As System.Windows.Forms.Label
    Friend WithEvents lblOctetIn255 As System.Windows.Forms.Label
    Friend WithEvents lblOctetIn511 As System.Windows.Forms.Label
    Friend WithEvents lblOctetIn1023 As System.Windows.Forms.Label
    Friend WithEvents lblOctetMaxIn As System.Windows.Forms.Label
    Friend WithEvents lblOctet127Out As System.Windows.Forms.Label
    Friend WithEvents lblOctet255Out As System.Windows.Forms.Label
    Friend WithEvents lblOctet511Out As System.Windows.Forms.Label
    Friend WithEvents lblOctet1023Out As System.Windows.Forms.Label
    Friend WithEvents lblOctetMaxOut As System.Windows.Forms.Label
    Friend WithEvents lblBroadcastIn As System.Windows.Forms.Label
    Friend WithEvents lblMulticastIn As System.Windows.Forms.Label
    Friend WithEvents lblDiscardIn As System.Windows.Forms.Label
    Friend WithEvents lblDiscardOut As System.Windows.Forms.Label
    Friend WithEvents lblMulticastOut As System.Windows.Forms.Label
    Friend WithEvents lblBroadcastOut As System.Windows.Forms.Label
    Friend WithEvents LongPkts As System.Windows.Forms.Label
    Friend WithEvents ShortPkts As System.Windows.Forms.Label
    Friend WithEvents FcsErrors As System.Windows.Forms.Label
    Friend WithEvents Fragments As System.Windows.Forms.Label
    Friend WithEvents AlignmentErrors As System.Windows.Forms.Label
    Friend WithEvents Jabber As System.Windows.Forms.Label
    Friend WithEvents Collisions As System.Windows.Forms.Label
    Friend WithEvents LateCollisions As System.Windows.Forms.Label
    Friend WithEvents ExtCollisions As System.Windows.Forms.Label
    Friend WithEvents PktsIn As System.Windows.Forms.Label
    Friend WithEvents BroadcastIn As System.Windows.Forms.Label
    Friend WithEvents MulticastIn As System.Windows.Forms.Label
    Friend WithEvents DiscardsIn As System.Windows.Forms.Label
    Friend WithEvents Octet64In As System.Windows.Forms.Label
    Friend WithEvents Octet127In As System.Windows.Forms.Label
    Friend WithEvents Octet255In As System.Windows.Forms.Label
    Friend WithEvents Octet511In As System.Windows.Forms.Label
    Friend WithEvents Octet1023In As System.Windows.Forms.Label
    Friend WithEvents OctetMaxIn As System.Windows.Forms.Label
    Friend WithEvents OctetsIn As System.Windows.Forms.Label
    Friend WithEvents OctetsOut As System.Windows.Forms.Label
    Friend WithEvents OctetMaxOut As System.Windows.Forms.Label
    Friend WithEvents Octet1023Out As System.Windows.Forms.Label
    Friend WithEvents Octet511Out As System.Windows.Forms.Label
    Friend WithEvents Octet255Out As System.Windows.Forms.Label
    Friend WithEvents Octet127Out As System.Windows.Forms.Label
    Friend WithEvents Octet64Out As System.Windows.Forms.Label
    Friend WithEvents DiscardsOut As System.Windows.Forms.Label
    Friend WithEvents MulticastOut As System.Windows.Forms.Label
    Friend WithEvents BroadcastOut As System.Windows.Forms.Label
    Friend WithEvents PktsOut As System.Windows.Forms.Label
    Friend WithEvents grbStatsOut As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatsIn As System.Windows.Forms.GroupBox
    Friend WithEvents grbFrameCounts As System.Windows.Forms.GroupBox
    Friend WithEvents lblCrcErrors As System.Windows.Forms.Label
End Class
