Partial Class GbePvLanMembers
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Vid60 = New VALREVEX.valrevexLabel
        Me.Vid57 = New VALREVEX.valrevexLabel
        Me.Vid51 = New VALREVEX.valrevexLabel
        Me.Vid59 = New VALREVEX.valrevexLabel
        Me.Vid56 = New VALREVEX.valrevexLabel
        Me.Vid50 = New VALREVEX.valrevexLabel
        Me.Vid54 = New VALREVEX.valrevexLabel
        Me.Vid48 = New VALREVEX.valrevexLabel
        Me.Vid58 = New VALREVEX.valrevexLabel
        Me.Vid55 = New VALREVEX.valrevexLabel
        Me.Vid49 = New VALREVEX.valrevexLabel
        Me.Vid53 = New VALREVEX.valrevexLabel
        Me.Vid47 = New VALREVEX.valrevexLabel
        Me.Vid52 = New VALREVEX.valrevexLabel
        Me.Vid46 = New VALREVEX.valrevexLabel
        Me.Vid45 = New VALREVEX.valrevexLabel
        Me.Vid42 = New VALREVEX.valrevexLabel
        Me.Vid36 = New VALREVEX.valrevexLabel
        Me.Vid44 = New VALREVEX.valrevexLabel
        Me.Vid41 = New VALREVEX.valrevexLabel
        Me.Vid35 = New VALREVEX.valrevexLabel
        Me.Vid39 = New VALREVEX.valrevexLabel
        Me.Vid33 = New VALREVEX.valrevexLabel
        Me.Vid43 = New VALREVEX.valrevexLabel
        Me.Vid40 = New VALREVEX.valrevexLabel
        Me.Vid34 = New VALREVEX.valrevexLabel
        Me.Vid38 = New VALREVEX.valrevexLabel
        Me.Vid32 = New VALREVEX.valrevexLabel
        Me.Vid37 = New VALREVEX.valrevexLabel
        Me.Vid31 = New VALREVEX.valrevexLabel
        Me.Vid30 = New VALREVEX.valrevexLabel
        Me.Vid27 = New VALREVEX.valrevexLabel
        Me.Vid21 = New VALREVEX.valrevexLabel
        Me.Vid29 = New VALREVEX.valrevexLabel
        Me.Vid26 = New VALREVEX.valrevexLabel
        Me.Vid20 = New VALREVEX.valrevexLabel
        Me.Vid24 = New VALREVEX.valrevexLabel
        Me.Vid18 = New VALREVEX.valrevexLabel
        Me.Vid28 = New VALREVEX.valrevexLabel
        Me.Vid25 = New VALREVEX.valrevexLabel
        Me.Vid19 = New VALREVEX.valrevexLabel
        Me.Vid23 = New VALREVEX.valrevexLabel
        Me.Vid17 = New VALREVEX.valrevexLabel
        Me.Vid22 = New VALREVEX.valrevexLabel
        Me.Vid16 = New VALREVEX.valrevexLabel
        Me.Vid15 = New VALREVEX.valrevexLabel
        Me.Vid12 = New VALREVEX.valrevexLabel
        Me.Vid6 = New VALREVEX.valrevexLabel
        Me.Vid14 = New VALREVEX.valrevexLabel
        Me.Vid11 = New VALREVEX.valrevexLabel
        Me.Vid5 = New VALREVEX.valrevexLabel
        Me.Vid9 = New VALREVEX.valrevexLabel
        Me.Vid3 = New VALREVEX.valrevexLabel
        Me.Vid13 = New VALREVEX.valrevexLabel
        Me.Vid10 = New VALREVEX.valrevexLabel
        Me.Vid4 = New VALREVEX.valrevexLabel
        Me.Vid8 = New VALREVEX.valrevexLabel
        Me.Vid2 = New VALREVEX.valrevexLabel
        Me.Vid7 = New VALREVEX.valrevexLabel
        Me.Vid1 = New VALREVEX.valrevexLabel
        Me.Include60 = New VALREVEX.valrevexCheckBox
        Me.Include45 = New VALREVEX.valrevexCheckBox
        Me.Include30 = New VALREVEX.valrevexCheckBox
        Me.Include15 = New VALREVEX.valrevexCheckBox
        Me.Include59 = New VALREVEX.valrevexCheckBox
        Me.Include44 = New VALREVEX.valrevexCheckBox
        Me.Include29 = New VALREVEX.valrevexCheckBox
        Me.Include14 = New VALREVEX.valrevexCheckBox
        Me.Include58 = New VALREVEX.valrevexCheckBox
        Me.Include43 = New VALREVEX.valrevexCheckBox
        Me.Include28 = New VALREVEX.valrevexCheckBox
        Me.Include13 = New VALREVEX.valrevexCheckBox
        Me.Include57 = New VALREVEX.valrevexCheckBox
        Me.Include42 = New VALREVEX.valrevexCheckBox
        Me.Include27 = New VALREVEX.valrevexCheckBox
        Me.Include12 = New VALREVEX.valrevexCheckBox
        Me.Include56 = New VALREVEX.valrevexCheckBox
        Me.Include41 = New VALREVEX.valrevexCheckBox
        Me.Include26 = New VALREVEX.valrevexCheckBox
        Me.Include11 = New VALREVEX.valrevexCheckBox
        Me.Include55 = New VALREVEX.valrevexCheckBox
        Me.Include40 = New VALREVEX.valrevexCheckBox
        Me.Include25 = New VALREVEX.valrevexCheckBox
        Me.Include10 = New VALREVEX.valrevexCheckBox
        Me.Include54 = New VALREVEX.valrevexCheckBox
        Me.Include39 = New VALREVEX.valrevexCheckBox
        Me.Include24 = New VALREVEX.valrevexCheckBox
        Me.Include9 = New VALREVEX.valrevexCheckBox
        Me.Include53 = New VALREVEX.valrevexCheckBox
        Me.Include38 = New VALREVEX.valrevexCheckBox
        Me.Include23 = New VALREVEX.valrevexCheckBox
        Me.Include8 = New VALREVEX.valrevexCheckBox
        Me.Include52 = New VALREVEX.valrevexCheckBox
        Me.Include37 = New VALREVEX.valrevexCheckBox
        Me.Include22 = New VALREVEX.valrevexCheckBox
        Me.Include7 = New VALREVEX.valrevexCheckBox
        Me.Include51 = New VALREVEX.valrevexCheckBox
        Me.Include36 = New VALREVEX.valrevexCheckBox
        Me.Include21 = New VALREVEX.valrevexCheckBox
        Me.Include6 = New VALREVEX.valrevexCheckBox
        Me.Include50 = New VALREVEX.valrevexCheckBox
        Me.Include35 = New VALREVEX.valrevexCheckBox
        Me.Include20 = New VALREVEX.valrevexCheckBox
        Me.Include5 = New VALREVEX.valrevexCheckBox
        Me.Include49 = New VALREVEX.valrevexCheckBox
        Me.Include34 = New VALREVEX.valrevexCheckBox
        Me.Include19 = New VALREVEX.valrevexCheckBox
        Me.Include4 = New VALREVEX.valrevexCheckBox
        Me.Include48 = New VALREVEX.valrevexCheckBox
        Me.Include33 = New VALREVEX.valrevexCheckBox
        Me.Include18 = New VALREVEX.valrevexCheckBox
        Me.Include3 = New VALREVEX.valrevexCheckBox
        Me.Include47 = New VALREVEX.valrevexCheckBox
        Me.Include32 = New VALREVEX.valrevexCheckBox
        Me.Include17 = New VALREVEX.valrevexCheckBox
        Me.Include2 = New VALREVEX.valrevexCheckBox
        Me.Include46 = New VALREVEX.valrevexCheckBox
        Me.Include31 = New VALREVEX.valrevexCheckBox
        Me.Include16 = New VALREVEX.valrevexCheckBox
        Me.Include1 = New VALREVEX.valrevexCheckBox
        Me.lblVid60 = New VALREVEX.valrevexHeader
        Me.lblVid59 = New VALREVEX.valrevexHeader
        Me.lblVid58 = New VALREVEX.valrevexHeader
        Me.lblVid57 = New VALREVEX.valrevexHeader
        Me.lblVid56 = New VALREVEX.valrevexHeader
        Me.lblVid55 = New VALREVEX.valrevexHeader
        Me.lblVid54 = New VALREVEX.valrevexHeader
        Me.lblVid53 = New VALREVEX.valrevexHeader
        Me.lblVid52 = New VALREVEX.valrevexHeader
        Me.lblVid51 = New VALREVEX.valrevexHeader
        Me.lblVid50 = New VALREVEX.valrevexHeader
        Me.lblVid49 = New VALREVEX.valrevexHeader
        Me.lblVid48 = New VALREVEX.valrevexHeader
        Me.lblVid47 = New VALREVEX.valrevexHeader
        Me.lblVid46 = New VALREVEX.valrevexHeader
        Me.lblVid45 = New VALREVEX.valrevexHeader
        Me.lblVid44 = New VALREVEX.valrevexHeader
        Me.lblVid43 = New VALREVEX.valrevexHeader
        Me.lblVid42 = New VALREVEX.valrevexHeader
        Me.lblVid41 = New VALREVEX.valrevexHeader
        Me.lblVid40 = New VALREVEX.valrevexHeader
        Me.lblVid39 = New VALREVEX.valrevexHeader
        Me.lblVid38 = New VALREVEX.valrevexHeader
        Me.lblVid37 = New VALREVEX.valrevexHeader
        Me.lblVid36 = New VALREVEX.valrevexHeader
        Me.lblVid35 = New VALREVEX.valrevexHeader
        Me.lblVid34 = New VALREVEX.valrevexHeader
        Me.lblVid33 = New VALREVEX.valrevexHeader
        Me.lblVid32 = New VALREVEX.valrevexHeader
        Me.lblVid31 = New VALREVEX.valrevexHeader
        Me.lblVid30 = New VALREVEX.valrevexHeader
        Me.lblVid15 = New VALREVEX.valrevexHeader
        Me.lblVid29 = New VALREVEX.valrevexHeader
        Me.lblVid14 = New VALREVEX.valrevexHeader
        Me.lblVid28 = New VALREVEX.valrevexHeader
        Me.lblVid13 = New VALREVEX.valrevexHeader
        Me.lblVid27 = New VALREVEX.valrevexHeader
        Me.lblVid12 = New VALREVEX.valrevexHeader
        Me.lblVid26 = New VALREVEX.valrevexHeader
        Me.lblVid11 = New VALREVEX.valrevexHeader
        Me.lblVid25 = New VALREVEX.valrevexHeader
        Me.lblVid10 = New VALREVEX.valrevexHeader
        Me.lblVid24 = New VALREVEX.valrevexHeader
        Me.lblVid9 = New VALREVEX.valrevexHeader
        Me.lblVid23 = New VALREVEX.valrevexHeader
        Me.lblVid8 = New VALREVEX.valrevexHeader
        Me.lblVid22 = New VALREVEX.valrevexHeader
        Me.lblVid7 = New VALREVEX.valrevexHeader
        Me.lblVid21 = New VALREVEX.valrevexHeader
        Me.lblVid6 = New VALREVEX.valrevexHeader
        Me.lblVid20 = New VALREVEX.valrevexHeader
        Me.lblVid5 = New VALREVEX.valrevexHeader
        Me.lblVid19 = New VALREVEX.valrevexHeader
        Me.lblVid4 = New VALREVEX.valrevexHeader
        Me.lblVid18 = New VALREVEX.valrevexHeader
        Me.lblVid3 = New VALREVEX.valrevexHeader
        Me.lblVid17 = New VALREVEX.valrevexHeader
        Me.lblVid2 = New VALREVEX.valrevexHeader
        Me.lblVid16 = New VALREVEX.valrevexHeader
        Me.lblVid1 = New VALREVEX.valrevexHeader
        Me.lblQVid4 = New VALREVEX.valrevexHeader
        Me.lblQVid3 = New VALREVEX.valrevexHeader
        Me.lblQVid2 = New VALREVEX.valrevexHeader
        Me.lblQVid1 = New VALREVEX.valrevexHeader
        Me.SuspendLayout()
        '
        'Vid60
        '
        Me.Vid60.BackColor = System.Drawing.SystemColors.Control
        Me.Vid60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid60.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid60.ForeColor = System.Drawing.Color.Black
        Me.Vid60.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid60.Location = New System.Drawing.Point(440, 316)
        Me.Vid60.Name = "Vid60"
        Me.Vid60.Size = New System.Drawing.Size(60, 21)
        Me.Vid60.TabIndex = 358
        Me.Vid60.Text = "-"
        Me.Vid60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid60.valrevexDisableBackColor = True
        Me.Vid60.valrevexDisableText = True
        Me.Vid60.valrevexDpArrayIndex = 59
        Me.Vid60.valrevexDpName = "Default Qvlan"
        '
        'Vid57
        '
        Me.Vid57.BackColor = System.Drawing.SystemColors.Control
        Me.Vid57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid57.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid57.ForeColor = System.Drawing.Color.Black
        Me.Vid57.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid57.Location = New System.Drawing.Point(440, 253)
        Me.Vid57.Name = "Vid57"
        Me.Vid57.Size = New System.Drawing.Size(60, 21)
        Me.Vid57.TabIndex = 355
        Me.Vid57.Text = "-"
        Me.Vid57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid57.valrevexDisableBackColor = True
        Me.Vid57.valrevexDisableText = True
        Me.Vid57.valrevexDpArrayIndex = 56
        Me.Vid57.valrevexDpName = "Default Qvlan"
        '
        'Vid51
        '
        Me.Vid51.BackColor = System.Drawing.SystemColors.Control
        Me.Vid51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid51.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid51.ForeColor = System.Drawing.Color.Black
        Me.Vid51.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid51.Location = New System.Drawing.Point(440, 127)
        Me.Vid51.Name = "Vid51"
        Me.Vid51.Size = New System.Drawing.Size(60, 21)
        Me.Vid51.TabIndex = 349
        Me.Vid51.Text = "-"
        Me.Vid51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid51.valrevexDisableBackColor = True
        Me.Vid51.valrevexDisableText = True
        Me.Vid51.valrevexDpArrayIndex = 50
        Me.Vid51.valrevexDpName = "Default Qvlan"
        '
        'Vid59
        '
        Me.Vid59.BackColor = System.Drawing.SystemColors.Control
        Me.Vid59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid59.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid59.ForeColor = System.Drawing.Color.Black
        Me.Vid59.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid59.Location = New System.Drawing.Point(440, 295)
        Me.Vid59.Name = "Vid59"
        Me.Vid59.Size = New System.Drawing.Size(60, 21)
        Me.Vid59.TabIndex = 357
        Me.Vid59.Text = "-"
        Me.Vid59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid59.valrevexDisableBackColor = True
        Me.Vid59.valrevexDisableText = True
        Me.Vid59.valrevexDpArrayIndex = 58
        Me.Vid59.valrevexDpName = "Default Qvlan"
        '
        'Vid56
        '
        Me.Vid56.BackColor = System.Drawing.SystemColors.Control
        Me.Vid56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid56.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid56.ForeColor = System.Drawing.Color.Black
        Me.Vid56.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid56.Location = New System.Drawing.Point(440, 232)
        Me.Vid56.Name = "Vid56"
        Me.Vid56.Size = New System.Drawing.Size(60, 21)
        Me.Vid56.TabIndex = 354
        Me.Vid56.Text = "-"
        Me.Vid56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid56.valrevexDisableBackColor = True
        Me.Vid56.valrevexDisableText = True
        Me.Vid56.valrevexDpArrayIndex = 55
        Me.Vid56.valrevexDpName = "Default Qvlan"
        '
        'Vid50
        '
        Me.Vid50.BackColor = System.Drawing.SystemColors.Control
        Me.Vid50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid50.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid50.ForeColor = System.Drawing.Color.Black
        Me.Vid50.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid50.Location = New System.Drawing.Point(440, 106)
        Me.Vid50.Name = "Vid50"
        Me.Vid50.Size = New System.Drawing.Size(60, 21)
        Me.Vid50.TabIndex = 348
        Me.Vid50.Text = "-"
        Me.Vid50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid50.valrevexDisableBackColor = True
        Me.Vid50.valrevexDisableText = True
        Me.Vid50.valrevexDpArrayIndex = 49
        Me.Vid50.valrevexDpName = "Default Qvlan"
        '
        'Vid54
        '
        Me.Vid54.BackColor = System.Drawing.SystemColors.Control
        Me.Vid54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid54.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid54.ForeColor = System.Drawing.Color.Black
        Me.Vid54.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid54.Location = New System.Drawing.Point(440, 190)
        Me.Vid54.Name = "Vid54"
        Me.Vid54.Size = New System.Drawing.Size(60, 21)
        Me.Vid54.TabIndex = 352
        Me.Vid54.Text = "-"
        Me.Vid54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid54.valrevexDisableBackColor = True
        Me.Vid54.valrevexDisableText = True
        Me.Vid54.valrevexDpArrayIndex = 53
        Me.Vid54.valrevexDpName = "Default Qvlan"
        '
        'Vid48
        '
        Me.Vid48.BackColor = System.Drawing.SystemColors.Control
        Me.Vid48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid48.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid48.ForeColor = System.Drawing.Color.Black
        Me.Vid48.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid48.Location = New System.Drawing.Point(440, 64)
        Me.Vid48.Name = "Vid48"
        Me.Vid48.Size = New System.Drawing.Size(60, 21)
        Me.Vid48.TabIndex = 346
        Me.Vid48.Text = "-"
        Me.Vid48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid48.valrevexDisableBackColor = True
        Me.Vid48.valrevexDisableText = True
        Me.Vid48.valrevexDpArrayIndex = 47
        Me.Vid48.valrevexDpName = "Default Qvlan"
        '
        'Vid58
        '
        Me.Vid58.BackColor = System.Drawing.SystemColors.Control
        Me.Vid58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid58.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid58.ForeColor = System.Drawing.Color.Black
        Me.Vid58.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid58.Location = New System.Drawing.Point(440, 274)
        Me.Vid58.Name = "Vid58"
        Me.Vid58.Size = New System.Drawing.Size(60, 21)
        Me.Vid58.TabIndex = 356
        Me.Vid58.Text = "-"
        Me.Vid58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid58.valrevexDisableBackColor = True
        Me.Vid58.valrevexDisableText = True
        Me.Vid58.valrevexDpArrayIndex = 57
        Me.Vid58.valrevexDpName = "Default Qvlan"
        '
        'Vid55
        '
        Me.Vid55.BackColor = System.Drawing.SystemColors.Control
        Me.Vid55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid55.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid55.ForeColor = System.Drawing.Color.Black
        Me.Vid55.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid55.Location = New System.Drawing.Point(440, 211)
        Me.Vid55.Name = "Vid55"
        Me.Vid55.Size = New System.Drawing.Size(60, 21)
        Me.Vid55.TabIndex = 353
        Me.Vid55.Text = "-"
        Me.Vid55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid55.valrevexDisableBackColor = True
        Me.Vid55.valrevexDisableText = True
        Me.Vid55.valrevexDpArrayIndex = 54
        Me.Vid55.valrevexDpName = "Default Qvlan"
        '
        'Vid49
        '
        Me.Vid49.BackColor = System.Drawing.SystemColors.Control
        Me.Vid49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid49.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid49.ForeColor = System.Drawing.Color.Black
        Me.Vid49.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid49.Location = New System.Drawing.Point(440, 85)
        Me.Vid49.Name = "Vid49"
        Me.Vid49.Size = New System.Drawing.Size(60, 21)
        Me.Vid49.TabIndex = 347
        Me.Vid49.Text = "-"
        Me.Vid49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid49.valrevexDisableBackColor = True
        Me.Vid49.valrevexDisableText = True
        Me.Vid49.valrevexDpArrayIndex = 48
        Me.Vid49.valrevexDpName = "Default Qvlan"
        '
        'Vid53
        '
        Me.Vid53.BackColor = System.Drawing.SystemColors.Control
        Me.Vid53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid53.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid53.ForeColor = System.Drawing.Color.Black
        Me.Vid53.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid53.Location = New System.Drawing.Point(440, 169)
        Me.Vid53.Name = "Vid53"
        Me.Vid53.Size = New System.Drawing.Size(60, 21)
        Me.Vid53.TabIndex = 351
        Me.Vid53.Text = "-"
        Me.Vid53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid53.valrevexDisableBackColor = True
        Me.Vid53.valrevexDisableText = True
        Me.Vid53.valrevexDpArrayIndex = 52
        Me.Vid53.valrevexDpName = "Default Qvlan"
        '
        'Vid47
        '
        Me.Vid47.BackColor = System.Drawing.SystemColors.Control
        Me.Vid47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid47.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid47.ForeColor = System.Drawing.Color.Black
        Me.Vid47.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid47.Location = New System.Drawing.Point(440, 43)
        Me.Vid47.Name = "Vid47"
        Me.Vid47.Size = New System.Drawing.Size(60, 21)
        Me.Vid47.TabIndex = 345
        Me.Vid47.Text = "-"
        Me.Vid47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid47.valrevexDisableBackColor = True
        Me.Vid47.valrevexDisableText = True
        Me.Vid47.valrevexDpArrayIndex = 46
        Me.Vid47.valrevexDpName = "Default Qvlan"
        '
        'Vid52
        '
        Me.Vid52.BackColor = System.Drawing.SystemColors.Control
        Me.Vid52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid52.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid52.ForeColor = System.Drawing.Color.Black
        Me.Vid52.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid52.Location = New System.Drawing.Point(440, 148)
        Me.Vid52.Name = "Vid52"
        Me.Vid52.Size = New System.Drawing.Size(60, 21)
        Me.Vid52.TabIndex = 350
        Me.Vid52.Text = "-"
        Me.Vid52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid52.valrevexDisableBackColor = True
        Me.Vid52.valrevexDisableText = True
        Me.Vid52.valrevexDpArrayIndex = 51
        Me.Vid52.valrevexDpName = "Default Qvlan"
        '
        'Vid46
        '
        Me.Vid46.BackColor = System.Drawing.SystemColors.Control
        Me.Vid46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid46.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid46.ForeColor = System.Drawing.Color.Black
        Me.Vid46.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid46.Location = New System.Drawing.Point(440, 22)
        Me.Vid46.Name = "Vid46"
        Me.Vid46.Size = New System.Drawing.Size(60, 21)
        Me.Vid46.TabIndex = 344
        Me.Vid46.Text = "-"
        Me.Vid46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid46.valrevexDisableBackColor = True
        Me.Vid46.valrevexDisableText = True
        Me.Vid46.valrevexDpArrayIndex = 45
        Me.Vid46.valrevexDpName = "Default Qvlan"
        '
        'Vid45
        '
        Me.Vid45.BackColor = System.Drawing.SystemColors.Control
        Me.Vid45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid45.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid45.ForeColor = System.Drawing.Color.Black
        Me.Vid45.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid45.Location = New System.Drawing.Point(312, 316)
        Me.Vid45.Name = "Vid45"
        Me.Vid45.Size = New System.Drawing.Size(60, 21)
        Me.Vid45.TabIndex = 343
        Me.Vid45.Text = "-"
        Me.Vid45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid45.valrevexDisableBackColor = True
        Me.Vid45.valrevexDisableText = True
        Me.Vid45.valrevexDpArrayIndex = 44
        Me.Vid45.valrevexDpName = "Default Qvlan"
        '
        'Vid42
        '
        Me.Vid42.BackColor = System.Drawing.SystemColors.Control
        Me.Vid42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid42.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid42.ForeColor = System.Drawing.Color.Black
        Me.Vid42.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid42.Location = New System.Drawing.Point(312, 253)
        Me.Vid42.Name = "Vid42"
        Me.Vid42.Size = New System.Drawing.Size(60, 21)
        Me.Vid42.TabIndex = 340
        Me.Vid42.Text = "-"
        Me.Vid42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid42.valrevexDisableBackColor = True
        Me.Vid42.valrevexDisableText = True
        Me.Vid42.valrevexDpArrayIndex = 41
        Me.Vid42.valrevexDpName = "Default Qvlan"
        '
        'Vid36
        '
        Me.Vid36.BackColor = System.Drawing.SystemColors.Control
        Me.Vid36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid36.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid36.ForeColor = System.Drawing.Color.Black
        Me.Vid36.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid36.Location = New System.Drawing.Point(312, 127)
        Me.Vid36.Name = "Vid36"
        Me.Vid36.Size = New System.Drawing.Size(60, 21)
        Me.Vid36.TabIndex = 334
        Me.Vid36.Text = "-"
        Me.Vid36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid36.valrevexDisableBackColor = True
        Me.Vid36.valrevexDisableText = True
        Me.Vid36.valrevexDpArrayIndex = 35
        Me.Vid36.valrevexDpName = "Default Qvlan"
        '
        'Vid44
        '
        Me.Vid44.BackColor = System.Drawing.SystemColors.Control
        Me.Vid44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid44.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid44.ForeColor = System.Drawing.Color.Black
        Me.Vid44.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid44.Location = New System.Drawing.Point(312, 295)
        Me.Vid44.Name = "Vid44"
        Me.Vid44.Size = New System.Drawing.Size(60, 21)
        Me.Vid44.TabIndex = 342
        Me.Vid44.Text = "-"
        Me.Vid44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid44.valrevexDisableBackColor = True
        Me.Vid44.valrevexDisableText = True
        Me.Vid44.valrevexDpArrayIndex = 43
        Me.Vid44.valrevexDpName = "Default Qvlan"
        '
        'Vid41
        '
        Me.Vid41.BackColor = System.Drawing.SystemColors.Control
        Me.Vid41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid41.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid41.ForeColor = System.Drawing.Color.Black
        Me.Vid41.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid41.Location = New System.Drawing.Point(312, 232)
        Me.Vid41.Name = "Vid41"
        Me.Vid41.Size = New System.Drawing.Size(60, 21)
        Me.Vid41.TabIndex = 339
        Me.Vid41.Text = "-"
        Me.Vid41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid41.valrevexDisableBackColor = True
        Me.Vid41.valrevexDisableText = True
        Me.Vid41.valrevexDpArrayIndex = 40
        Me.Vid41.valrevexDpName = "Default Qvlan"
        '
        'Vid35
        '
        Me.Vid35.BackColor = System.Drawing.SystemColors.Control
        Me.Vid35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid35.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid35.ForeColor = System.Drawing.Color.Black
        Me.Vid35.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid35.Location = New System.Drawing.Point(312, 106)
        Me.Vid35.Name = "Vid35"
        Me.Vid35.Size = New System.Drawing.Size(60, 21)
        Me.Vid35.TabIndex = 333
        Me.Vid35.Text = "-"
        Me.Vid35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid35.valrevexDisableBackColor = True
        Me.Vid35.valrevexDisableText = True
        Me.Vid35.valrevexDpArrayIndex = 34
        Me.Vid35.valrevexDpName = "Default Qvlan"
        '
        'Vid39
        '
        Me.Vid39.BackColor = System.Drawing.SystemColors.Control
        Me.Vid39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid39.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid39.ForeColor = System.Drawing.Color.Black
        Me.Vid39.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid39.Location = New System.Drawing.Point(312, 190)
        Me.Vid39.Name = "Vid39"
        Me.Vid39.Size = New System.Drawing.Size(60, 21)
        Me.Vid39.TabIndex = 337
        Me.Vid39.Text = "-"
        Me.Vid39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid39.valrevexDisableBackColor = True
        Me.Vid39.valrevexDisableText = True
        Me.Vid39.valrevexDpArrayIndex = 38
        Me.Vid39.valrevexDpName = "Default Qvlan"
        '
        'Vid33
        '
        Me.Vid33.BackColor = System.Drawing.SystemColors.Control
        Me.Vid33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid33.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid33.ForeColor = System.Drawing.Color.Black
        Me.Vid33.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid33.Location = New System.Drawing.Point(312, 64)
        Me.Vid33.Name = "Vid33"
        Me.Vid33.Size = New System.Drawing.Size(60, 21)
        Me.Vid33.TabIndex = 331
        Me.Vid33.Text = "-"
        Me.Vid33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid33.valrevexDisableBackColor = True
        Me.Vid33.valrevexDisableText = True
        Me.Vid33.valrevexDpArrayIndex = 32
        Me.Vid33.valrevexDpName = "Default Qvlan"
        '
        'Vid43
        '
        Me.Vid43.BackColor = System.Drawing.SystemColors.Control
        Me.Vid43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid43.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid43.ForeColor = System.Drawing.Color.Black
        Me.Vid43.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid43.Location = New System.Drawing.Point(312, 274)
        Me.Vid43.Name = "Vid43"
        Me.Vid43.Size = New System.Drawing.Size(60, 21)
        Me.Vid43.TabIndex = 341
        Me.Vid43.Text = "-"
        Me.Vid43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid43.valrevexDisableBackColor = True
        Me.Vid43.valrevexDisableText = True
        Me.Vid43.valrevexDpArrayIndex = 42
        Me.Vid43.valrevexDpName = "Default Qvlan"
        '
        'Vid40
        '
        Me.Vid40.BackColor = System.Drawing.SystemColors.Control
        Me.Vid40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid40.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid40.ForeColor = System.Drawing.Color.Black
        Me.Vid40.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid40.Location = New System.Drawing.Point(312, 211)
        Me.Vid40.Name = "Vid40"
        Me.Vid40.Size = New System.Drawing.Size(60, 21)
        Me.Vid40.TabIndex = 338
        Me.Vid40.Text = "-"
        Me.Vid40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid40.valrevexDisableBackColor = True
        Me.Vid40.valrevexDisableText = True
        Me.Vid40.valrevexDpArrayIndex = 39
        Me.Vid40.valrevexDpName = "Default Qvlan"
        '
        'Vid34
        '
        Me.Vid34.BackColor = System.Drawing.SystemColors.Control
        Me.Vid34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid34.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid34.ForeColor = System.Drawing.Color.Black
        Me.Vid34.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid34.Location = New System.Drawing.Point(312, 85)
        Me.Vid34.Name = "Vid34"
        Me.Vid34.Size = New System.Drawing.Size(60, 21)
        Me.Vid34.TabIndex = 332
        Me.Vid34.Text = "-"
        Me.Vid34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid34.valrevexDisableBackColor = True
        Me.Vid34.valrevexDisableText = True
        Me.Vid34.valrevexDpArrayIndex = 33
        Me.Vid34.valrevexDpName = "Default Qvlan"
        '
        'Vid38
        '
        Me.Vid38.BackColor = System.Drawing.SystemColors.Control
        Me.Vid38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid38.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid38.ForeColor = System.Drawing.Color.Black
        Me.Vid38.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid38.Location = New System.Drawing.Point(312, 169)
        Me.Vid38.Name = "Vid38"
        Me.Vid38.Size = New System.Drawing.Size(60, 21)
        Me.Vid38.TabIndex = 336
        Me.Vid38.Text = "-"
        Me.Vid38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid38.valrevexDisableBackColor = True
        Me.Vid38.valrevexDisableText = True
        Me.Vid38.valrevexDpArrayIndex = 37
        Me.Vid38.valrevexDpName = "Default Qvlan"
        '
        'Vid32
        '
        Me.Vid32.BackColor = System.Drawing.SystemColors.Control
        Me.Vid32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid32.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid32.ForeColor = System.Drawing.Color.Black
        Me.Vid32.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid32.Location = New System.Drawing.Point(312, 43)
        Me.Vid32.Name = "Vid32"
        Me.Vid32.Size = New System.Drawing.Size(60, 21)
        Me.Vid32.TabIndex = 330
        Me.Vid32.Text = "-"
        Me.Vid32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid32.valrevexDisableBackColor = True
        Me.Vid32.valrevexDisableText = True
        Me.Vid32.valrevexDpArrayIndex = 31
        Me.Vid32.valrevexDpName = "Default Qvlan"
        '
        'Vid37
        '
        Me.Vid37.BackColor = System.Drawing.SystemColors.Control
        Me.Vid37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid37.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid37.ForeColor = System.Drawing.Color.Black
        Me.Vid37.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid37.Location = New System.Drawing.Point(312, 148)
        Me.Vid37.Name = "Vid37"
        Me.Vid37.Size = New System.Drawing.Size(60, 21)
        Me.Vid37.TabIndex = 335
        Me.Vid37.Text = "-"
        Me.Vid37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid37.valrevexDisableBackColor = True
        Me.Vid37.valrevexDisableText = True
        Me.Vid37.valrevexDpArrayIndex = 36
        Me.Vid37.valrevexDpName = "Default Qvlan"
        '
        'Vid31
        '
        Me.Vid31.BackColor = System.Drawing.SystemColors.Control
        Me.Vid31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid31.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid31.ForeColor = System.Drawing.Color.Black
        Me.Vid31.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid31.Location = New System.Drawing.Point(312, 22)
        Me.Vid31.Name = "Vid31"
        Me.Vid31.Size = New System.Drawing.Size(60, 21)
        Me.Vid31.TabIndex = 329
        Me.Vid31.Text = "-"
        Me.Vid31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid31.valrevexDisableBackColor = True
        Me.Vid31.valrevexDisableText = True
        Me.Vid31.valrevexDpArrayIndex = 30
        Me.Vid31.valrevexDpName = "Default Qvlan"
        '
        'Vid30
        '
        Me.Vid30.BackColor = System.Drawing.SystemColors.Control
        Me.Vid30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid30.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid30.ForeColor = System.Drawing.Color.Black
        Me.Vid30.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid30.Location = New System.Drawing.Point(184, 316)
        Me.Vid30.Name = "Vid30"
        Me.Vid30.Size = New System.Drawing.Size(60, 21)
        Me.Vid30.TabIndex = 328
        Me.Vid30.Text = "-"
        Me.Vid30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid30.valrevexDisableBackColor = True
        Me.Vid30.valrevexDisableText = True
        Me.Vid30.valrevexDpArrayIndex = 29
        Me.Vid30.valrevexDpName = "Default Qvlan"
        '
        'Vid27
        '
        Me.Vid27.BackColor = System.Drawing.SystemColors.Control
        Me.Vid27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid27.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid27.ForeColor = System.Drawing.Color.Black
        Me.Vid27.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid27.Location = New System.Drawing.Point(184, 253)
        Me.Vid27.Name = "Vid27"
        Me.Vid27.Size = New System.Drawing.Size(60, 21)
        Me.Vid27.TabIndex = 325
        Me.Vid27.Text = "-"
        Me.Vid27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid27.valrevexDisableBackColor = True
        Me.Vid27.valrevexDisableText = True
        Me.Vid27.valrevexDpArrayIndex = 26
        Me.Vid27.valrevexDpName = "Default Qvlan"
        '
        'Vid21
        '
        Me.Vid21.BackColor = System.Drawing.SystemColors.Control
        Me.Vid21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid21.ForeColor = System.Drawing.Color.Black
        Me.Vid21.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid21.Location = New System.Drawing.Point(184, 127)
        Me.Vid21.Name = "Vid21"
        Me.Vid21.Size = New System.Drawing.Size(60, 21)
        Me.Vid21.TabIndex = 319
        Me.Vid21.Text = "-"
        Me.Vid21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid21.valrevexDisableBackColor = True
        Me.Vid21.valrevexDisableText = True
        Me.Vid21.valrevexDpArrayIndex = 20
        Me.Vid21.valrevexDpName = "Default Qvlan"
        '
        'Vid29
        '
        Me.Vid29.BackColor = System.Drawing.SystemColors.Control
        Me.Vid29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid29.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid29.ForeColor = System.Drawing.Color.Black
        Me.Vid29.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid29.Location = New System.Drawing.Point(184, 295)
        Me.Vid29.Name = "Vid29"
        Me.Vid29.Size = New System.Drawing.Size(60, 21)
        Me.Vid29.TabIndex = 327
        Me.Vid29.Text = "-"
        Me.Vid29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid29.valrevexDisableBackColor = True
        Me.Vid29.valrevexDisableText = True
        Me.Vid29.valrevexDpArrayIndex = 28
        Me.Vid29.valrevexDpName = "Default Qvlan"
        '
        'Vid26
        '
        Me.Vid26.BackColor = System.Drawing.SystemColors.Control
        Me.Vid26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid26.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid26.ForeColor = System.Drawing.Color.Black
        Me.Vid26.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid26.Location = New System.Drawing.Point(184, 232)
        Me.Vid26.Name = "Vid26"
        Me.Vid26.Size = New System.Drawing.Size(60, 21)
        Me.Vid26.TabIndex = 324
        Me.Vid26.Text = "-"
        Me.Vid26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid26.valrevexDisableBackColor = True
        Me.Vid26.valrevexDisableText = True
        Me.Vid26.valrevexDpArrayIndex = 25
        Me.Vid26.valrevexDpName = "Default Qvlan"
        '
        'Vid20
        '
        Me.Vid20.BackColor = System.Drawing.SystemColors.Control
        Me.Vid20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid20.ForeColor = System.Drawing.Color.Black
        Me.Vid20.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid20.Location = New System.Drawing.Point(184, 106)
        Me.Vid20.Name = "Vid20"
        Me.Vid20.Size = New System.Drawing.Size(60, 21)
        Me.Vid20.TabIndex = 318
        Me.Vid20.Text = "-"
        Me.Vid20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid20.valrevexDisableBackColor = True
        Me.Vid20.valrevexDisableText = True
        Me.Vid20.valrevexDpArrayIndex = 19
        Me.Vid20.valrevexDpName = "Default Qvlan"
        '
        'Vid24
        '
        Me.Vid24.BackColor = System.Drawing.SystemColors.Control
        Me.Vid24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid24.ForeColor = System.Drawing.Color.Black
        Me.Vid24.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid24.Location = New System.Drawing.Point(184, 190)
        Me.Vid24.Name = "Vid24"
        Me.Vid24.Size = New System.Drawing.Size(60, 21)
        Me.Vid24.TabIndex = 322
        Me.Vid24.Text = "-"
        Me.Vid24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid24.valrevexDisableBackColor = True
        Me.Vid24.valrevexDisableText = True
        Me.Vid24.valrevexDpArrayIndex = 23
        Me.Vid24.valrevexDpName = "Default Qvlan"
        '
        'Vid18
        '
        Me.Vid18.BackColor = System.Drawing.SystemColors.Control
        Me.Vid18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid18.ForeColor = System.Drawing.Color.Black
        Me.Vid18.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid18.Location = New System.Drawing.Point(184, 64)
        Me.Vid18.Name = "Vid18"
        Me.Vid18.Size = New System.Drawing.Size(60, 21)
        Me.Vid18.TabIndex = 316
        Me.Vid18.Text = "-"
        Me.Vid18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid18.valrevexDisableBackColor = True
        Me.Vid18.valrevexDisableText = True
        Me.Vid18.valrevexDpArrayIndex = 17
        Me.Vid18.valrevexDpName = "Default Qvlan"
        '
        'Vid28
        '
        Me.Vid28.BackColor = System.Drawing.SystemColors.Control
        Me.Vid28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid28.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid28.ForeColor = System.Drawing.Color.Black
        Me.Vid28.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid28.Location = New System.Drawing.Point(184, 274)
        Me.Vid28.Name = "Vid28"
        Me.Vid28.Size = New System.Drawing.Size(60, 21)
        Me.Vid28.TabIndex = 326
        Me.Vid28.Text = "-"
        Me.Vid28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid28.valrevexDisableBackColor = True
        Me.Vid28.valrevexDisableText = True
        Me.Vid28.valrevexDpArrayIndex = 27
        Me.Vid28.valrevexDpName = "Default Qvlan"
        '
        'Vid25
        '
        Me.Vid25.BackColor = System.Drawing.SystemColors.Control
        Me.Vid25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid25.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid25.ForeColor = System.Drawing.Color.Black
        Me.Vid25.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid25.Location = New System.Drawing.Point(184, 211)
        Me.Vid25.Name = "Vid25"
        Me.Vid25.Size = New System.Drawing.Size(60, 21)
        Me.Vid25.TabIndex = 323
        Me.Vid25.Text = "-"
        Me.Vid25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid25.valrevexDisableBackColor = True
        Me.Vid25.valrevexDisableText = True
        Me.Vid25.valrevexDpArrayIndex = 24
        Me.Vid25.valrevexDpName = "Default Qvlan"
        '
        'Vid19
        '
        Me.Vid19.BackColor = System.Drawing.SystemColors.Control
        Me.Vid19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid19.ForeColor = System.Drawing.Color.Black
        Me.Vid19.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid19.Location = New System.Drawing.Point(184, 85)
        Me.Vid19.Name = "Vid19"
        Me.Vid19.Size = New System.Drawing.Size(60, 21)
        Me.Vid19.TabIndex = 317
        Me.Vid19.Text = "-"
        Me.Vid19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid19.valrevexDisableBackColor = True
        Me.Vid19.valrevexDisableText = True
        Me.Vid19.valrevexDpArrayIndex = 18
        Me.Vid19.valrevexDpName = "Default Qvlan"
        '
        'Vid23
        '
        Me.Vid23.BackColor = System.Drawing.SystemColors.Control
        Me.Vid23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid23.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid23.ForeColor = System.Drawing.Color.Black
        Me.Vid23.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid23.Location = New System.Drawing.Point(184, 169)
        Me.Vid23.Name = "Vid23"
        Me.Vid23.Size = New System.Drawing.Size(60, 21)
        Me.Vid23.TabIndex = 321
        Me.Vid23.Text = "-"
        Me.Vid23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid23.valrevexDisableBackColor = True
        Me.Vid23.valrevexDisableText = True
        Me.Vid23.valrevexDpArrayIndex = 22
        Me.Vid23.valrevexDpName = "Default Qvlan"
        '
        'Vid17
        '
        Me.Vid17.BackColor = System.Drawing.SystemColors.Control
        Me.Vid17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid17.ForeColor = System.Drawing.Color.Black
        Me.Vid17.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid17.Location = New System.Drawing.Point(184, 43)
        Me.Vid17.Name = "Vid17"
        Me.Vid17.Size = New System.Drawing.Size(60, 21)
        Me.Vid17.TabIndex = 315
        Me.Vid17.Text = "-"
        Me.Vid17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid17.valrevexDisableBackColor = True
        Me.Vid17.valrevexDisableText = True
        Me.Vid17.valrevexDpArrayIndex = 16
        Me.Vid17.valrevexDpName = "Default Qvlan"
        '
        'Vid22
        '
        Me.Vid22.BackColor = System.Drawing.SystemColors.Control
        Me.Vid22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid22.ForeColor = System.Drawing.Color.Black
        Me.Vid22.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid22.Location = New System.Drawing.Point(184, 148)
        Me.Vid22.Name = "Vid22"
        Me.Vid22.Size = New System.Drawing.Size(60, 21)
        Me.Vid22.TabIndex = 320
        Me.Vid22.Text = "-"
        Me.Vid22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid22.valrevexDisableBackColor = True
        Me.Vid22.valrevexDisableText = True
        Me.Vid22.valrevexDpArrayIndex = 21
        Me.Vid22.valrevexDpName = "Default Qvlan"
        '
        'Vid16
        '
        Me.Vid16.BackColor = System.Drawing.SystemColors.Control
        Me.Vid16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Vid16.ForeColor = System.Drawing.Color.Black
        Me.Vid16.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid16.Location = New System.Drawing.Point(184, 22)
        Me.Vid16.Name = "Vid16"
        Me.Vid16.Size = New System.Drawing.Size(60, 21)
        Me.Vid16.TabIndex = 314
        Me.Vid16.Text = "-"
        Me.Vid16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid16.valrevexDisableBackColor = True
        Me.Vid16.valrevexDisableText = True
        Me.Vid16.valrevexDpArrayIndex = 15
        Me.Vid16.valrevexDpName = "Default Qvlan"
        '
        'Vid15
        '
        Me.Vid15.BackColor = System.Drawing.SystemColors.Control
        Me.Vid15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid15.ForeColor = System.Drawing.Color.Black
        Me.Vid15.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid15.Location = New System.Drawing.Point(56, 316)
        Me.Vid15.Name = "Vid15"
        Me.Vid15.Size = New System.Drawing.Size(60, 21)
        Me.Vid15.TabIndex = 313
        Me.Vid15.Text = "-"
        Me.Vid15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid15.valrevexDisableBackColor = True
        Me.Vid15.valrevexDisableText = True
        Me.Vid15.valrevexDpArrayIndex = 14
        Me.Vid15.valrevexDpName = "Default Qvlan"
        '
        'Vid12
        '
        Me.Vid12.BackColor = System.Drawing.SystemColors.Control
        Me.Vid12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid12.ForeColor = System.Drawing.Color.Black
        Me.Vid12.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid12.Location = New System.Drawing.Point(56, 253)
        Me.Vid12.Name = "Vid12"
        Me.Vid12.Size = New System.Drawing.Size(60, 21)
        Me.Vid12.TabIndex = 310
        Me.Vid12.Text = "-"
        Me.Vid12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid12.valrevexDisableBackColor = True
        Me.Vid12.valrevexDisableText = True
        Me.Vid12.valrevexDpArrayIndex = 11
        Me.Vid12.valrevexDpName = "Default Qvlan"
        '
        'Vid6
        '
        Me.Vid6.BackColor = System.Drawing.SystemColors.Control
        Me.Vid6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid6.ForeColor = System.Drawing.Color.Black
        Me.Vid6.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid6.Location = New System.Drawing.Point(56, 127)
        Me.Vid6.Name = "Vid6"
        Me.Vid6.Size = New System.Drawing.Size(60, 21)
        Me.Vid6.TabIndex = 304
        Me.Vid6.Text = "-"
        Me.Vid6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid6.valrevexDisableBackColor = True
        Me.Vid6.valrevexDisableText = True
        Me.Vid6.valrevexDpArrayIndex = 5
        Me.Vid6.valrevexDpName = "Default Qvlan"
        '
        'Vid14
        '
        Me.Vid14.BackColor = System.Drawing.SystemColors.Control
        Me.Vid14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid14.ForeColor = System.Drawing.Color.Black
        Me.Vid14.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid14.Location = New System.Drawing.Point(56, 295)
        Me.Vid14.Name = "Vid14"
        Me.Vid14.Size = New System.Drawing.Size(60, 21)
        Me.Vid14.TabIndex = 312
        Me.Vid14.Text = "-"
        Me.Vid14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid14.valrevexDisableBackColor = True
        Me.Vid14.valrevexDisableText = True
        Me.Vid14.valrevexDpArrayIndex = 13
        Me.Vid14.valrevexDpName = "Default Qvlan"
        '
        'Vid11
        '
        Me.Vid11.BackColor = System.Drawing.SystemColors.Control
        Me.Vid11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid11.ForeColor = System.Drawing.Color.Black
        Me.Vid11.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid11.Location = New System.Drawing.Point(56, 232)
        Me.Vid11.Name = "Vid11"
        Me.Vid11.Size = New System.Drawing.Size(60, 21)
        Me.Vid11.TabIndex = 309
        Me.Vid11.Text = "-"
        Me.Vid11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid11.valrevexDisableBackColor = True
        Me.Vid11.valrevexDisableText = True
        Me.Vid11.valrevexDpArrayIndex = 10
        Me.Vid11.valrevexDpName = "Default Qvlan"
        '
        'Vid5
        '
        Me.Vid5.BackColor = System.Drawing.SystemColors.Control
        Me.Vid5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid5.ForeColor = System.Drawing.Color.Black
        Me.Vid5.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid5.Location = New System.Drawing.Point(56, 106)
        Me.Vid5.Name = "Vid5"
        Me.Vid5.Size = New System.Drawing.Size(60, 21)
        Me.Vid5.TabIndex = 303
        Me.Vid5.Text = "-"
        Me.Vid5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid5.valrevexDisableBackColor = True
        Me.Vid5.valrevexDisableText = True
        Me.Vid5.valrevexDpArrayIndex = 4
        Me.Vid5.valrevexDpName = "Default Qvlan"
        '
        'Vid9
        '
        Me.Vid9.BackColor = System.Drawing.SystemColors.Control
        Me.Vid9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid9.ForeColor = System.Drawing.Color.Black
        Me.Vid9.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid9.Location = New System.Drawing.Point(56, 190)
        Me.Vid9.Name = "Vid9"
        Me.Vid9.Size = New System.Drawing.Size(60, 21)
        Me.Vid9.TabIndex = 307
        Me.Vid9.Text = "-"
        Me.Vid9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid9.valrevexDisableBackColor = True
        Me.Vid9.valrevexDisableText = True
        Me.Vid9.valrevexDpArrayIndex = 8
        Me.Vid9.valrevexDpName = "Default Qvlan"
        '
        'Vid3
        '
        Me.Vid3.BackColor = System.Drawing.SystemColors.Control
        Me.Vid3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid3.ForeColor = System.Drawing.Color.Black
        Me.Vid3.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid3.Location = New System.Drawing.Point(56, 64)
        Me.Vid3.Name = "Vid3"
        Me.Vid3.Size = New System.Drawing.Size(60, 21)
        Me.Vid3.TabIndex = 301
        Me.Vid3.Text = "-"
        Me.Vid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid3.valrevexDisableBackColor = True
        Me.Vid3.valrevexDisableText = True
        Me.Vid3.valrevexDpArrayIndex = 2
        Me.Vid3.valrevexDpName = "Default Qvlan"
        '
        'Vid13
        '
        Me.Vid13.BackColor = System.Drawing.SystemColors.Control
        Me.Vid13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid13.ForeColor = System.Drawing.Color.Black
        Me.Vid13.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid13.Location = New System.Drawing.Point(56, 274)
        Me.Vid13.Name = "Vid13"
        Me.Vid13.Size = New System.Drawing.Size(60, 21)
        Me.Vid13.TabIndex = 311
        Me.Vid13.Text = "-"
        Me.Vid13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid13.valrevexDisableBackColor = True
        Me.Vid13.valrevexDisableText = True
        Me.Vid13.valrevexDpArrayIndex = 12
        Me.Vid13.valrevexDpName = "Default Qvlan"
        '
        'Vid10
        '
        Me.Vid10.BackColor = System.Drawing.SystemColors.Control
        Me.Vid10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid10.ForeColor = System.Drawing.Color.Black
        Me.Vid10.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid10.Location = New System.Drawing.Point(56, 211)
        Me.Vid10.Name = "Vid10"
        Me.Vid10.Size = New System.Drawing.Size(60, 21)
        Me.Vid10.TabIndex = 308
        Me.Vid10.Text = "-"
        Me.Vid10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid10.valrevexDisableBackColor = True
        Me.Vid10.valrevexDisableText = True
        Me.Vid10.valrevexDpArrayIndex = 9
        Me.Vid10.valrevexDpName = "Default Qvlan"
        '
        'Vid4
        '
        Me.Vid4.BackColor = System.Drawing.SystemColors.Control
        Me.Vid4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid4.ForeColor = System.Drawing.Color.Black
        Me.Vid4.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid4.Location = New System.Drawing.Point(56, 85)
        Me.Vid4.Name = "Vid4"
        Me.Vid4.Size = New System.Drawing.Size(60, 21)
        Me.Vid4.TabIndex = 302
        Me.Vid4.Text = "-"
        Me.Vid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid4.valrevexDisableBackColor = True
        Me.Vid4.valrevexDisableText = True
        Me.Vid4.valrevexDpArrayIndex = 3
        Me.Vid4.valrevexDpName = "Default Qvlan"
        '
        'Vid8
        '
        Me.Vid8.BackColor = System.Drawing.SystemColors.Control
        Me.Vid8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid8.ForeColor = System.Drawing.Color.Black
        Me.Vid8.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid8.Location = New System.Drawing.Point(56, 169)
        Me.Vid8.Name = "Vid8"
        Me.Vid8.Size = New System.Drawing.Size(60, 21)
        Me.Vid8.TabIndex = 306
        Me.Vid8.Text = "-"
        Me.Vid8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid8.valrevexDisableBackColor = True
        Me.Vid8.valrevexDisableText = True
        Me.Vid8.valrevexDpArrayIndex = 7
        Me.Vid8.valrevexDpName = "Default Qvlan"
        '
        'Vid2
        '
        Me.Vid2.BackColor = System.Drawing.SystemColors.Control
        Me.Vid2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid2.ForeColor = System.Drawing.Color.Black
        Me.Vid2.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid2.Location = New System.Drawing.Point(56, 43)
        Me.Vid2.Name = "Vid2"
        Me.Vid2.Size = New System.Drawing.Size(60, 21)
        Me.Vid2.TabIndex = 300
        Me.Vid2.Text = "-"
        Me.Vid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid2.valrevexDisableBackColor = True
        Me.Vid2.valrevexDisableText = True
        Me.Vid2.valrevexDpArrayIndex = 1
        Me.Vid2.valrevexDpName = "Default Qvlan"
        '
        'Vid7
        '
        Me.Vid7.BackColor = System.Drawing.SystemColors.Control
        Me.Vid7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid7.ForeColor = System.Drawing.Color.Black
        Me.Vid7.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid7.Location = New System.Drawing.Point(56, 148)
        Me.Vid7.Name = "Vid7"
        Me.Vid7.Size = New System.Drawing.Size(60, 21)
        Me.Vid7.TabIndex = 305
        Me.Vid7.Text = "-"
        Me.Vid7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid7.valrevexDisableBackColor = True
        Me.Vid7.valrevexDisableText = True
        Me.Vid7.valrevexDpArrayIndex = 6
        Me.Vid7.valrevexDpName = "Default Qvlan"
        '
        'Vid1
        '
        Me.Vid1.BackColor = System.Drawing.SystemColors.Control
        Me.Vid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vid1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vid1.ForeColor = System.Drawing.Color.Black
        Me.Vid1.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Vid1.Location = New System.Drawing.Point(56, 22)
        Me.Vid1.Name = "Vid1"
        Me.Vid1.Size = New System.Drawing.Size(60, 21)
        Me.Vid1.TabIndex = 299
        Me.Vid1.Text = "-"
        Me.Vid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vid1.valrevexDisableBackColor = True
        Me.Vid1.valrevexDisableText = True
        Me.Vid1.valrevexDpName = "Default Qvlan"
        '
        'Include60
        '
        Me.Include60.Location = New System.Drawing.Point(416, 316)
        Me.Include60.Name = "Include60"
        Me.Include60.Size = New System.Drawing.Size(21, 21)
        Me.Include60.TabIndex = 294
        Me.Include60.UseVisualStyleBackColor = True
        Me.Include60.valrevexDisableBackColor = False
        Me.Include60.valrevexDisableText = False
        Me.Include60.valrevexDpArrayIndex = 59
        Me.Include60.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include45
        '
        Me.Include45.Location = New System.Drawing.Point(288, 316)
        Me.Include45.Name = "Include45"
        Me.Include45.Size = New System.Drawing.Size(21, 21)
        Me.Include45.TabIndex = 279
        Me.Include45.UseVisualStyleBackColor = True
        Me.Include45.valrevexDisableBackColor = False
        Me.Include45.valrevexDisableText = False
        Me.Include45.valrevexDpArrayIndex = 44
        Me.Include45.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include30
        '
        Me.Include30.Location = New System.Drawing.Point(160, 316)
        Me.Include30.Name = "Include30"
        Me.Include30.Size = New System.Drawing.Size(21, 21)
        Me.Include30.TabIndex = 264
        Me.Include30.UseVisualStyleBackColor = True
        Me.Include30.valrevexDisableBackColor = False
        Me.Include30.valrevexDisableText = False
        Me.Include30.valrevexDpArrayIndex = 29
        Me.Include30.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include15
        '
        Me.Include15.Location = New System.Drawing.Point(32, 316)
        Me.Include15.Name = "Include15"
        Me.Include15.Size = New System.Drawing.Size(21, 21)
        Me.Include15.TabIndex = 249
        Me.Include15.UseVisualStyleBackColor = True
        Me.Include15.valrevexDisableBackColor = False
        Me.Include15.valrevexDisableText = False
        Me.Include15.valrevexDpArrayIndex = 14
        Me.Include15.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include59
        '
        Me.Include59.Location = New System.Drawing.Point(416, 295)
        Me.Include59.Name = "Include59"
        Me.Include59.Size = New System.Drawing.Size(21, 21)
        Me.Include59.TabIndex = 293
        Me.Include59.UseVisualStyleBackColor = True
        Me.Include59.valrevexDisableBackColor = False
        Me.Include59.valrevexDisableText = False
        Me.Include59.valrevexDpArrayIndex = 58
        Me.Include59.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include44
        '
        Me.Include44.Location = New System.Drawing.Point(288, 295)
        Me.Include44.Name = "Include44"
        Me.Include44.Size = New System.Drawing.Size(21, 21)
        Me.Include44.TabIndex = 278
        Me.Include44.UseVisualStyleBackColor = True
        Me.Include44.valrevexDisableBackColor = False
        Me.Include44.valrevexDisableText = False
        Me.Include44.valrevexDpArrayIndex = 43
        Me.Include44.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include29
        '
        Me.Include29.Location = New System.Drawing.Point(160, 295)
        Me.Include29.Name = "Include29"
        Me.Include29.Size = New System.Drawing.Size(21, 21)
        Me.Include29.TabIndex = 263
        Me.Include29.UseVisualStyleBackColor = True
        Me.Include29.valrevexDisableBackColor = False
        Me.Include29.valrevexDisableText = False
        Me.Include29.valrevexDpArrayIndex = 28
        Me.Include29.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include14
        '
        Me.Include14.Location = New System.Drawing.Point(32, 295)
        Me.Include14.Name = "Include14"
        Me.Include14.Size = New System.Drawing.Size(21, 21)
        Me.Include14.TabIndex = 248
        Me.Include14.UseVisualStyleBackColor = True
        Me.Include14.valrevexDisableBackColor = False
        Me.Include14.valrevexDisableText = False
        Me.Include14.valrevexDpArrayIndex = 13
        Me.Include14.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include58
        '
        Me.Include58.Location = New System.Drawing.Point(416, 274)
        Me.Include58.Name = "Include58"
        Me.Include58.Size = New System.Drawing.Size(21, 21)
        Me.Include58.TabIndex = 292
        Me.Include58.UseVisualStyleBackColor = True
        Me.Include58.valrevexDisableBackColor = False
        Me.Include58.valrevexDisableText = False
        Me.Include58.valrevexDpArrayIndex = 57
        Me.Include58.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include43
        '
        Me.Include43.Location = New System.Drawing.Point(288, 274)
        Me.Include43.Name = "Include43"
        Me.Include43.Size = New System.Drawing.Size(21, 21)
        Me.Include43.TabIndex = 277
        Me.Include43.UseVisualStyleBackColor = True
        Me.Include43.valrevexDisableBackColor = False
        Me.Include43.valrevexDisableText = False
        Me.Include43.valrevexDpArrayIndex = 42
        Me.Include43.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include28
        '
        Me.Include28.Location = New System.Drawing.Point(160, 274)
        Me.Include28.Name = "Include28"
        Me.Include28.Size = New System.Drawing.Size(21, 21)
        Me.Include28.TabIndex = 262
        Me.Include28.UseVisualStyleBackColor = True
        Me.Include28.valrevexDisableBackColor = False
        Me.Include28.valrevexDisableText = False
        Me.Include28.valrevexDpArrayIndex = 27
        Me.Include28.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include13
        '
        Me.Include13.Location = New System.Drawing.Point(32, 274)
        Me.Include13.Name = "Include13"
        Me.Include13.Size = New System.Drawing.Size(21, 21)
        Me.Include13.TabIndex = 247
        Me.Include13.UseVisualStyleBackColor = True
        Me.Include13.valrevexDisableBackColor = False
        Me.Include13.valrevexDisableText = False
        Me.Include13.valrevexDpArrayIndex = 12
        Me.Include13.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include57
        '
        Me.Include57.Location = New System.Drawing.Point(416, 253)
        Me.Include57.Name = "Include57"
        Me.Include57.Size = New System.Drawing.Size(21, 21)
        Me.Include57.TabIndex = 291
        Me.Include57.UseVisualStyleBackColor = True
        Me.Include57.valrevexDisableBackColor = False
        Me.Include57.valrevexDisableText = False
        Me.Include57.valrevexDpArrayIndex = 56
        Me.Include57.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include42
        '
        Me.Include42.Location = New System.Drawing.Point(288, 253)
        Me.Include42.Name = "Include42"
        Me.Include42.Size = New System.Drawing.Size(21, 21)
        Me.Include42.TabIndex = 276
        Me.Include42.UseVisualStyleBackColor = True
        Me.Include42.valrevexDisableBackColor = False
        Me.Include42.valrevexDisableText = False
        Me.Include42.valrevexDpArrayIndex = 41
        Me.Include42.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include27
        '
        Me.Include27.Location = New System.Drawing.Point(160, 253)
        Me.Include27.Name = "Include27"
        Me.Include27.Size = New System.Drawing.Size(21, 21)
        Me.Include27.TabIndex = 261
        Me.Include27.UseVisualStyleBackColor = True
        Me.Include27.valrevexDisableBackColor = False
        Me.Include27.valrevexDisableText = False
        Me.Include27.valrevexDpArrayIndex = 26
        Me.Include27.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include12
        '
        Me.Include12.Location = New System.Drawing.Point(32, 253)
        Me.Include12.Name = "Include12"
        Me.Include12.Size = New System.Drawing.Size(21, 21)
        Me.Include12.TabIndex = 246
        Me.Include12.UseVisualStyleBackColor = True
        Me.Include12.valrevexDisableBackColor = False
        Me.Include12.valrevexDisableText = False
        Me.Include12.valrevexDpArrayIndex = 11
        Me.Include12.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include56
        '
        Me.Include56.Location = New System.Drawing.Point(416, 232)
        Me.Include56.Name = "Include56"
        Me.Include56.Size = New System.Drawing.Size(21, 21)
        Me.Include56.TabIndex = 290
        Me.Include56.UseVisualStyleBackColor = True
        Me.Include56.valrevexDisableBackColor = False
        Me.Include56.valrevexDisableText = False
        Me.Include56.valrevexDpArrayIndex = 55
        Me.Include56.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include41
        '
        Me.Include41.Location = New System.Drawing.Point(288, 232)
        Me.Include41.Name = "Include41"
        Me.Include41.Size = New System.Drawing.Size(21, 21)
        Me.Include41.TabIndex = 275
        Me.Include41.UseVisualStyleBackColor = True
        Me.Include41.valrevexDisableBackColor = False
        Me.Include41.valrevexDisableText = False
        Me.Include41.valrevexDpArrayIndex = 40
        Me.Include41.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include26
        '
        Me.Include26.Location = New System.Drawing.Point(160, 232)
        Me.Include26.Name = "Include26"
        Me.Include26.Size = New System.Drawing.Size(21, 21)
        Me.Include26.TabIndex = 260
        Me.Include26.UseVisualStyleBackColor = True
        Me.Include26.valrevexDisableBackColor = False
        Me.Include26.valrevexDisableText = False
        Me.Include26.valrevexDpArrayIndex = 25
        Me.Include26.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include11
        '
        Me.Include11.Location = New System.Drawing.Point(32, 232)
        Me.Include11.Name = "Include11"
        Me.Include11.Size = New System.Drawing.Size(21, 21)
        Me.Include11.TabIndex = 245
        Me.Include11.UseVisualStyleBackColor = True
        Me.Include11.valrevexDisableBackColor = False
        Me.Include11.valrevexDisableText = False
        Me.Include11.valrevexDpArrayIndex = 10
        Me.Include11.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include55
        '
        Me.Include55.Location = New System.Drawing.Point(416, 211)
        Me.Include55.Name = "Include55"
        Me.Include55.Size = New System.Drawing.Size(21, 21)
        Me.Include55.TabIndex = 289
        Me.Include55.UseVisualStyleBackColor = True
        Me.Include55.valrevexDisableBackColor = False
        Me.Include55.valrevexDisableText = False
        Me.Include55.valrevexDpArrayIndex = 54
        Me.Include55.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include40
        '
        Me.Include40.Location = New System.Drawing.Point(288, 211)
        Me.Include40.Name = "Include40"
        Me.Include40.Size = New System.Drawing.Size(21, 21)
        Me.Include40.TabIndex = 274
        Me.Include40.UseVisualStyleBackColor = True
        Me.Include40.valrevexDisableBackColor = False
        Me.Include40.valrevexDisableText = False
        Me.Include40.valrevexDpArrayIndex = 39
        Me.Include40.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include25
        '
        Me.Include25.Location = New System.Drawing.Point(160, 211)
        Me.Include25.Name = "Include25"
        Me.Include25.Size = New System.Drawing.Size(21, 21)
        Me.Include25.TabIndex = 259
        Me.Include25.UseVisualStyleBackColor = True
        Me.Include25.valrevexDisableBackColor = False
        Me.Include25.valrevexDisableText = False
        Me.Include25.valrevexDpArrayIndex = 24
        Me.Include25.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include10
        '
        Me.Include10.Location = New System.Drawing.Point(32, 211)
        Me.Include10.Name = "Include10"
        Me.Include10.Size = New System.Drawing.Size(21, 21)
        Me.Include10.TabIndex = 244
        Me.Include10.UseVisualStyleBackColor = True
        Me.Include10.valrevexDisableBackColor = False
        Me.Include10.valrevexDisableText = False
        Me.Include10.valrevexDpArrayIndex = 9
        Me.Include10.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include54
        '
        Me.Include54.Location = New System.Drawing.Point(416, 190)
        Me.Include54.Name = "Include54"
        Me.Include54.Size = New System.Drawing.Size(21, 21)
        Me.Include54.TabIndex = 288
        Me.Include54.UseVisualStyleBackColor = True
        Me.Include54.valrevexDisableBackColor = False
        Me.Include54.valrevexDisableText = False
        Me.Include54.valrevexDpArrayIndex = 53
        Me.Include54.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include39
        '
        Me.Include39.Location = New System.Drawing.Point(288, 190)
        Me.Include39.Name = "Include39"
        Me.Include39.Size = New System.Drawing.Size(21, 21)
        Me.Include39.TabIndex = 273
        Me.Include39.UseVisualStyleBackColor = True
        Me.Include39.valrevexDisableBackColor = False
        Me.Include39.valrevexDisableText = False
        Me.Include39.valrevexDpArrayIndex = 38
        Me.Include39.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include24
        '
        Me.Include24.Location = New System.Drawing.Point(160, 190)
        Me.Include24.Name = "Include24"
        Me.Include24.Size = New System.Drawing.Size(21, 21)
        Me.Include24.TabIndex = 258
        Me.Include24.UseVisualStyleBackColor = True
        Me.Include24.valrevexDisableBackColor = False
        Me.Include24.valrevexDisableText = False
        Me.Include24.valrevexDpArrayIndex = 23
        Me.Include24.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include9
        '
        Me.Include9.Location = New System.Drawing.Point(32, 190)
        Me.Include9.Name = "Include9"
        Me.Include9.Size = New System.Drawing.Size(21, 21)
        Me.Include9.TabIndex = 243
        Me.Include9.UseVisualStyleBackColor = True
        Me.Include9.valrevexDisableBackColor = False
        Me.Include9.valrevexDisableText = False
        Me.Include9.valrevexDpArrayIndex = 8
        Me.Include9.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include53
        '
        Me.Include53.Location = New System.Drawing.Point(416, 169)
        Me.Include53.Name = "Include53"
        Me.Include53.Size = New System.Drawing.Size(21, 21)
        Me.Include53.TabIndex = 287
        Me.Include53.UseVisualStyleBackColor = True
        Me.Include53.valrevexDisableBackColor = False
        Me.Include53.valrevexDisableText = False
        Me.Include53.valrevexDpArrayIndex = 52
        Me.Include53.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include38
        '
        Me.Include38.Location = New System.Drawing.Point(288, 169)
        Me.Include38.Name = "Include38"
        Me.Include38.Size = New System.Drawing.Size(21, 21)
        Me.Include38.TabIndex = 272
        Me.Include38.UseVisualStyleBackColor = True
        Me.Include38.valrevexDisableBackColor = False
        Me.Include38.valrevexDisableText = False
        Me.Include38.valrevexDpArrayIndex = 37
        Me.Include38.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include23
        '
        Me.Include23.Location = New System.Drawing.Point(160, 169)
        Me.Include23.Name = "Include23"
        Me.Include23.Size = New System.Drawing.Size(21, 21)
        Me.Include23.TabIndex = 257
        Me.Include23.UseVisualStyleBackColor = True
        Me.Include23.valrevexDisableBackColor = False
        Me.Include23.valrevexDisableText = False
        Me.Include23.valrevexDpArrayIndex = 22
        Me.Include23.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include8
        '
        Me.Include8.Location = New System.Drawing.Point(32, 169)
        Me.Include8.Name = "Include8"
        Me.Include8.Size = New System.Drawing.Size(21, 21)
        Me.Include8.TabIndex = 242
        Me.Include8.UseVisualStyleBackColor = True
        Me.Include8.valrevexDisableBackColor = False
        Me.Include8.valrevexDisableText = False
        Me.Include8.valrevexDpArrayIndex = 7
        Me.Include8.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include52
        '
        Me.Include52.Location = New System.Drawing.Point(416, 148)
        Me.Include52.Name = "Include52"
        Me.Include52.Size = New System.Drawing.Size(21, 21)
        Me.Include52.TabIndex = 286
        Me.Include52.UseVisualStyleBackColor = True
        Me.Include52.valrevexDisableBackColor = False
        Me.Include52.valrevexDisableText = False
        Me.Include52.valrevexDpArrayIndex = 51
        Me.Include52.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include37
        '
        Me.Include37.Location = New System.Drawing.Point(288, 148)
        Me.Include37.Name = "Include37"
        Me.Include37.Size = New System.Drawing.Size(21, 21)
        Me.Include37.TabIndex = 271
        Me.Include37.UseVisualStyleBackColor = True
        Me.Include37.valrevexDisableBackColor = False
        Me.Include37.valrevexDisableText = False
        Me.Include37.valrevexDpArrayIndex = 36
        Me.Include37.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include22
        '
        Me.Include22.Location = New System.Drawing.Point(160, 148)
        Me.Include22.Name = "Include22"
        Me.Include22.Size = New System.Drawing.Size(21, 21)
        Me.Include22.TabIndex = 256
        Me.Include22.UseVisualStyleBackColor = True
        Me.Include22.valrevexDisableBackColor = False
        Me.Include22.valrevexDisableText = False
        Me.Include22.valrevexDpArrayIndex = 21
        Me.Include22.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include7
        '
        Me.Include7.Location = New System.Drawing.Point(32, 148)
        Me.Include7.Name = "Include7"
        Me.Include7.Size = New System.Drawing.Size(21, 21)
        Me.Include7.TabIndex = 241
        Me.Include7.UseVisualStyleBackColor = True
        Me.Include7.valrevexDisableBackColor = False
        Me.Include7.valrevexDisableText = False
        Me.Include7.valrevexDpArrayIndex = 6
        Me.Include7.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include51
        '
        Me.Include51.Location = New System.Drawing.Point(416, 127)
        Me.Include51.Name = "Include51"
        Me.Include51.Size = New System.Drawing.Size(21, 21)
        Me.Include51.TabIndex = 285
        Me.Include51.UseVisualStyleBackColor = True
        Me.Include51.valrevexDisableBackColor = False
        Me.Include51.valrevexDisableText = False
        Me.Include51.valrevexDpArrayIndex = 50
        Me.Include51.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include36
        '
        Me.Include36.Location = New System.Drawing.Point(288, 127)
        Me.Include36.Name = "Include36"
        Me.Include36.Size = New System.Drawing.Size(21, 21)
        Me.Include36.TabIndex = 270
        Me.Include36.UseVisualStyleBackColor = True
        Me.Include36.valrevexDisableBackColor = False
        Me.Include36.valrevexDisableText = False
        Me.Include36.valrevexDpArrayIndex = 35
        Me.Include36.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include21
        '
        Me.Include21.Location = New System.Drawing.Point(160, 127)
        Me.Include21.Name = "Include21"
        Me.Include21.Size = New System.Drawing.Size(21, 21)
        Me.Include21.TabIndex = 255
        Me.Include21.UseVisualStyleBackColor = True
        Me.Include21.valrevexDisableBackColor = False
        Me.Include21.valrevexDisableText = False
        Me.Include21.valrevexDpArrayIndex = 20
        Me.Include21.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include6
        '
        Me.Include6.Location = New System.Drawing.Point(32, 127)
        Me.Include6.Name = "Include6"
        Me.Include6.Size = New System.Drawing.Size(21, 21)
        Me.Include6.TabIndex = 240
        Me.Include6.UseVisualStyleBackColor = True
        Me.Include6.valrevexDisableBackColor = False
        Me.Include6.valrevexDisableText = False
        Me.Include6.valrevexDpArrayIndex = 5
        Me.Include6.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include50
        '
        Me.Include50.Location = New System.Drawing.Point(416, 106)
        Me.Include50.Name = "Include50"
        Me.Include50.Size = New System.Drawing.Size(21, 21)
        Me.Include50.TabIndex = 284
        Me.Include50.UseVisualStyleBackColor = True
        Me.Include50.valrevexDisableBackColor = False
        Me.Include50.valrevexDisableText = False
        Me.Include50.valrevexDpArrayIndex = 49
        Me.Include50.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include35
        '
        Me.Include35.Location = New System.Drawing.Point(288, 106)
        Me.Include35.Name = "Include35"
        Me.Include35.Size = New System.Drawing.Size(21, 21)
        Me.Include35.TabIndex = 269
        Me.Include35.UseVisualStyleBackColor = True
        Me.Include35.valrevexDisableBackColor = False
        Me.Include35.valrevexDisableText = False
        Me.Include35.valrevexDpArrayIndex = 34
        Me.Include35.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include20
        '
        Me.Include20.Location = New System.Drawing.Point(160, 106)
        Me.Include20.Name = "Include20"
        Me.Include20.Size = New System.Drawing.Size(21, 21)
        Me.Include20.TabIndex = 254
        Me.Include20.UseVisualStyleBackColor = True
        Me.Include20.valrevexDisableBackColor = False
        Me.Include20.valrevexDisableText = False
        Me.Include20.valrevexDpArrayIndex = 19
        Me.Include20.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include5
        '
        Me.Include5.Location = New System.Drawing.Point(32, 106)
        Me.Include5.Name = "Include5"
        Me.Include5.Size = New System.Drawing.Size(21, 21)
        Me.Include5.TabIndex = 239
        Me.Include5.UseVisualStyleBackColor = True
        Me.Include5.valrevexDisableBackColor = False
        Me.Include5.valrevexDisableText = False
        Me.Include5.valrevexDpArrayIndex = 4
        Me.Include5.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include49
        '
        Me.Include49.Location = New System.Drawing.Point(416, 85)
        Me.Include49.Name = "Include49"
        Me.Include49.Size = New System.Drawing.Size(21, 21)
        Me.Include49.TabIndex = 283
        Me.Include49.UseVisualStyleBackColor = True
        Me.Include49.valrevexDisableBackColor = False
        Me.Include49.valrevexDisableText = False
        Me.Include49.valrevexDpArrayIndex = 48
        Me.Include49.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include34
        '
        Me.Include34.Location = New System.Drawing.Point(288, 85)
        Me.Include34.Name = "Include34"
        Me.Include34.Size = New System.Drawing.Size(21, 21)
        Me.Include34.TabIndex = 268
        Me.Include34.UseVisualStyleBackColor = True
        Me.Include34.valrevexDisableBackColor = False
        Me.Include34.valrevexDisableText = False
        Me.Include34.valrevexDpArrayIndex = 33
        Me.Include34.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include19
        '
        Me.Include19.Location = New System.Drawing.Point(160, 85)
        Me.Include19.Name = "Include19"
        Me.Include19.Size = New System.Drawing.Size(21, 21)
        Me.Include19.TabIndex = 253
        Me.Include19.UseVisualStyleBackColor = True
        Me.Include19.valrevexDisableBackColor = False
        Me.Include19.valrevexDisableText = False
        Me.Include19.valrevexDpArrayIndex = 18
        Me.Include19.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include4
        '
        Me.Include4.Location = New System.Drawing.Point(32, 85)
        Me.Include4.Name = "Include4"
        Me.Include4.Size = New System.Drawing.Size(21, 21)
        Me.Include4.TabIndex = 238
        Me.Include4.UseVisualStyleBackColor = True
        Me.Include4.valrevexDisableBackColor = False
        Me.Include4.valrevexDisableText = False
        Me.Include4.valrevexDpArrayIndex = 3
        Me.Include4.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include48
        '
        Me.Include48.Location = New System.Drawing.Point(416, 64)
        Me.Include48.Name = "Include48"
        Me.Include48.Size = New System.Drawing.Size(21, 21)
        Me.Include48.TabIndex = 282
        Me.Include48.UseVisualStyleBackColor = True
        Me.Include48.valrevexDisableBackColor = False
        Me.Include48.valrevexDisableText = False
        Me.Include48.valrevexDpArrayIndex = 47
        Me.Include48.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include33
        '
        Me.Include33.Location = New System.Drawing.Point(288, 64)
        Me.Include33.Name = "Include33"
        Me.Include33.Size = New System.Drawing.Size(21, 21)
        Me.Include33.TabIndex = 267
        Me.Include33.UseVisualStyleBackColor = True
        Me.Include33.valrevexDisableBackColor = False
        Me.Include33.valrevexDisableText = False
        Me.Include33.valrevexDpArrayIndex = 32
        Me.Include33.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include18
        '
        Me.Include18.Location = New System.Drawing.Point(160, 64)
        Me.Include18.Name = "Include18"
        Me.Include18.Size = New System.Drawing.Size(21, 21)
        Me.Include18.TabIndex = 252
        Me.Include18.UseVisualStyleBackColor = True
        Me.Include18.valrevexDisableBackColor = False
        Me.Include18.valrevexDisableText = False
        Me.Include18.valrevexDpArrayIndex = 17
        Me.Include18.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include3
        '
        Me.Include3.Location = New System.Drawing.Point(32, 64)
        Me.Include3.Name = "Include3"
        Me.Include3.Size = New System.Drawing.Size(21, 21)
        Me.Include3.TabIndex = 237
        Me.Include3.UseVisualStyleBackColor = True
        Me.Include3.valrevexDisableBackColor = False
        Me.Include3.valrevexDisableText = False
        Me.Include3.valrevexDpArrayIndex = 2
        Me.Include3.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include47
        '
        Me.Include47.Location = New System.Drawing.Point(416, 43)
        Me.Include47.Name = "Include47"
        Me.Include47.Size = New System.Drawing.Size(21, 21)
        Me.Include47.TabIndex = 281
        Me.Include47.UseVisualStyleBackColor = True
        Me.Include47.valrevexDisableBackColor = False
        Me.Include47.valrevexDisableText = False
        Me.Include47.valrevexDpArrayIndex = 46
        Me.Include47.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include32
        '
        Me.Include32.Location = New System.Drawing.Point(288, 43)
        Me.Include32.Name = "Include32"
        Me.Include32.Size = New System.Drawing.Size(21, 21)
        Me.Include32.TabIndex = 266
        Me.Include32.UseVisualStyleBackColor = True
        Me.Include32.valrevexDisableBackColor = False
        Me.Include32.valrevexDisableText = False
        Me.Include32.valrevexDpArrayIndex = 31
        Me.Include32.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include17
        '
        Me.Include17.Location = New System.Drawing.Point(160, 43)
        Me.Include17.Name = "Include17"
        Me.Include17.Size = New System.Drawing.Size(21, 21)
        Me.Include17.TabIndex = 251
        Me.Include17.UseVisualStyleBackColor = True
        Me.Include17.valrevexDisableBackColor = False
        Me.Include17.valrevexDisableText = False
        Me.Include17.valrevexDpArrayIndex = 16
        Me.Include17.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include2
        '
        Me.Include2.Location = New System.Drawing.Point(32, 43)
        Me.Include2.Name = "Include2"
        Me.Include2.Size = New System.Drawing.Size(21, 21)
        Me.Include2.TabIndex = 236
        Me.Include2.UseVisualStyleBackColor = True
        Me.Include2.valrevexDisableBackColor = False
        Me.Include2.valrevexDisableText = False
        Me.Include2.valrevexDpArrayIndex = 1
        Me.Include2.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include46
        '
        Me.Include46.Location = New System.Drawing.Point(416, 22)
        Me.Include46.Name = "Include46"
        Me.Include46.Size = New System.Drawing.Size(21, 21)
        Me.Include46.TabIndex = 280
        Me.Include46.UseVisualStyleBackColor = True
        Me.Include46.valrevexDisableBackColor = False
        Me.Include46.valrevexDisableText = False
        Me.Include46.valrevexDpArrayIndex = 45
        Me.Include46.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include31
        '
        Me.Include31.Location = New System.Drawing.Point(288, 22)
        Me.Include31.Name = "Include31"
        Me.Include31.Size = New System.Drawing.Size(21, 21)
        Me.Include31.TabIndex = 265
        Me.Include31.UseVisualStyleBackColor = True
        Me.Include31.valrevexDisableBackColor = False
        Me.Include31.valrevexDisableText = False
        Me.Include31.valrevexDpArrayIndex = 30
        Me.Include31.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include16
        '
        Me.Include16.Location = New System.Drawing.Point(160, 22)
        Me.Include16.Name = "Include16"
        Me.Include16.Size = New System.Drawing.Size(21, 21)
        Me.Include16.TabIndex = 250
        Me.Include16.UseVisualStyleBackColor = True
        Me.Include16.valrevexDisableBackColor = False
        Me.Include16.valrevexDisableText = False
        Me.Include16.valrevexDpArrayIndex = 15
        Me.Include16.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'Include1
        '
        Me.Include1.Location = New System.Drawing.Point(32, 22)
        Me.Include1.Name = "Include1"
        Me.Include1.Size = New System.Drawing.Size(21, 21)
        Me.Include1.TabIndex = 235
        Me.Include1.UseVisualStyleBackColor = True
        Me.Include1.valrevexDisableBackColor = False
        Me.Include1.valrevexDisableText = False
        Me.Include1.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid60
        '
        Me.lblVid60.Location = New System.Drawing.Point(392, 316)
        Me.lblVid60.Name = "lblVid60"
        Me.lblVid60.Size = New System.Drawing.Size(20, 21)
        Me.lblVid60.TabIndex = 234
        Me.lblVid60.Text = "60"
        Me.lblVid60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid60.valrevexDpArrayIndex = 59
        Me.lblVid60.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid59
        '
        Me.lblVid59.Location = New System.Drawing.Point(392, 295)
        Me.lblVid59.Name = "lblVid59"
        Me.lblVid59.Size = New System.Drawing.Size(20, 21)
        Me.lblVid59.TabIndex = 233
        Me.lblVid59.Text = "59"
        Me.lblVid59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid59.valrevexDpArrayIndex = 58
        Me.lblVid59.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid58
        '
        Me.lblVid58.Location = New System.Drawing.Point(392, 274)
        Me.lblVid58.Name = "lblVid58"
        Me.lblVid58.Size = New System.Drawing.Size(20, 21)
        Me.lblVid58.TabIndex = 232
        Me.lblVid58.Text = "58"
        Me.lblVid58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid58.valrevexDpArrayIndex = 57
        Me.lblVid58.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid57
        '
        Me.lblVid57.Location = New System.Drawing.Point(392, 253)
        Me.lblVid57.Name = "lblVid57"
        Me.lblVid57.Size = New System.Drawing.Size(20, 21)
        Me.lblVid57.TabIndex = 231
        Me.lblVid57.Text = "57"
        Me.lblVid57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid57.valrevexDpArrayIndex = 56
        Me.lblVid57.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid56
        '
        Me.lblVid56.Location = New System.Drawing.Point(392, 232)
        Me.lblVid56.Name = "lblVid56"
        Me.lblVid56.Size = New System.Drawing.Size(20, 21)
        Me.lblVid56.TabIndex = 230
        Me.lblVid56.Text = "56"
        Me.lblVid56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid56.valrevexDpArrayIndex = 55
        Me.lblVid56.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid55
        '
        Me.lblVid55.Location = New System.Drawing.Point(392, 211)
        Me.lblVid55.Name = "lblVid55"
        Me.lblVid55.Size = New System.Drawing.Size(20, 21)
        Me.lblVid55.TabIndex = 229
        Me.lblVid55.Text = "55"
        Me.lblVid55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid55.valrevexDpArrayIndex = 54
        Me.lblVid55.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid54
        '
        Me.lblVid54.Location = New System.Drawing.Point(392, 190)
        Me.lblVid54.Name = "lblVid54"
        Me.lblVid54.Size = New System.Drawing.Size(20, 21)
        Me.lblVid54.TabIndex = 228
        Me.lblVid54.Text = "54"
        Me.lblVid54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid54.valrevexDpArrayIndex = 53
        Me.lblVid54.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid53
        '
        Me.lblVid53.Location = New System.Drawing.Point(392, 169)
        Me.lblVid53.Name = "lblVid53"
        Me.lblVid53.Size = New System.Drawing.Size(20, 21)
        Me.lblVid53.TabIndex = 227
        Me.lblVid53.Text = "53"
        Me.lblVid53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid53.valrevexDpArrayIndex = 52
        Me.lblVid53.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid52
        '
        Me.lblVid52.Location = New System.Drawing.Point(392, 148)
        Me.lblVid52.Name = "lblVid52"
        Me.lblVid52.Size = New System.Drawing.Size(20, 21)
        Me.lblVid52.TabIndex = 226
        Me.lblVid52.Text = "52"
        Me.lblVid52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid52.valrevexDpArrayIndex = 51
        Me.lblVid52.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid51
        '
        Me.lblVid51.Location = New System.Drawing.Point(392, 127)
        Me.lblVid51.Name = "lblVid51"
        Me.lblVid51.Size = New System.Drawing.Size(20, 21)
        Me.lblVid51.TabIndex = 225
        Me.lblVid51.Text = "51"
        Me.lblVid51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid51.valrevexDpArrayIndex = 50
        Me.lblVid51.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid50
        '
        Me.lblVid50.Location = New System.Drawing.Point(392, 106)
        Me.lblVid50.Name = "lblVid50"
        Me.lblVid50.Size = New System.Drawing.Size(20, 21)
        Me.lblVid50.TabIndex = 224
        Me.lblVid50.Text = "50"
        Me.lblVid50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid50.valrevexDpArrayIndex = 49
        Me.lblVid50.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid49
        '
        Me.lblVid49.Location = New System.Drawing.Point(392, 85)
        Me.lblVid49.Name = "lblVid49"
        Me.lblVid49.Size = New System.Drawing.Size(20, 21)
        Me.lblVid49.TabIndex = 223
        Me.lblVid49.Text = "49"
        Me.lblVid49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid49.valrevexDpArrayIndex = 48
        Me.lblVid49.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid48
        '
        Me.lblVid48.Location = New System.Drawing.Point(392, 64)
        Me.lblVid48.Name = "lblVid48"
        Me.lblVid48.Size = New System.Drawing.Size(20, 21)
        Me.lblVid48.TabIndex = 222
        Me.lblVid48.Text = "48"
        Me.lblVid48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid48.valrevexDpArrayIndex = 47
        Me.lblVid48.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid47
        '
        Me.lblVid47.Location = New System.Drawing.Point(392, 43)
        Me.lblVid47.Name = "lblVid47"
        Me.lblVid47.Size = New System.Drawing.Size(20, 21)
        Me.lblVid47.TabIndex = 221
        Me.lblVid47.Text = "47"
        Me.lblVid47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid47.valrevexDpArrayIndex = 46
        Me.lblVid47.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid46
        '
        Me.lblVid46.Location = New System.Drawing.Point(392, 22)
        Me.lblVid46.Name = "lblVid46"
        Me.lblVid46.Size = New System.Drawing.Size(20, 21)
        Me.lblVid46.TabIndex = 220
        Me.lblVid46.Text = "46"
        Me.lblVid46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid46.valrevexDpArrayIndex = 45
        Me.lblVid46.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid45
        '
        Me.lblVid45.Location = New System.Drawing.Point(264, 316)
        Me.lblVid45.Name = "lblVid45"
        Me.lblVid45.Size = New System.Drawing.Size(20, 21)
        Me.lblVid45.TabIndex = 219
        Me.lblVid45.Text = "45"
        Me.lblVid45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid45.valrevexDpArrayIndex = 44
        Me.lblVid45.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid44
        '
        Me.lblVid44.Location = New System.Drawing.Point(264, 295)
        Me.lblVid44.Name = "lblVid44"
        Me.lblVid44.Size = New System.Drawing.Size(20, 21)
        Me.lblVid44.TabIndex = 218
        Me.lblVid44.Text = "44"
        Me.lblVid44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid44.valrevexDpArrayIndex = 43
        Me.lblVid44.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid43
        '
        Me.lblVid43.Location = New System.Drawing.Point(264, 274)
        Me.lblVid43.Name = "lblVid43"
        Me.lblVid43.Size = New System.Drawing.Size(20, 21)
        Me.lblVid43.TabIndex = 217
        Me.lblVid43.Text = "43"
        Me.lblVid43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid43.valrevexDpArrayIndex = 42
        Me.lblVid43.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid42
        '
        Me.lblVid42.Location = New System.Drawing.Point(264, 253)
        Me.lblVid42.Name = "lblVid42"
        Me.lblVid42.Size = New System.Drawing.Size(20, 21)
        Me.lblVid42.TabIndex = 216
        Me.lblVid42.Text = "42"
        Me.lblVid42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid42.valrevexDpArrayIndex = 41
        Me.lblVid42.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid41
        '
        Me.lblVid41.Location = New System.Drawing.Point(264, 232)
        Me.lblVid41.Name = "lblVid41"
        Me.lblVid41.Size = New System.Drawing.Size(20, 21)
        Me.lblVid41.TabIndex = 215
        Me.lblVid41.Text = "41"
        Me.lblVid41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid41.valrevexDpArrayIndex = 40
        Me.lblVid41.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid40
        '
        Me.lblVid40.Location = New System.Drawing.Point(264, 211)
        Me.lblVid40.Name = "lblVid40"
        Me.lblVid40.Size = New System.Drawing.Size(20, 21)
        Me.lblVid40.TabIndex = 214
        Me.lblVid40.Text = "40"
        Me.lblVid40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid40.valrevexDpArrayIndex = 39
        Me.lblVid40.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid39
        '
        Me.lblVid39.Location = New System.Drawing.Point(264, 190)
        Me.lblVid39.Name = "lblVid39"
        Me.lblVid39.Size = New System.Drawing.Size(20, 21)
        Me.lblVid39.TabIndex = 213
        Me.lblVid39.Text = "39"
        Me.lblVid39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid39.valrevexDpArrayIndex = 38
        Me.lblVid39.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid38
        '
        Me.lblVid38.Location = New System.Drawing.Point(264, 169)
        Me.lblVid38.Name = "lblVid38"
        Me.lblVid38.Size = New System.Drawing.Size(20, 21)
        Me.lblVid38.TabIndex = 212
        Me.lblVid38.Text = "38"
        Me.lblVid38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid38.valrevexDpArrayIndex = 37
        Me.lblVid38.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid37
        '
        Me.lblVid37.Location = New System.Drawing.Point(264, 148)
        Me.lblVid37.Name = "lblVid37"
        Me.lblVid37.Size = New System.Drawing.Size(20, 21)
        Me.lblVid37.TabIndex = 211
        Me.lblVid37.Text = "37"
        Me.lblVid37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid37.valrevexDpArrayIndex = 36
        Me.lblVid37.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid36
        '
        Me.lblVid36.Location = New System.Drawing.Point(264, 127)
        Me.lblVid36.Name = "lblVid36"
        Me.lblVid36.Size = New System.Drawing.Size(20, 21)
        Me.lblVid36.TabIndex = 210
        Me.lblVid36.Text = "36"
        Me.lblVid36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid36.valrevexDpArrayIndex = 35
        Me.lblVid36.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid35
        '
        Me.lblVid35.Location = New System.Drawing.Point(264, 106)
        Me.lblVid35.Name = "lblVid35"
        Me.lblVid35.Size = New System.Drawing.Size(20, 21)
        Me.lblVid35.TabIndex = 209
        Me.lblVid35.Text = "35"
        Me.lblVid35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid35.valrevexDpArrayIndex = 34
        Me.lblVid35.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid34
        '
        Me.lblVid34.Location = New System.Drawing.Point(264, 85)
        Me.lblVid34.Name = "lblVid34"
        Me.lblVid34.Size = New System.Drawing.Size(20, 21)
        Me.lblVid34.TabIndex = 208
        Me.lblVid34.Text = "34"
        Me.lblVid34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid34.valrevexDpArrayIndex = 33
        Me.lblVid34.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid33
        '
        Me.lblVid33.Location = New System.Drawing.Point(264, 64)
        Me.lblVid33.Name = "lblVid33"
        Me.lblVid33.Size = New System.Drawing.Size(20, 21)
        Me.lblVid33.TabIndex = 207
        Me.lblVid33.Text = "33"
        Me.lblVid33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid33.valrevexDpArrayIndex = 32
        Me.lblVid33.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid32
        '
        Me.lblVid32.Location = New System.Drawing.Point(264, 43)
        Me.lblVid32.Name = "lblVid32"
        Me.lblVid32.Size = New System.Drawing.Size(20, 21)
        Me.lblVid32.TabIndex = 206
        Me.lblVid32.Text = "32"
        Me.lblVid32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid32.valrevexDpArrayIndex = 31
        Me.lblVid32.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid31
        '
        Me.lblVid31.Location = New System.Drawing.Point(264, 22)
        Me.lblVid31.Name = "lblVid31"
        Me.lblVid31.Size = New System.Drawing.Size(20, 21)
        Me.lblVid31.TabIndex = 205
        Me.lblVid31.Text = "31"
        Me.lblVid31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid31.valrevexDpArrayIndex = 30
        Me.lblVid31.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid30
        '
        Me.lblVid30.Location = New System.Drawing.Point(136, 316)
        Me.lblVid30.Name = "lblVid30"
        Me.lblVid30.Size = New System.Drawing.Size(20, 21)
        Me.lblVid30.TabIndex = 204
        Me.lblVid30.Text = "30"
        Me.lblVid30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid30.valrevexDpArrayIndex = 29
        Me.lblVid30.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid15
        '
        Me.lblVid15.Location = New System.Drawing.Point(8, 316)
        Me.lblVid15.Name = "lblVid15"
        Me.lblVid15.Size = New System.Drawing.Size(20, 21)
        Me.lblVid15.TabIndex = 189
        Me.lblVid15.Text = "15"
        Me.lblVid15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid15.valrevexDpArrayIndex = 14
        Me.lblVid15.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid29
        '
        Me.lblVid29.Location = New System.Drawing.Point(136, 295)
        Me.lblVid29.Name = "lblVid29"
        Me.lblVid29.Size = New System.Drawing.Size(20, 21)
        Me.lblVid29.TabIndex = 203
        Me.lblVid29.Text = "29"
        Me.lblVid29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid29.valrevexDpArrayIndex = 28
        Me.lblVid29.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid14
        '
        Me.lblVid14.Location = New System.Drawing.Point(8, 295)
        Me.lblVid14.Name = "lblVid14"
        Me.lblVid14.Size = New System.Drawing.Size(20, 21)
        Me.lblVid14.TabIndex = 188
        Me.lblVid14.Text = "14"
        Me.lblVid14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid14.valrevexDpArrayIndex = 13
        Me.lblVid14.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid28
        '
        Me.lblVid28.Location = New System.Drawing.Point(136, 274)
        Me.lblVid28.Name = "lblVid28"
        Me.lblVid28.Size = New System.Drawing.Size(20, 21)
        Me.lblVid28.TabIndex = 202
        Me.lblVid28.Text = "28"
        Me.lblVid28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid28.valrevexDpArrayIndex = 27
        Me.lblVid28.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid13
        '
        Me.lblVid13.Location = New System.Drawing.Point(8, 274)
        Me.lblVid13.Name = "lblVid13"
        Me.lblVid13.Size = New System.Drawing.Size(20, 21)
        Me.lblVid13.TabIndex = 187
        Me.lblVid13.Text = "13"
        Me.lblVid13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid13.valrevexDpArrayIndex = 12
        Me.lblVid13.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid27
        '
        Me.lblVid27.Location = New System.Drawing.Point(136, 253)
        Me.lblVid27.Name = "lblVid27"
        Me.lblVid27.Size = New System.Drawing.Size(20, 21)
        Me.lblVid27.TabIndex = 201
        Me.lblVid27.Text = "27"
        Me.lblVid27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid27.valrevexDpArrayIndex = 26
        Me.lblVid27.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid12
        '
        Me.lblVid12.Location = New System.Drawing.Point(8, 253)
        Me.lblVid12.Name = "lblVid12"
        Me.lblVid12.Size = New System.Drawing.Size(20, 21)
        Me.lblVid12.TabIndex = 186
        Me.lblVid12.Text = "12"
        Me.lblVid12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid12.valrevexDpArrayIndex = 11
        Me.lblVid12.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid26
        '
        Me.lblVid26.Location = New System.Drawing.Point(136, 232)
        Me.lblVid26.Name = "lblVid26"
        Me.lblVid26.Size = New System.Drawing.Size(20, 21)
        Me.lblVid26.TabIndex = 200
        Me.lblVid26.Text = "26"
        Me.lblVid26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid26.valrevexDpArrayIndex = 25
        Me.lblVid26.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid11
        '
        Me.lblVid11.Location = New System.Drawing.Point(8, 232)
        Me.lblVid11.Name = "lblVid11"
        Me.lblVid11.Size = New System.Drawing.Size(20, 21)
        Me.lblVid11.TabIndex = 185
        Me.lblVid11.Text = "11"
        Me.lblVid11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid11.valrevexDpArrayIndex = 10
        Me.lblVid11.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid25
        '
        Me.lblVid25.Location = New System.Drawing.Point(136, 211)
        Me.lblVid25.Name = "lblVid25"
        Me.lblVid25.Size = New System.Drawing.Size(20, 21)
        Me.lblVid25.TabIndex = 199
        Me.lblVid25.Text = "25"
        Me.lblVid25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid25.valrevexDpArrayIndex = 24
        Me.lblVid25.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid10
        '
        Me.lblVid10.Location = New System.Drawing.Point(8, 211)
        Me.lblVid10.Name = "lblVid10"
        Me.lblVid10.Size = New System.Drawing.Size(20, 21)
        Me.lblVid10.TabIndex = 184
        Me.lblVid10.Text = "10"
        Me.lblVid10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid10.valrevexDpArrayIndex = 9
        Me.lblVid10.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid24
        '
        Me.lblVid24.Location = New System.Drawing.Point(136, 190)
        Me.lblVid24.Name = "lblVid24"
        Me.lblVid24.Size = New System.Drawing.Size(20, 21)
        Me.lblVid24.TabIndex = 198
        Me.lblVid24.Text = "24"
        Me.lblVid24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid24.valrevexDpArrayIndex = 23
        Me.lblVid24.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid9
        '
        Me.lblVid9.Location = New System.Drawing.Point(8, 190)
        Me.lblVid9.Name = "lblVid9"
        Me.lblVid9.Size = New System.Drawing.Size(20, 21)
        Me.lblVid9.TabIndex = 183
        Me.lblVid9.Text = "9"
        Me.lblVid9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid9.valrevexDpArrayIndex = 8
        Me.lblVid9.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid23
        '
        Me.lblVid23.Location = New System.Drawing.Point(136, 169)
        Me.lblVid23.Name = "lblVid23"
        Me.lblVid23.Size = New System.Drawing.Size(20, 21)
        Me.lblVid23.TabIndex = 197
        Me.lblVid23.Text = "23"
        Me.lblVid23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid23.valrevexDpArrayIndex = 22
        Me.lblVid23.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid8
        '
        Me.lblVid8.Location = New System.Drawing.Point(8, 169)
        Me.lblVid8.Name = "lblVid8"
        Me.lblVid8.Size = New System.Drawing.Size(20, 21)
        Me.lblVid8.TabIndex = 182
        Me.lblVid8.Text = "8"
        Me.lblVid8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid8.valrevexDpArrayIndex = 7
        Me.lblVid8.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid22
        '
        Me.lblVid22.Location = New System.Drawing.Point(136, 148)
        Me.lblVid22.Name = "lblVid22"
        Me.lblVid22.Size = New System.Drawing.Size(20, 21)
        Me.lblVid22.TabIndex = 196
        Me.lblVid22.Text = "22"
        Me.lblVid22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid22.valrevexDpArrayIndex = 21
        Me.lblVid22.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid7
        '
        Me.lblVid7.Location = New System.Drawing.Point(8, 148)
        Me.lblVid7.Name = "lblVid7"
        Me.lblVid7.Size = New System.Drawing.Size(20, 21)
        Me.lblVid7.TabIndex = 181
        Me.lblVid7.Text = "7"
        Me.lblVid7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid7.valrevexDpArrayIndex = 6
        Me.lblVid7.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid21
        '
        Me.lblVid21.Location = New System.Drawing.Point(136, 127)
        Me.lblVid21.Name = "lblVid21"
        Me.lblVid21.Size = New System.Drawing.Size(20, 21)
        Me.lblVid21.TabIndex = 195
        Me.lblVid21.Text = "21"
        Me.lblVid21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid21.valrevexDpArrayIndex = 20
        Me.lblVid21.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid6
        '
        Me.lblVid6.Location = New System.Drawing.Point(8, 127)
        Me.lblVid6.Name = "lblVid6"
        Me.lblVid6.Size = New System.Drawing.Size(20, 21)
        Me.lblVid6.TabIndex = 180
        Me.lblVid6.Text = "6"
        Me.lblVid6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid6.valrevexDpArrayIndex = 5
        Me.lblVid6.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid20
        '
        Me.lblVid20.Location = New System.Drawing.Point(136, 106)
        Me.lblVid20.Name = "lblVid20"
        Me.lblVid20.Size = New System.Drawing.Size(20, 21)
        Me.lblVid20.TabIndex = 194
        Me.lblVid20.Text = "20"
        Me.lblVid20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid20.valrevexDpArrayIndex = 19
        Me.lblVid20.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid5
        '
        Me.lblVid5.Location = New System.Drawing.Point(8, 106)
        Me.lblVid5.Name = "lblVid5"
        Me.lblVid5.Size = New System.Drawing.Size(20, 21)
        Me.lblVid5.TabIndex = 179
        Me.lblVid5.Text = "5"
        Me.lblVid5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid5.valrevexDpArrayIndex = 4
        Me.lblVid5.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid19
        '
        Me.lblVid19.Location = New System.Drawing.Point(136, 85)
        Me.lblVid19.Name = "lblVid19"
        Me.lblVid19.Size = New System.Drawing.Size(20, 21)
        Me.lblVid19.TabIndex = 193
        Me.lblVid19.Text = "19"
        Me.lblVid19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid19.valrevexDpArrayIndex = 18
        Me.lblVid19.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid4
        '
        Me.lblVid4.Location = New System.Drawing.Point(8, 85)
        Me.lblVid4.Name = "lblVid4"
        Me.lblVid4.Size = New System.Drawing.Size(20, 21)
        Me.lblVid4.TabIndex = 178
        Me.lblVid4.Text = "4"
        Me.lblVid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid4.valrevexDpArrayIndex = 3
        Me.lblVid4.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid18
        '
        Me.lblVid18.Location = New System.Drawing.Point(136, 64)
        Me.lblVid18.Name = "lblVid18"
        Me.lblVid18.Size = New System.Drawing.Size(20, 21)
        Me.lblVid18.TabIndex = 192
        Me.lblVid18.Text = "18"
        Me.lblVid18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid18.valrevexDpArrayIndex = 17
        Me.lblVid18.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid3
        '
        Me.lblVid3.Location = New System.Drawing.Point(8, 64)
        Me.lblVid3.Name = "lblVid3"
        Me.lblVid3.Size = New System.Drawing.Size(20, 21)
        Me.lblVid3.TabIndex = 177
        Me.lblVid3.Text = "3"
        Me.lblVid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid3.valrevexDpArrayIndex = 2
        Me.lblVid3.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid17
        '
        Me.lblVid17.Location = New System.Drawing.Point(136, 43)
        Me.lblVid17.Name = "lblVid17"
        Me.lblVid17.Size = New System.Drawing.Size(20, 21)
        Me.lblVid17.TabIndex = 191
        Me.lblVid17.Text = "17"
        Me.lblVid17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid17.valrevexDpArrayIndex = 16
        Me.lblVid17.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid2
        '
        Me.lblVid2.Location = New System.Drawing.Point(8, 43)
        Me.lblVid2.Name = "lblVid2"
        Me.lblVid2.Size = New System.Drawing.Size(20, 21)
        Me.lblVid2.TabIndex = 176
        Me.lblVid2.Text = "2"
        Me.lblVid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid2.valrevexDpArrayIndex = 1
        Me.lblVid2.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid16
        '
        Me.lblVid16.Location = New System.Drawing.Point(136, 22)
        Me.lblVid16.Name = "lblVid16"
        Me.lblVid16.Size = New System.Drawing.Size(20, 21)
        Me.lblVid16.TabIndex = 190
        Me.lblVid16.Text = "16"
        Me.lblVid16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid16.valrevexDpArrayIndex = 15
        Me.lblVid16.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblVid1
        '
        Me.lblVid1.Location = New System.Drawing.Point(8, 22)
        Me.lblVid1.Name = "lblVid1"
        Me.lblVid1.Size = New System.Drawing.Size(20, 21)
        Me.lblVid1.TabIndex = 175
        Me.lblVid1.Text = "1"
        Me.lblVid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVid1.valrevexDpName = "P0_Trunk_Pvlans"
        '
        'lblQVid4
        '
        Me.lblQVid4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid4.Location = New System.Drawing.Point(435, 4)
        Me.lblQVid4.Name = "lblQVid4"
        Me.lblQVid4.Size = New System.Drawing.Size(68, 16)
        Me.lblQVid4.TabIndex = 298
        Me.lblQVid4.Text = "VID"
        Me.lblQVid4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQVid4.valrevexDpName = Nothing
        '
        'lblQVid3
        '
        Me.lblQVid3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid3.Location = New System.Drawing.Point(307, 4)
        Me.lblQVid3.Name = "lblQVid3"
        Me.lblQVid3.Size = New System.Drawing.Size(68, 16)
        Me.lblQVid3.TabIndex = 297
        Me.lblQVid3.Text = "VID"
        Me.lblQVid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQVid3.valrevexDpName = Nothing
        '
        'lblQVid2
        '
        Me.lblQVid2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid2.Location = New System.Drawing.Point(179, 4)
        Me.lblQVid2.Name = "lblQVid2"
        Me.lblQVid2.Size = New System.Drawing.Size(68, 16)
        Me.lblQVid2.TabIndex = 296
        Me.lblQVid2.Text = "VID"
        Me.lblQVid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQVid2.valrevexDpName = Nothing
        '
        'lblQVid1
        '
        Me.lblQVid1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid1.Location = New System.Drawing.Point(51, 4)
        Me.lblQVid1.Name = "lblQVid1"
        Me.lblQVid1.Size = New System.Drawing.Size(68, 16)
        Me.lblQVid1.TabIndex = 295
        Me.lblQVid1.Text = "VID"
        Me.lblQVid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQVid1.valrevexDpName = Nothing
        '
        'GbePvLanMembers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Vid60)
        Me.Controls.Add(Me.Vid57)
        Me.Controls.Add(Me.Vid51)
        Me.Controls.Add(Me.Vid59)
        Me.Controls.Add(Me.Vid56)
        Me.Controls.Add(Me.Vid50)
        Me.Controls.Add(Me.Vid54)
        Me.Controls.Add(Me.Vid48)
        Me.Controls.Add(Me.Vid58)
        Me.Controls.Add(Me.Vid55)
        Me.Controls.Add(Me.Vid49)
        Me.Controls.Add(Me.Vid53)
        Me.Controls.Add(Me.Vid47)
        Me.Controls.Add(Me.Vid52)
        Me.Controls.Add(Me.Vid46)
        Me.Controls.Add(Me.Vid45)
        Me.Controls.Add(Me.Vid42)
        Me.Controls.Add(Me.Vid36)
        Me.Controls.Add(Me.Vid44)
        Me.Controls.Add(Me.Vid41)
        Me.Controls.Add(Me.Vid35)
        Me.Controls.Add(Me.Vid39)
        Me.Controls.Add(Me.Vid33)
        Me.Controls.Add(Me.Vid43)
        Me.Controls.Add(Me.Vid40)
        Me.Controls.Add(Me.Vid34)
        Me.Controls.Add(Me.Vid38)
        Me.Controls.Add(Me.Vid32)
        Me.Controls.Add(Me.Vid37)
        Me.Controls.Add(Me.Vid31)
        Me.Controls.Add(Me.Vid30)
        Me.Controls.Add(Me.Vid27)
        Me.Controls.Add(Me.Vid21)
        Me.Controls.Add(Me.Vid29)
        Me.Controls.Add(Me.Vid26)
        Me.Controls.Add(Me.Vid20)
        Me.Controls.Add(Me.Vid24)
        Me.Controls.Add(Me.Vid18)
        Me.Controls.Add(Me.Vid28)
        Me.Controls.Add(Me.Vid25)
        Me.Controls.Add(Me.Vid19)
        Me.Controls.Add(Me.Vid23)
        Me.Controls.Add(Me.Vid17)
        Me.Controls.Add(Me.Vid22)
        Me.Controls.Add(Me.Vid16)
        Me.Controls.Add(Me.Vid15)
        Me.Controls.Add(Me.Vid12)
        Me.Controls.Add(Me.Vid6)
        Me.Controls.Add(Me.Vid14)
        Me.Controls.Add(Me.Vid11)
        Me.Controls.Add(Me.Vid5)
        Me.Controls.Add(Me.Vid9)
        Me.Controls.Add(Me.Vid3)
        Me.Controls.Add(Me.Vid13)
        Me.Controls.Add(Me.Vid10)
        Me.Controls.Add(Me.Vid4)
        Me.Controls.Add(Me.Vid8)
        Me.Controls.Add(Me.Vid2)
        Me.Controls.Add(Me.Vid7)
        Me.Controls.Add(Me.Vid1)
        Me.Controls.Add(Me.Include60)
        Me.Controls.Add(Me.Include45)
        Me.Controls.Add(Me.Include30)
        Me.Controls.Add(Me.Include15)
        Me.Controls.Add(Me.Include59)
        Me.Controls.Add(Me.Include44)
        Me.Controls.Add(Me.Include29)
        Me.Controls.Add(Me.Include14)
        Me.Controls.Add(Me.Include58)
        Me.Controls.Add(Me.Include43)
        Me.Controls.Add(Me.Include28)
        Me.Controls.Add(Me.Include13)
        Me.Controls.Add(Me.Include57)
        Me.Controls.Add(Me.Include42)
        Me.Controls.Add(Me.Include27)
        Me.Controls.Add(Me.Include12)
        Me.Controls.Add(Me.Include56)
        Me.Controls.Add(Me.Include41)
        Me.Controls.Add(Me.Include26)
        Me.Controls.Add(Me.Include11)
        Me.Controls.Add(Me.Include55)
        Me.Controls.Add(Me.Include40)
        Me.Controls.Add(Me.Include25)
        Me.Controls.Add(Me.Include10)
        Me.Controls.Add(Me.Include54)
        Me.Controls.Add(Me.Include39)
        Me.Controls.Add(Me.Include24)
        Me.Controls.Add(Me.Include9)
        Me.Controls.Add(Me.Include53)
        Me.Controls.Add(Me.Include38)
        Me.Controls.Add(Me.Include23)
        Me.Controls.Add(Me.Include8)
        Me.Controls.Add(Me.Include52)
        Me.Controls.Add(Me.Include37)
        Me.Controls.Add(Me.Include22)
        Me.Controls.Add(Me.Include7)
        Me.Controls.Add(Me.Include51)
        Me.Controls.Add(Me.Include36)
        Me.Controls.Add(Me.Include21)
        Me.Controls.Add(Me.Include6)
        Me.Controls.Add(Me.Include50)
        Me.Controls.Add(Me.Include35)
        Me.Controls.Add(Me.Include20)
        Me.Controls.Add(Me.Include5)
        Me.Controls.Add(Me.Include49)
        Me.Controls.Add(Me.Include34)
        Me.Controls.Add(Me.Include19)
        Me.Controls.Add(Me.Include4)
        Me.Controls.Add(Me.Include48)
        Me.Controls.Add(Me.Include33)
        Me.Controls.Add(Me.Include18)
        Me.Controls.Add(Me.Include3)
        Me.Controls.Add(Me.Include47)
        Me.Controls.Add(Me.Include32)
        Me.Controls.Add(Me.Include17)
        Me.Controls.Add(Me.Include2)
        Me.Controls.Add(Me.Include46)
        Me.Controls.Add(Me.Include31)
        Me.Controls.Add(Me.Include16)
        Me.Controls.Add(Me.Include1)
        Me.Controls.Add(Me.lblVid60)
        Me.Controls.Add(Me.lblVid59)
        Me.Controls.Add(Me.lblVid58)
        Me.Controls.Add(Me.lblVid57)
        Me.Controls.Add(Me.lblVid56)
        Me.Controls.Add(Me.lblVid55)
        Me.Controls.Add(Me.lblVid54)
        Me.Controls.Add(Me.lblVid53)
        Me.Controls.Add(Me.lblVid52)
        Me.Controls.Add(Me.lblVid51)
        Me.Controls.Add(Me.lblVid50)
        Me.Controls.Add(Me.lblVid49)
        Me.Controls.Add(Me.lblVid48)
        Me.Controls.Add(Me.lblVid47)
        Me.Controls.Add(Me.lblVid46)
        Me.Controls.Add(Me.lblVid45)
        Me.Controls.Add(Me.lblVid44)
        Me.Controls.Add(Me.lblVid43)
        Me.Controls.Add(Me.lblVid42)
        Me.Controls.Add(Me.lblVid41)
        Me.Controls.Add(Me.lblVid40)
        Me.Controls.Add(Me.lblVid39)
        Me.Controls.Add(Me.lblVid38)
        Me.Controls.Add(Me.lblVid37)
        Me.Controls.Add(Me.lblVid36)
        Me.Controls.Add(Me.lblVid35)
        Me.Controls.Add(Me.lblVid34)
        Me.Controls.Add(Me.lblVid33)
        Me.Controls.Add(Me.lblVid32)
        Me.Controls.Add(Me.lblVid31)
        Me.Controls.Add(Me.lblVid30)
        Me.Controls.Add(Me.lblVid15)
        Me.Controls.Add(Me.lblVid29)
        Me.Controls.Add(Me.lblVid14)
        Me.Controls.Add(Me.lblVid28)
        Me.Controls.Add(Me.lblVid13)
        Me.Controls.Add(Me.lblVid27)
        Me.Controls.Add(Me.lblVid12)
        Me.Controls.Add(Me.lblVid26)
        Me.Controls.Add(Me.lblVid11)
        Me.Controls.Add(Me.lblVid25)
        Me.Controls.Add(Me.lblVid10)
        Me.Controls.Add(Me.lblVid24)
        Me.Controls.Add(Me.lblVid9)
        Me.Controls.Add(Me.lblVid23)
        Me.Controls.Add(Me.lblVid8)
        Me.Controls.Add(Me.lblVid22)
        Me.Controls.Add(Me.lblVid7)
        Me.Controls.Add(Me.lblVid21)
        Me.Controls.Add(Me.lblVid6)
        Me.Controls.Add(Me.lblVid20)
        Me.Controls.Add(Me.lblVid5)
        Me.Controls.Add(Me.lblVid19)
        Me.Controls.Add(Me.lblVid4)
        Me.Controls.Add(Me.lblVid18)
        Me.Controls.Add(Me.lblVid3)
        Me.Controls.Add(Me.lblVid17)
        Me.Controls.Add(Me.lblVid2)
        Me.Controls.Add(Me.lblVid16)
        Me.Controls.Add(Me.lblVid1)
        Me.Controls.Add(Me.lblQVid4)
        Me.Controls.Add(Me.lblQVid3)
        Me.Controls.Add(Me.lblQVid2)
        Me.Controls.Add(Me.lblQVid1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Name = "GbePvLanMembers"
        Me.Size = New System.Drawing.Size(528, 345)
        Me.ResumeLayout(False)

    End Sub
End Class
