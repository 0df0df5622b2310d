Partial Class valrevexGbeQvLanMembers
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblQvStatic10 = New System.Windows.Forms.Label
        Me.lblQvStatic9 = New System.Windows.Forms.Label
        Me.lblQvStatic8 = New System.Windows.Forms.Label
        Me.lblQvStatic7 = New System.Windows.Forms.Label
        Me.lblQvStatic6 = New System.Windows.Forms.Label
        Me.lblQvStatic5 = New System.Windows.Forms.Label
        Me.lblQvStatic4 = New System.Windows.Forms.Label
        Me.lblQvStatic3 = New System.Windows.Forms.Label
        Me.lblQvStatic2 = New System.Windows.Forms.Label
        Me.lblQvStatic1 = New System.Windows.Forms.Label
        Me.lblQvStatic20 = New System.Windows.Forms.Label
        Me.lblQvStatic19 = New System.Windows.Forms.Label
        Me.lblQvStatic18 = New System.Windows.Forms.Label
        Me.lblQvStatic17 = New System.Windows.Forms.Label
        Me.lblQvStatic16 = New System.Windows.Forms.Label
        Me.lblQvStatic15 = New System.Windows.Forms.Label
        Me.lblQvStatic14 = New System.Windows.Forms.Label
        Me.lblQvStatic13 = New System.Windows.Forms.Label
        Me.lblQvStatic12 = New System.Windows.Forms.Label
        Me.lblQvStatic11 = New System.Windows.Forms.Label
        Me.lblQvStatic32 = New System.Windows.Forms.Label
        Me.lblQvStatic31 = New System.Windows.Forms.Label
        Me.lblQvStatic30 = New System.Windows.Forms.Label
        Me.lblQvStatic29 = New System.Windows.Forms.Label
        Me.lblQvStatic28 = New System.Windows.Forms.Label
        Me.lblQvStatic27 = New System.Windows.Forms.Label
        Me.lblQvStatic26 = New System.Windows.Forms.Label
        Me.lblQvStatic25 = New System.Windows.Forms.Label
        Me.lblQvStatic24 = New System.Windows.Forms.Label
        Me.lblQvStatic23 = New System.Windows.Forms.Label
        Me.lblQvStatic22 = New System.Windows.Forms.Label
        Me.lblQvStatic21 = New System.Windows.Forms.Label
        Me.lblQvStatic48 = New System.Windows.Forms.Label
        Me.lblQvStatic47 = New System.Windows.Forms.Label
        Me.lblQvStatic46 = New System.Windows.Forms.Label
        Me.lblQvStatic45 = New System.Windows.Forms.Label
        Me.lblQvStatic44 = New System.Windows.Forms.Label
        Me.lblQvStatic43 = New System.Windows.Forms.Label
        Me.lblQvStatic42 = New System.Windows.Forms.Label
        Me.lblQvStatic41 = New System.Windows.Forms.Label
        Me.lblQvStatic40 = New System.Windows.Forms.Label
        Me.lblQvStatic39 = New System.Windows.Forms.Label
        Me.lblQvStatic38 = New System.Windows.Forms.Label
        Me.lblQvStatic37 = New System.Windows.Forms.Label
        Me.lblQvStatic36 = New System.Windows.Forms.Label
        Me.lblQvStatic35 = New System.Windows.Forms.Label
        Me.lblQvStatic34 = New System.Windows.Forms.Label
        Me.lblQvStatic33 = New System.Windows.Forms.Label
        Me.lblQvStatic49 = New System.Windows.Forms.Label
        Me.lblQvStatic50 = New System.Windows.Forms.Label
        Me.cmdCopyOutputTags = New System.Windows.Forms.Button
        Me.DefaultQvid = New System.Windows.Forms.Label
        Me.Qvlan1 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan2 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan4 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan3 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan6 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan5 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan7 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan8 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan9 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan10 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan11 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan13 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan14 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan15 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan16 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan12 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan17 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan18 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan19 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan20 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan24 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan21 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan30 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan25 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan31 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan22 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan26 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan32 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan27 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan33 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan23 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan29 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan28 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan34 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan35 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan36 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan37 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan41 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan38 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan47 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan42 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan48 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan39 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan43 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan49 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan44 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan50 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan40 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan46 = New System.Windows.Forms.DomainUpDown
        Me.Qvlan45 = New System.Windows.Forms.DomainUpDown
        Me.OutputTagging1 = New System.Windows.Forms.ComboBox
        Me.OutputTagging2 = New System.Windows.Forms.ComboBox
        Me.OutputTagging3 = New System.Windows.Forms.ComboBox
        Me.OutputTagging4 = New System.Windows.Forms.ComboBox
        Me.OutputTagging5 = New System.Windows.Forms.ComboBox
        Me.OutputTagging6 = New System.Windows.Forms.ComboBox
        Me.OutputTagging7 = New System.Windows.Forms.ComboBox
        Me.OutputTagging8 = New System.Windows.Forms.ComboBox
        Me.OutputTagging9 = New System.Windows.Forms.ComboBox
        Me.OutputTagging10 = New System.Windows.Forms.ComboBox
        Me.OutputTagging13 = New System.Windows.Forms.ComboBox
        Me.OutputTagging11 = New System.Windows.Forms.ComboBox
        Me.OutputTagging14 = New System.Windows.Forms.ComboBox
        Me.OutputTagging15 = New System.Windows.Forms.ComboBox
        Me.OutputTagging12 = New System.Windows.Forms.ComboBox
        Me.OutputTagging16 = New System.Windows.Forms.ComboBox
        Me.OutputTagging17 = New System.Windows.Forms.ComboBox
        Me.OutputTagging18 = New System.Windows.Forms.ComboBox
        Me.OutputTagging19 = New System.Windows.Forms.ComboBox
        Me.OutputTagging26 = New System.Windows.Forms.ComboBox
        Me.OutputTagging22 = New System.Windows.Forms.ComboBox
        Me.OutputTagging27 = New System.Windows.Forms.ComboBox
        Me.OutputTagging20 = New System.Windows.Forms.ComboBox
        Me.OutputTagging30 = New System.Windows.Forms.ComboBox
        Me.OutputTagging23 = New System.Windows.Forms.ComboBox
        Me.OutputTagging28 = New System.Windows.Forms.ComboBox
        Me.OutputTagging24 = New System.Windows.Forms.ComboBox
        Me.OutputTagging31 = New System.Windows.Forms.ComboBox
        Me.OutputTagging21 = New System.Windows.Forms.ComboBox
        Me.OutputTagging32 = New System.Windows.Forms.ComboBox
        Me.OutputTagging25 = New System.Windows.Forms.ComboBox
        Me.OutputTagging29 = New System.Windows.Forms.ComboBox
        Me.OutputTagging33 = New System.Windows.Forms.ComboBox
        Me.OutputTagging34 = New System.Windows.Forms.ComboBox
        Me.OutputTagging35 = New System.Windows.Forms.ComboBox
        Me.OutputTagging36 = New System.Windows.Forms.ComboBox
        Me.OutputTagging43 = New System.Windows.Forms.ComboBox
        Me.OutputTagging39 = New System.Windows.Forms.ComboBox
        Me.OutputTagging44 = New System.Windows.Forms.ComboBox
        Me.OutputTagging37 = New System.Windows.Forms.ComboBox
        Me.OutputTagging47 = New System.Windows.Forms.ComboBox
        Me.OutputTagging40 = New System.Windows.Forms.ComboBox
        Me.OutputTagging45 = New System.Windows.Forms.ComboBox
        Me.OutputTagging41 = New System.Windows.Forms.ComboBox
        Me.OutputTagging48 = New System.Windows.Forms.ComboBox
        Me.OutputTagging38 = New System.Windows.Forms.ComboBox
        Me.OutputTagging49 = New System.Windows.Forms.ComboBox
        Me.OutputTagging42 = New System.Windows.Forms.ComboBox
        Me.OutputTagging46 = New System.Windows.Forms.ComboBox
        Me.OutputTagging50 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblQvStatic10
        '
        Me.lblQvStatic10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic10.Location = New System.Drawing.Point(2, 192)
        Me.lblQvStatic10.Name = "lblQvStatic10"
        Me.lblQvStatic10.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic10.TabIndex = 210
        Me.lblQvStatic10.Tag = "0"
        Me.lblQvStatic10.Text = "10"
        Me.lblQvStatic10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic9
        '
        Me.lblQvStatic9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic9.Location = New System.Drawing.Point(2, 171)
        Me.lblQvStatic9.Name = "lblQvStatic9"
        Me.lblQvStatic9.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic9.TabIndex = 209
        Me.lblQvStatic9.Tag = "0"
        Me.lblQvStatic9.Text = "9"
        Me.lblQvStatic9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic8
        '
        Me.lblQvStatic8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic8.Location = New System.Drawing.Point(2, 150)
        Me.lblQvStatic8.Name = "lblQvStatic8"
        Me.lblQvStatic8.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic8.TabIndex = 208
        Me.lblQvStatic8.Tag = "0"
        Me.lblQvStatic8.Text = "8"
        Me.lblQvStatic8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic7
        '
        Me.lblQvStatic7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic7.Location = New System.Drawing.Point(2, 129)
        Me.lblQvStatic7.Name = "lblQvStatic7"
        Me.lblQvStatic7.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic7.TabIndex = 207
        Me.lblQvStatic7.Tag = "0"
        Me.lblQvStatic7.Text = "7"
        Me.lblQvStatic7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic6
        '
        Me.lblQvStatic6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic6.Location = New System.Drawing.Point(2, 108)
        Me.lblQvStatic6.Name = "lblQvStatic6"
        Me.lblQvStatic6.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic6.TabIndex = 206
        Me.lblQvStatic6.Tag = "0"
        Me.lblQvStatic6.Text = "6"
        Me.lblQvStatic6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic5
        '
        Me.lblQvStatic5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic5.Location = New System.Drawing.Point(2, 87)
        Me.lblQvStatic5.Name = "lblQvStatic5"
        Me.lblQvStatic5.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic5.TabIndex = 205
        Me.lblQvStatic5.Tag = "0"
        Me.lblQvStatic5.Text = "5"
        Me.lblQvStatic5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic4
        '
        Me.lblQvStatic4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic4.Location = New System.Drawing.Point(2, 66)
        Me.lblQvStatic4.Name = "lblQvStatic4"
        Me.lblQvStatic4.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic4.TabIndex = 204
        Me.lblQvStatic4.Tag = "0"
        Me.lblQvStatic4.Text = "4"
        Me.lblQvStatic4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic3
        '
        Me.lblQvStatic3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic3.Location = New System.Drawing.Point(2, 45)
        Me.lblQvStatic3.Name = "lblQvStatic3"
        Me.lblQvStatic3.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic3.TabIndex = 203
        Me.lblQvStatic3.Tag = "0"
        Me.lblQvStatic3.Text = "3"
        Me.lblQvStatic3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic2
        '
        Me.lblQvStatic2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic2.Location = New System.Drawing.Point(2, 24)
        Me.lblQvStatic2.Name = "lblQvStatic2"
        Me.lblQvStatic2.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic2.TabIndex = 202
        Me.lblQvStatic2.Tag = "0"
        Me.lblQvStatic2.Text = "2"
        Me.lblQvStatic2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic1
        '
        Me.lblQvStatic1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic1.Location = New System.Drawing.Point(2, 3)
        Me.lblQvStatic1.Name = "lblQvStatic1"
        Me.lblQvStatic1.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic1.TabIndex = 201
        Me.lblQvStatic1.Tag = "0"
        Me.lblQvStatic1.Text = "1*"
        Me.lblQvStatic1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic20
        '
        Me.lblQvStatic20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic20.Location = New System.Drawing.Point(180, 45)
        Me.lblQvStatic20.Name = "lblQvStatic20"
        Me.lblQvStatic20.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic20.TabIndex = 220
        Me.lblQvStatic20.Tag = "0"
        Me.lblQvStatic20.Text = "20"
        Me.lblQvStatic20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic19
        '
        Me.lblQvStatic19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic19.Location = New System.Drawing.Point(180, 24)
        Me.lblQvStatic19.Name = "lblQvStatic19"
        Me.lblQvStatic19.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic19.TabIndex = 219
        Me.lblQvStatic19.Tag = "0"
        Me.lblQvStatic19.Text = "19"
        Me.lblQvStatic19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic18
        '
        Me.lblQvStatic18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic18.Location = New System.Drawing.Point(180, 3)
        Me.lblQvStatic18.Name = "lblQvStatic18"
        Me.lblQvStatic18.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic18.TabIndex = 218
        Me.lblQvStatic18.Tag = "0"
        Me.lblQvStatic18.Text = "18"
        Me.lblQvStatic18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic17
        '
        Me.lblQvStatic17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic17.Location = New System.Drawing.Point(2, 340)
        Me.lblQvStatic17.Name = "lblQvStatic17"
        Me.lblQvStatic17.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic17.TabIndex = 217
        Me.lblQvStatic17.Tag = "0"
        Me.lblQvStatic17.Text = "17"
        Me.lblQvStatic17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic16
        '
        Me.lblQvStatic16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic16.Location = New System.Drawing.Point(2, 318)
        Me.lblQvStatic16.Name = "lblQvStatic16"
        Me.lblQvStatic16.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic16.TabIndex = 216
        Me.lblQvStatic16.Tag = "0"
        Me.lblQvStatic16.Text = "16"
        Me.lblQvStatic16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic15
        '
        Me.lblQvStatic15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic15.Location = New System.Drawing.Point(2, 297)
        Me.lblQvStatic15.Name = "lblQvStatic15"
        Me.lblQvStatic15.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic15.TabIndex = 215
        Me.lblQvStatic15.Tag = "0"
        Me.lblQvStatic15.Text = "15"
        Me.lblQvStatic15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic14
        '
        Me.lblQvStatic14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic14.Location = New System.Drawing.Point(2, 276)
        Me.lblQvStatic14.Name = "lblQvStatic14"
        Me.lblQvStatic14.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic14.TabIndex = 214
        Me.lblQvStatic14.Tag = "0"
        Me.lblQvStatic14.Text = "14"
        Me.lblQvStatic14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic13
        '
        Me.lblQvStatic13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic13.Location = New System.Drawing.Point(2, 255)
        Me.lblQvStatic13.Name = "lblQvStatic13"
        Me.lblQvStatic13.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic13.TabIndex = 213
        Me.lblQvStatic13.Tag = "0"
        Me.lblQvStatic13.Text = "13"
        Me.lblQvStatic13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic12
        '
        Me.lblQvStatic12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic12.Location = New System.Drawing.Point(2, 234)
        Me.lblQvStatic12.Name = "lblQvStatic12"
        Me.lblQvStatic12.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic12.TabIndex = 212
        Me.lblQvStatic12.Tag = "0"
        Me.lblQvStatic12.Text = "12"
        Me.lblQvStatic12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic11
        '
        Me.lblQvStatic11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic11.Location = New System.Drawing.Point(2, 213)
        Me.lblQvStatic11.Name = "lblQvStatic11"
        Me.lblQvStatic11.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic11.TabIndex = 211
        Me.lblQvStatic11.Tag = "0"
        Me.lblQvStatic11.Text = "11"
        Me.lblQvStatic11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic32
        '
        Me.lblQvStatic32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic32.Location = New System.Drawing.Point(180, 297)
        Me.lblQvStatic32.Name = "lblQvStatic32"
        Me.lblQvStatic32.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic32.TabIndex = 232
        Me.lblQvStatic32.Tag = "0"
        Me.lblQvStatic32.Text = "32"
        Me.lblQvStatic32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic31
        '
        Me.lblQvStatic31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic31.Location = New System.Drawing.Point(180, 276)
        Me.lblQvStatic31.Name = "lblQvStatic31"
        Me.lblQvStatic31.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic31.TabIndex = 231
        Me.lblQvStatic31.Tag = "0"
        Me.lblQvStatic31.Text = "31"
        Me.lblQvStatic31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic30
        '
        Me.lblQvStatic30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic30.Location = New System.Drawing.Point(180, 255)
        Me.lblQvStatic30.Name = "lblQvStatic30"
        Me.lblQvStatic30.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic30.TabIndex = 230
        Me.lblQvStatic30.Tag = "0"
        Me.lblQvStatic30.Text = "30"
        Me.lblQvStatic30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic29
        '
        Me.lblQvStatic29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic29.Location = New System.Drawing.Point(180, 234)
        Me.lblQvStatic29.Name = "lblQvStatic29"
        Me.lblQvStatic29.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic29.TabIndex = 229
        Me.lblQvStatic29.Tag = "0"
        Me.lblQvStatic29.Text = "29"
        Me.lblQvStatic29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic28
        '
        Me.lblQvStatic28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic28.Location = New System.Drawing.Point(180, 213)
        Me.lblQvStatic28.Name = "lblQvStatic28"
        Me.lblQvStatic28.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic28.TabIndex = 228
        Me.lblQvStatic28.Tag = "0"
        Me.lblQvStatic28.Text = "28"
        Me.lblQvStatic28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic27
        '
        Me.lblQvStatic27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic27.Location = New System.Drawing.Point(180, 192)
        Me.lblQvStatic27.Name = "lblQvStatic27"
        Me.lblQvStatic27.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic27.TabIndex = 227
        Me.lblQvStatic27.Tag = "0"
        Me.lblQvStatic27.Text = "27"
        Me.lblQvStatic27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic26
        '
        Me.lblQvStatic26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic26.Location = New System.Drawing.Point(180, 171)
        Me.lblQvStatic26.Name = "lblQvStatic26"
        Me.lblQvStatic26.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic26.TabIndex = 226
        Me.lblQvStatic26.Tag = "0"
        Me.lblQvStatic26.Text = "26"
        Me.lblQvStatic26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic25
        '
        Me.lblQvStatic25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic25.Location = New System.Drawing.Point(180, 150)
        Me.lblQvStatic25.Name = "lblQvStatic25"
        Me.lblQvStatic25.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic25.TabIndex = 225
        Me.lblQvStatic25.Tag = "0"
        Me.lblQvStatic25.Text = "25"
        Me.lblQvStatic25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic24
        '
        Me.lblQvStatic24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic24.Location = New System.Drawing.Point(180, 129)
        Me.lblQvStatic24.Name = "lblQvStatic24"
        Me.lblQvStatic24.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic24.TabIndex = 224
        Me.lblQvStatic24.Tag = "0"
        Me.lblQvStatic24.Text = "24"
        Me.lblQvStatic24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic23
        '
        Me.lblQvStatic23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic23.Location = New System.Drawing.Point(180, 108)
        Me.lblQvStatic23.Name = "lblQvStatic23"
        Me.lblQvStatic23.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic23.TabIndex = 223
        Me.lblQvStatic23.Tag = "0"
        Me.lblQvStatic23.Text = "23"
        Me.lblQvStatic23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic22
        '
        Me.lblQvStatic22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic22.Location = New System.Drawing.Point(180, 87)
        Me.lblQvStatic22.Name = "lblQvStatic22"
        Me.lblQvStatic22.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic22.TabIndex = 222
        Me.lblQvStatic22.Tag = "0"
        Me.lblQvStatic22.Text = "22"
        Me.lblQvStatic22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic21
        '
        Me.lblQvStatic21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic21.Location = New System.Drawing.Point(180, 66)
        Me.lblQvStatic21.Name = "lblQvStatic21"
        Me.lblQvStatic21.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic21.TabIndex = 221
        Me.lblQvStatic21.Tag = "0"
        Me.lblQvStatic21.Text = "21"
        Me.lblQvStatic21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic48
        '
        Me.lblQvStatic48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic48.Location = New System.Drawing.Point(358, 276)
        Me.lblQvStatic48.Name = "lblQvStatic48"
        Me.lblQvStatic48.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic48.TabIndex = 248
        Me.lblQvStatic48.Tag = "0"
        Me.lblQvStatic48.Text = "48"
        Me.lblQvStatic48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic47
        '
        Me.lblQvStatic47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic47.Location = New System.Drawing.Point(358, 255)
        Me.lblQvStatic47.Name = "lblQvStatic47"
        Me.lblQvStatic47.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic47.TabIndex = 247
        Me.lblQvStatic47.Tag = "0"
        Me.lblQvStatic47.Text = "47"
        Me.lblQvStatic47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic46
        '
        Me.lblQvStatic46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic46.Location = New System.Drawing.Point(358, 234)
        Me.lblQvStatic46.Name = "lblQvStatic46"
        Me.lblQvStatic46.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic46.TabIndex = 246
        Me.lblQvStatic46.Tag = "0"
        Me.lblQvStatic46.Text = "46"
        Me.lblQvStatic46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic45
        '
        Me.lblQvStatic45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic45.Location = New System.Drawing.Point(358, 213)
        Me.lblQvStatic45.Name = "lblQvStatic45"
        Me.lblQvStatic45.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic45.TabIndex = 245
        Me.lblQvStatic45.Tag = "0"
        Me.lblQvStatic45.Text = "45"
        Me.lblQvStatic45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic44
        '
        Me.lblQvStatic44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic44.Location = New System.Drawing.Point(358, 192)
        Me.lblQvStatic44.Name = "lblQvStatic44"
        Me.lblQvStatic44.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic44.TabIndex = 244
        Me.lblQvStatic44.Tag = "0"
        Me.lblQvStatic44.Text = "44"
        Me.lblQvStatic44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic43
        '
        Me.lblQvStatic43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic43.Location = New System.Drawing.Point(358, 171)
        Me.lblQvStatic43.Name = "lblQvStatic43"
        Me.lblQvStatic43.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic43.TabIndex = 243
        Me.lblQvStatic43.Tag = "0"
        Me.lblQvStatic43.Text = "43"
        Me.lblQvStatic43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic42
        '
        Me.lblQvStatic42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic42.Location = New System.Drawing.Point(358, 150)
        Me.lblQvStatic42.Name = "lblQvStatic42"
        Me.lblQvStatic42.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic42.TabIndex = 242
        Me.lblQvStatic42.Tag = "0"
        Me.lblQvStatic42.Text = "42"
        Me.lblQvStatic42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic41
        '
        Me.lblQvStatic41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic41.Location = New System.Drawing.Point(358, 129)
        Me.lblQvStatic41.Name = "lblQvStatic41"
        Me.lblQvStatic41.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic41.TabIndex = 241
        Me.lblQvStatic41.Tag = "0"
        Me.lblQvStatic41.Text = "41"
        Me.lblQvStatic41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic40
        '
        Me.lblQvStatic40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic40.Location = New System.Drawing.Point(358, 108)
        Me.lblQvStatic40.Name = "lblQvStatic40"
        Me.lblQvStatic40.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic40.TabIndex = 240
        Me.lblQvStatic40.Tag = "0"
        Me.lblQvStatic40.Text = "40"
        Me.lblQvStatic40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic39
        '
        Me.lblQvStatic39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic39.Location = New System.Drawing.Point(358, 87)
        Me.lblQvStatic39.Name = "lblQvStatic39"
        Me.lblQvStatic39.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic39.TabIndex = 239
        Me.lblQvStatic39.Tag = "0"
        Me.lblQvStatic39.Text = "39"
        Me.lblQvStatic39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic38
        '
        Me.lblQvStatic38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic38.Location = New System.Drawing.Point(358, 66)
        Me.lblQvStatic38.Name = "lblQvStatic38"
        Me.lblQvStatic38.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic38.TabIndex = 238
        Me.lblQvStatic38.Tag = "0"
        Me.lblQvStatic38.Text = "38"
        Me.lblQvStatic38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic37
        '
        Me.lblQvStatic37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic37.Location = New System.Drawing.Point(358, 45)
        Me.lblQvStatic37.Name = "lblQvStatic37"
        Me.lblQvStatic37.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic37.TabIndex = 237
        Me.lblQvStatic37.Tag = "0"
        Me.lblQvStatic37.Text = "37"
        Me.lblQvStatic37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic36
        '
        Me.lblQvStatic36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic36.Location = New System.Drawing.Point(358, 24)
        Me.lblQvStatic36.Name = "lblQvStatic36"
        Me.lblQvStatic36.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic36.TabIndex = 236
        Me.lblQvStatic36.Tag = "0"
        Me.lblQvStatic36.Text = "36"
        Me.lblQvStatic36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic35
        '
        Me.lblQvStatic35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic35.Location = New System.Drawing.Point(358, 3)
        Me.lblQvStatic35.Name = "lblQvStatic35"
        Me.lblQvStatic35.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic35.TabIndex = 235
        Me.lblQvStatic35.Tag = "0"
        Me.lblQvStatic35.Text = "35"
        Me.lblQvStatic35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic34
        '
        Me.lblQvStatic34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic34.Location = New System.Drawing.Point(180, 340)
        Me.lblQvStatic34.Name = "lblQvStatic34"
        Me.lblQvStatic34.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic34.TabIndex = 234
        Me.lblQvStatic34.Tag = "0"
        Me.lblQvStatic34.Text = "34"
        Me.lblQvStatic34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic33
        '
        Me.lblQvStatic33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic33.Location = New System.Drawing.Point(180, 318)
        Me.lblQvStatic33.Name = "lblQvStatic33"
        Me.lblQvStatic33.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic33.TabIndex = 233
        Me.lblQvStatic33.Tag = "0"
        Me.lblQvStatic33.Text = "33"
        Me.lblQvStatic33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic49
        '
        Me.lblQvStatic49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic49.Location = New System.Drawing.Point(358, 297)
        Me.lblQvStatic49.Name = "lblQvStatic49"
        Me.lblQvStatic49.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic49.TabIndex = 249
        Me.lblQvStatic49.Tag = "0"
        Me.lblQvStatic49.Text = "49"
        Me.lblQvStatic49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQvStatic50
        '
        Me.lblQvStatic50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvStatic50.Location = New System.Drawing.Point(358, 318)
        Me.lblQvStatic50.Name = "lblQvStatic50"
        Me.lblQvStatic50.Size = New System.Drawing.Size(21, 21)
        Me.lblQvStatic50.TabIndex = 250
        Me.lblQvStatic50.Tag = "0"
        Me.lblQvStatic50.Text = "50"
        Me.lblQvStatic50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCopyOutputTags
        '
        Me.cmdCopyOutputTags.Enabled = False
        Me.cmdCopyOutputTags.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyOutputTags.Location = New System.Drawing.Point(180, 367)
        Me.cmdCopyOutputTags.Name = "cmdCopyOutputTags"
        Me.cmdCopyOutputTags.Size = New System.Drawing.Size(172, 21)
        Me.cmdCopyOutputTags.TabIndex = 260
        Me.cmdCopyOutputTags.Text = "Copy 1* Output Tagging to All"
        '
        'DefaultQvid
        '
        Me.DefaultQvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefaultQvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultQvid.Location = New System.Drawing.Point(24, 3)
        Me.DefaultQvid.Name = "DefaultQvid"
        Me.DefaultQvid.Size = New System.Drawing.Size(56, 21)
        Me.DefaultQvid.TabIndex = 200
        Me.DefaultQvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Qvlan1
        '
        Me.Qvlan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan1.Location = New System.Drawing.Point(23, 3)
        Me.Qvlan1.Name = "Qvlan1"
        Me.Qvlan1.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan1.TabIndex = 1
        Me.Qvlan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan2
        '
        Me.Qvlan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan2.Location = New System.Drawing.Point(23, 24)
        Me.Qvlan2.Name = "Qvlan2"
        Me.Qvlan2.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan2.TabIndex = 2
        Me.Qvlan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan4
        '
        Me.Qvlan4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan4.Location = New System.Drawing.Point(23, 66)
        Me.Qvlan4.Name = "Qvlan4"
        Me.Qvlan4.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan4.TabIndex = 4
        Me.Qvlan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan3
        '
        Me.Qvlan3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan3.Location = New System.Drawing.Point(23, 45)
        Me.Qvlan3.Name = "Qvlan3"
        Me.Qvlan3.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan3.TabIndex = 3
        Me.Qvlan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan6
        '
        Me.Qvlan6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan6.Location = New System.Drawing.Point(23, 108)
        Me.Qvlan6.Name = "Qvlan6"
        Me.Qvlan6.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan6.TabIndex = 6
        Me.Qvlan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan5
        '
        Me.Qvlan5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan5.Location = New System.Drawing.Point(23, 87)
        Me.Qvlan5.Name = "Qvlan5"
        Me.Qvlan5.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan5.TabIndex = 5
        Me.Qvlan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan7
        '
        Me.Qvlan7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan7.Location = New System.Drawing.Point(23, 129)
        Me.Qvlan7.Name = "Qvlan7"
        Me.Qvlan7.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan7.TabIndex = 7
        Me.Qvlan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan8
        '
        Me.Qvlan8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan8.Location = New System.Drawing.Point(23, 150)
        Me.Qvlan8.Name = "Qvlan8"
        Me.Qvlan8.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan8.TabIndex = 8
        Me.Qvlan8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan9
        '
        Me.Qvlan9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan9.Location = New System.Drawing.Point(23, 171)
        Me.Qvlan9.Name = "Qvlan9"
        Me.Qvlan9.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan9.TabIndex = 9
        Me.Qvlan9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan10
        '
        Me.Qvlan10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan10.Location = New System.Drawing.Point(23, 192)
        Me.Qvlan10.Name = "Qvlan10"
        Me.Qvlan10.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan10.TabIndex = 10
        Me.Qvlan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan11
        '
        Me.Qvlan11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan11.Location = New System.Drawing.Point(23, 213)
        Me.Qvlan11.Name = "Qvlan11"
        Me.Qvlan11.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan11.TabIndex = 11
        Me.Qvlan11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan13
        '
        Me.Qvlan13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan13.Location = New System.Drawing.Point(23, 255)
        Me.Qvlan13.Name = "Qvlan13"
        Me.Qvlan13.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan13.TabIndex = 13
        Me.Qvlan13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan14
        '
        Me.Qvlan14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan14.Location = New System.Drawing.Point(23, 276)
        Me.Qvlan14.Name = "Qvlan14"
        Me.Qvlan14.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan14.TabIndex = 14
        Me.Qvlan14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan15
        '
        Me.Qvlan15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan15.Location = New System.Drawing.Point(23, 297)
        Me.Qvlan15.Name = "Qvlan15"
        Me.Qvlan15.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan15.TabIndex = 15
        Me.Qvlan15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan16
        '
        Me.Qvlan16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan16.Location = New System.Drawing.Point(23, 318)
        Me.Qvlan16.Name = "Qvlan16"
        Me.Qvlan16.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan16.TabIndex = 16
        Me.Qvlan16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan12
        '
        Me.Qvlan12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan12.Location = New System.Drawing.Point(23, 234)
        Me.Qvlan12.Name = "Qvlan12"
        Me.Qvlan12.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan12.TabIndex = 12
        Me.Qvlan12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan17
        '
        Me.Qvlan17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan17.Location = New System.Drawing.Point(23, 339)
        Me.Qvlan17.Name = "Qvlan17"
        Me.Qvlan17.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan17.TabIndex = 17
        Me.Qvlan17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan18
        '
        Me.Qvlan18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan18.Location = New System.Drawing.Point(207, 4)
        Me.Qvlan18.Name = "Qvlan18"
        Me.Qvlan18.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan18.TabIndex = 18
        Me.Qvlan18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan19
        '
        Me.Qvlan19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan19.Location = New System.Drawing.Point(207, 25)
        Me.Qvlan19.Name = "Qvlan19"
        Me.Qvlan19.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan19.TabIndex = 19
        Me.Qvlan19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan20
        '
        Me.Qvlan20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan20.Location = New System.Drawing.Point(207, 46)
        Me.Qvlan20.Name = "Qvlan20"
        Me.Qvlan20.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan20.TabIndex = 20
        Me.Qvlan20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan24
        '
        Me.Qvlan24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan24.Location = New System.Drawing.Point(207, 130)
        Me.Qvlan24.Name = "Qvlan24"
        Me.Qvlan24.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan24.TabIndex = 24
        Me.Qvlan24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan21
        '
        Me.Qvlan21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan21.Location = New System.Drawing.Point(207, 67)
        Me.Qvlan21.Name = "Qvlan21"
        Me.Qvlan21.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan21.TabIndex = 21
        Me.Qvlan21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan30
        '
        Me.Qvlan30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan30.Location = New System.Drawing.Point(207, 256)
        Me.Qvlan30.Name = "Qvlan30"
        Me.Qvlan30.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan30.TabIndex = 30
        Me.Qvlan30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan25
        '
        Me.Qvlan25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan25.Location = New System.Drawing.Point(207, 151)
        Me.Qvlan25.Name = "Qvlan25"
        Me.Qvlan25.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan25.TabIndex = 25
        Me.Qvlan25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan31
        '
        Me.Qvlan31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan31.Location = New System.Drawing.Point(207, 277)
        Me.Qvlan31.Name = "Qvlan31"
        Me.Qvlan31.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan31.TabIndex = 31
        Me.Qvlan31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan22
        '
        Me.Qvlan22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan22.Location = New System.Drawing.Point(207, 88)
        Me.Qvlan22.Name = "Qvlan22"
        Me.Qvlan22.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan22.TabIndex = 22
        Me.Qvlan22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan26
        '
        Me.Qvlan26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan26.Location = New System.Drawing.Point(207, 172)
        Me.Qvlan26.Name = "Qvlan26"
        Me.Qvlan26.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan26.TabIndex = 26
        Me.Qvlan26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan32
        '
        Me.Qvlan32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan32.Location = New System.Drawing.Point(207, 298)
        Me.Qvlan32.Name = "Qvlan32"
        Me.Qvlan32.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan32.TabIndex = 32
        Me.Qvlan32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan27
        '
        Me.Qvlan27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan27.Location = New System.Drawing.Point(207, 193)
        Me.Qvlan27.Name = "Qvlan27"
        Me.Qvlan27.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan27.TabIndex = 27
        Me.Qvlan27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan33
        '
        Me.Qvlan33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan33.Location = New System.Drawing.Point(207, 319)
        Me.Qvlan33.Name = "Qvlan33"
        Me.Qvlan33.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan33.TabIndex = 33
        Me.Qvlan33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan23
        '
        Me.Qvlan23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan23.Location = New System.Drawing.Point(207, 109)
        Me.Qvlan23.Name = "Qvlan23"
        Me.Qvlan23.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan23.TabIndex = 23
        Me.Qvlan23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan29
        '
        Me.Qvlan29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan29.Location = New System.Drawing.Point(207, 235)
        Me.Qvlan29.Name = "Qvlan29"
        Me.Qvlan29.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan29.TabIndex = 29
        Me.Qvlan29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan28
        '
        Me.Qvlan28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan28.Location = New System.Drawing.Point(207, 214)
        Me.Qvlan28.Name = "Qvlan28"
        Me.Qvlan28.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan28.TabIndex = 28
        Me.Qvlan28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan34
        '
        Me.Qvlan34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan34.Location = New System.Drawing.Point(207, 340)
        Me.Qvlan34.Name = "Qvlan34"
        Me.Qvlan34.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan34.TabIndex = 34
        Me.Qvlan34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan35
        '
        Me.Qvlan35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan35.Location = New System.Drawing.Point(385, 5)
        Me.Qvlan35.Name = "Qvlan35"
        Me.Qvlan35.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan35.TabIndex = 35
        Me.Qvlan35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan36
        '
        Me.Qvlan36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan36.Location = New System.Drawing.Point(385, 26)
        Me.Qvlan36.Name = "Qvlan36"
        Me.Qvlan36.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan36.TabIndex = 36
        Me.Qvlan36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan37
        '
        Me.Qvlan37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan37.Location = New System.Drawing.Point(385, 47)
        Me.Qvlan37.Name = "Qvlan37"
        Me.Qvlan37.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan37.TabIndex = 37
        Me.Qvlan37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan41
        '
        Me.Qvlan41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan41.Location = New System.Drawing.Point(385, 131)
        Me.Qvlan41.Name = "Qvlan41"
        Me.Qvlan41.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan41.TabIndex = 41
        Me.Qvlan41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan38
        '
        Me.Qvlan38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan38.Location = New System.Drawing.Point(385, 68)
        Me.Qvlan38.Name = "Qvlan38"
        Me.Qvlan38.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan38.TabIndex = 38
        Me.Qvlan38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan47
        '
        Me.Qvlan47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan47.Location = New System.Drawing.Point(385, 257)
        Me.Qvlan47.Name = "Qvlan47"
        Me.Qvlan47.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan47.TabIndex = 47
        Me.Qvlan47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan42
        '
        Me.Qvlan42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan42.Location = New System.Drawing.Point(385, 152)
        Me.Qvlan42.Name = "Qvlan42"
        Me.Qvlan42.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan42.TabIndex = 42
        Me.Qvlan42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan48
        '
        Me.Qvlan48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan48.Location = New System.Drawing.Point(385, 278)
        Me.Qvlan48.Name = "Qvlan48"
        Me.Qvlan48.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan48.TabIndex = 48
        Me.Qvlan48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan39
        '
        Me.Qvlan39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan39.Location = New System.Drawing.Point(385, 89)
        Me.Qvlan39.Name = "Qvlan39"
        Me.Qvlan39.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan39.TabIndex = 39
        Me.Qvlan39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan43
        '
        Me.Qvlan43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan43.Location = New System.Drawing.Point(385, 173)
        Me.Qvlan43.Name = "Qvlan43"
        Me.Qvlan43.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan43.TabIndex = 43
        Me.Qvlan43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan49
        '
        Me.Qvlan49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan49.Location = New System.Drawing.Point(385, 299)
        Me.Qvlan49.Name = "Qvlan49"
        Me.Qvlan49.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan49.TabIndex = 49
        Me.Qvlan49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan44
        '
        Me.Qvlan44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan44.Location = New System.Drawing.Point(385, 194)
        Me.Qvlan44.Name = "Qvlan44"
        Me.Qvlan44.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan44.TabIndex = 44
        Me.Qvlan44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan50
        '
        Me.Qvlan50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan50.Location = New System.Drawing.Point(385, 320)
        Me.Qvlan50.Name = "Qvlan50"
        Me.Qvlan50.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan50.TabIndex = 50
        Me.Qvlan50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan40
        '
        Me.Qvlan40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan40.Location = New System.Drawing.Point(385, 110)
        Me.Qvlan40.Name = "Qvlan40"
        Me.Qvlan40.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan40.TabIndex = 40
        Me.Qvlan40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan46
        '
        Me.Qvlan46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan46.Location = New System.Drawing.Point(385, 236)
        Me.Qvlan46.Name = "Qvlan46"
        Me.Qvlan46.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan46.TabIndex = 46
        Me.Qvlan46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qvlan45
        '
        Me.Qvlan45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qvlan45.Location = New System.Drawing.Point(385, 215)
        Me.Qvlan45.Name = "Qvlan45"
        Me.Qvlan45.Size = New System.Drawing.Size(58, 21)
        Me.Qvlan45.TabIndex = 45
        Me.Qvlan45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OutputTagging1
        '
        Me.OutputTagging1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging1.FormattingEnabled = True
        Me.OutputTagging1.Location = New System.Drawing.Point(89, 3)
        Me.OutputTagging1.Name = "OutputTagging1"
        Me.OutputTagging1.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging1.TabIndex = 101
        '
        'OutputTagging2
        '
        Me.OutputTagging2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging2.FormattingEnabled = True
        Me.OutputTagging2.Location = New System.Drawing.Point(89, 24)
        Me.OutputTagging2.Name = "OutputTagging2"
        Me.OutputTagging2.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging2.TabIndex = 102
        '
        'OutputTagging3
        '
        Me.OutputTagging3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging3.FormattingEnabled = True
        Me.OutputTagging3.Location = New System.Drawing.Point(89, 45)
        Me.OutputTagging3.Name = "OutputTagging3"
        Me.OutputTagging3.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging3.TabIndex = 103
        '
        'OutputTagging4
        '
        Me.OutputTagging4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging4.FormattingEnabled = True
        Me.OutputTagging4.Location = New System.Drawing.Point(89, 66)
        Me.OutputTagging4.Name = "OutputTagging4"
        Me.OutputTagging4.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging4.TabIndex = 104
        '
        'OutputTagging5
        '
        Me.OutputTagging5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging5.FormattingEnabled = True
        Me.OutputTagging5.Location = New System.Drawing.Point(89, 87)
        Me.OutputTagging5.Name = "OutputTagging5"
        Me.OutputTagging5.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging5.TabIndex = 105
        '
        'OutputTagging6
        '
        Me.OutputTagging6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging6.FormattingEnabled = True
        Me.OutputTagging6.Location = New System.Drawing.Point(89, 108)
        Me.OutputTagging6.Name = "OutputTagging6"
        Me.OutputTagging6.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging6.TabIndex = 106
        '
        'OutputTagging7
        '
        Me.OutputTagging7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging7.FormattingEnabled = True
        Me.OutputTagging7.Location = New System.Drawing.Point(89, 129)
        Me.OutputTagging7.Name = "OutputTagging7"
        Me.OutputTagging7.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging7.TabIndex = 107
        '
        'OutputTagging8
        '
        Me.OutputTagging8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging8.FormattingEnabled = True
        Me.OutputTagging8.Location = New System.Drawing.Point(89, 150)
        Me.OutputTagging8.Name = "OutputTagging8"
        Me.OutputTagging8.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging8.TabIndex = 108
        '
        'OutputTagging9
        '
        Me.OutputTagging9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging9.FormattingEnabled = True
        Me.OutputTagging9.Location = New System.Drawing.Point(89, 171)
        Me.OutputTagging9.Name = "OutputTagging9"
        Me.OutputTagging9.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging9.TabIndex = 109
        '
        'OutputTagging10
        '
        Me.OutputTagging10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging10.FormattingEnabled = True
        Me.OutputTagging10.Location = New System.Drawing.Point(89, 192)
        Me.OutputTagging10.Name = "OutputTagging10"
        Me.OutputTagging10.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging10.TabIndex = 110
        '
        'OutputTagging13
        '
        Me.OutputTagging13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging13.FormattingEnabled = True
        Me.OutputTagging13.Location = New System.Drawing.Point(89, 255)
        Me.OutputTagging13.Name = "OutputTagging13"
        Me.OutputTagging13.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging13.TabIndex = 113
        '
        'OutputTagging11
        '
        Me.OutputTagging11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging11.FormattingEnabled = True
        Me.OutputTagging11.Location = New System.Drawing.Point(89, 213)
        Me.OutputTagging11.Name = "OutputTagging11"
        Me.OutputTagging11.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging11.TabIndex = 111
        '
        'OutputTagging14
        '
        Me.OutputTagging14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging14.FormattingEnabled = True
        Me.OutputTagging14.Location = New System.Drawing.Point(89, 276)
        Me.OutputTagging14.Name = "OutputTagging14"
        Me.OutputTagging14.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging14.TabIndex = 114
        '
        'OutputTagging15
        '
        Me.OutputTagging15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging15.FormattingEnabled = True
        Me.OutputTagging15.Location = New System.Drawing.Point(89, 297)
        Me.OutputTagging15.Name = "OutputTagging15"
        Me.OutputTagging15.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging15.TabIndex = 115
        '
        'OutputTagging12
        '
        Me.OutputTagging12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging12.FormattingEnabled = True
        Me.OutputTagging12.Location = New System.Drawing.Point(89, 234)
        Me.OutputTagging12.Name = "OutputTagging12"
        Me.OutputTagging12.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging12.TabIndex = 112
        '
        'OutputTagging16
        '
        Me.OutputTagging16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging16.FormattingEnabled = True
        Me.OutputTagging16.Location = New System.Drawing.Point(89, 318)
        Me.OutputTagging16.Name = "OutputTagging16"
        Me.OutputTagging16.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging16.TabIndex = 116
        '
        'OutputTagging17
        '
        Me.OutputTagging17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging17.FormattingEnabled = True
        Me.OutputTagging17.Location = New System.Drawing.Point(89, 339)
        Me.OutputTagging17.Name = "OutputTagging17"
        Me.OutputTagging17.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging17.TabIndex = 117
        '
        'OutputTagging18
        '
        Me.OutputTagging18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging18.FormattingEnabled = True
        Me.OutputTagging18.Location = New System.Drawing.Point(272, 4)
        Me.OutputTagging18.Name = "OutputTagging18"
        Me.OutputTagging18.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging18.TabIndex = 118
        '
        'OutputTagging19
        '
        Me.OutputTagging19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging19.FormattingEnabled = True
        Me.OutputTagging19.Location = New System.Drawing.Point(272, 25)
        Me.OutputTagging19.Name = "OutputTagging19"
        Me.OutputTagging19.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging19.TabIndex = 119
        '
        'OutputTagging26
        '
        Me.OutputTagging26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging26.FormattingEnabled = True
        Me.OutputTagging26.Location = New System.Drawing.Point(272, 172)
        Me.OutputTagging26.Name = "OutputTagging26"
        Me.OutputTagging26.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging26.TabIndex = 126
        '
        'OutputTagging22
        '
        Me.OutputTagging22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging22.FormattingEnabled = True
        Me.OutputTagging22.Location = New System.Drawing.Point(272, 88)
        Me.OutputTagging22.Name = "OutputTagging22"
        Me.OutputTagging22.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging22.TabIndex = 122
        '
        'OutputTagging27
        '
        Me.OutputTagging27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging27.FormattingEnabled = True
        Me.OutputTagging27.Location = New System.Drawing.Point(272, 193)
        Me.OutputTagging27.Name = "OutputTagging27"
        Me.OutputTagging27.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging27.TabIndex = 127
        '
        'OutputTagging20
        '
        Me.OutputTagging20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging20.FormattingEnabled = True
        Me.OutputTagging20.Location = New System.Drawing.Point(272, 46)
        Me.OutputTagging20.Name = "OutputTagging20"
        Me.OutputTagging20.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging20.TabIndex = 120
        '
        'OutputTagging30
        '
        Me.OutputTagging30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging30.FormattingEnabled = True
        Me.OutputTagging30.Location = New System.Drawing.Point(272, 256)
        Me.OutputTagging30.Name = "OutputTagging30"
        Me.OutputTagging30.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging30.TabIndex = 130
        '
        'OutputTagging23
        '
        Me.OutputTagging23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging23.FormattingEnabled = True
        Me.OutputTagging23.Location = New System.Drawing.Point(272, 109)
        Me.OutputTagging23.Name = "OutputTagging23"
        Me.OutputTagging23.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging23.TabIndex = 123
        '
        'OutputTagging28
        '
        Me.OutputTagging28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging28.FormattingEnabled = True
        Me.OutputTagging28.Location = New System.Drawing.Point(272, 214)
        Me.OutputTagging28.Name = "OutputTagging28"
        Me.OutputTagging28.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging28.TabIndex = 128
        '
        'OutputTagging24
        '
        Me.OutputTagging24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging24.FormattingEnabled = True
        Me.OutputTagging24.Location = New System.Drawing.Point(272, 130)
        Me.OutputTagging24.Name = "OutputTagging24"
        Me.OutputTagging24.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging24.TabIndex = 124
        '
        'OutputTagging31
        '
        Me.OutputTagging31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging31.FormattingEnabled = True
        Me.OutputTagging31.Location = New System.Drawing.Point(272, 277)
        Me.OutputTagging31.Name = "OutputTagging31"
        Me.OutputTagging31.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging31.TabIndex = 131
        '
        'OutputTagging21
        '
        Me.OutputTagging21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging21.FormattingEnabled = True
        Me.OutputTagging21.Location = New System.Drawing.Point(272, 67)
        Me.OutputTagging21.Name = "OutputTagging21"
        Me.OutputTagging21.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging21.TabIndex = 121
        '
        'OutputTagging32
        '
        Me.OutputTagging32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging32.FormattingEnabled = True
        Me.OutputTagging32.Location = New System.Drawing.Point(272, 298)
        Me.OutputTagging32.Name = "OutputTagging32"
        Me.OutputTagging32.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging32.TabIndex = 132
        '
        'OutputTagging25
        '
        Me.OutputTagging25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging25.FormattingEnabled = True
        Me.OutputTagging25.Location = New System.Drawing.Point(272, 151)
        Me.OutputTagging25.Name = "OutputTagging25"
        Me.OutputTagging25.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging25.TabIndex = 125
        '
        'OutputTagging29
        '
        Me.OutputTagging29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging29.FormattingEnabled = True
        Me.OutputTagging29.Location = New System.Drawing.Point(272, 235)
        Me.OutputTagging29.Name = "OutputTagging29"
        Me.OutputTagging29.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging29.TabIndex = 129
        '
        'OutputTagging33
        '
        Me.OutputTagging33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging33.FormattingEnabled = True
        Me.OutputTagging33.Location = New System.Drawing.Point(272, 319)
        Me.OutputTagging33.Name = "OutputTagging33"
        Me.OutputTagging33.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging33.TabIndex = 133
        '
        'OutputTagging34
        '
        Me.OutputTagging34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging34.FormattingEnabled = True
        Me.OutputTagging34.Location = New System.Drawing.Point(272, 340)
        Me.OutputTagging34.Name = "OutputTagging34"
        Me.OutputTagging34.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging34.TabIndex = 134
        '
        'OutputTagging35
        '
        Me.OutputTagging35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging35.FormattingEnabled = True
        Me.OutputTagging35.Location = New System.Drawing.Point(450, 5)
        Me.OutputTagging35.Name = "OutputTagging35"
        Me.OutputTagging35.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging35.TabIndex = 135
        '
        'OutputTagging36
        '
        Me.OutputTagging36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging36.FormattingEnabled = True
        Me.OutputTagging36.Location = New System.Drawing.Point(450, 26)
        Me.OutputTagging36.Name = "OutputTagging36"
        Me.OutputTagging36.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging36.TabIndex = 136
        '
        'OutputTagging43
        '
        Me.OutputTagging43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging43.FormattingEnabled = True
        Me.OutputTagging43.Location = New System.Drawing.Point(450, 173)
        Me.OutputTagging43.Name = "OutputTagging43"
        Me.OutputTagging43.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging43.TabIndex = 143
        '
        'OutputTagging39
        '
        Me.OutputTagging39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging39.FormattingEnabled = True
        Me.OutputTagging39.Location = New System.Drawing.Point(450, 89)
        Me.OutputTagging39.Name = "OutputTagging39"
        Me.OutputTagging39.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging39.TabIndex = 139
        '
        'OutputTagging44
        '
        Me.OutputTagging44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging44.FormattingEnabled = True
        Me.OutputTagging44.Location = New System.Drawing.Point(450, 194)
        Me.OutputTagging44.Name = "OutputTagging44"
        Me.OutputTagging44.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging44.TabIndex = 144
        '
        'OutputTagging37
        '
        Me.OutputTagging37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging37.FormattingEnabled = True
        Me.OutputTagging37.Location = New System.Drawing.Point(450, 47)
        Me.OutputTagging37.Name = "OutputTagging37"
        Me.OutputTagging37.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging37.TabIndex = 137
        '
        'OutputTagging47
        '
        Me.OutputTagging47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging47.FormattingEnabled = True
        Me.OutputTagging47.Location = New System.Drawing.Point(450, 257)
        Me.OutputTagging47.Name = "OutputTagging47"
        Me.OutputTagging47.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging47.TabIndex = 147
        '
        'OutputTagging40
        '
        Me.OutputTagging40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging40.FormattingEnabled = True
        Me.OutputTagging40.Location = New System.Drawing.Point(450, 110)
        Me.OutputTagging40.Name = "OutputTagging40"
        Me.OutputTagging40.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging40.TabIndex = 140
        '
        'OutputTagging45
        '
        Me.OutputTagging45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging45.FormattingEnabled = True
        Me.OutputTagging45.Location = New System.Drawing.Point(450, 215)
        Me.OutputTagging45.Name = "OutputTagging45"
        Me.OutputTagging45.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging45.TabIndex = 145
        '
        'OutputTagging41
        '
        Me.OutputTagging41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging41.FormattingEnabled = True
        Me.OutputTagging41.Location = New System.Drawing.Point(450, 131)
        Me.OutputTagging41.Name = "OutputTagging41"
        Me.OutputTagging41.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging41.TabIndex = 141
        '
        'OutputTagging48
        '
        Me.OutputTagging48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging48.FormattingEnabled = True
        Me.OutputTagging48.Location = New System.Drawing.Point(450, 278)
        Me.OutputTagging48.Name = "OutputTagging48"
        Me.OutputTagging48.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging48.TabIndex = 148
        '
        'OutputTagging38
        '
        Me.OutputTagging38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging38.FormattingEnabled = True
        Me.OutputTagging38.Location = New System.Drawing.Point(450, 68)
        Me.OutputTagging38.Name = "OutputTagging38"
        Me.OutputTagging38.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging38.TabIndex = 138
        '
        'OutputTagging49
        '
        Me.OutputTagging49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging49.FormattingEnabled = True
        Me.OutputTagging49.Location = New System.Drawing.Point(450, 299)
        Me.OutputTagging49.Name = "OutputTagging49"
        Me.OutputTagging49.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging49.TabIndex = 149
        '
        'OutputTagging42
        '
        Me.OutputTagging42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging42.FormattingEnabled = True
        Me.OutputTagging42.Location = New System.Drawing.Point(450, 152)
        Me.OutputTagging42.Name = "OutputTagging42"
        Me.OutputTagging42.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging42.TabIndex = 142
        '
        'OutputTagging46
        '
        Me.OutputTagging46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging46.FormattingEnabled = True
        Me.OutputTagging46.Location = New System.Drawing.Point(450, 236)
        Me.OutputTagging46.Name = "OutputTagging46"
        Me.OutputTagging46.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging46.TabIndex = 146
        '
        'OutputTagging50
        '
        Me.OutputTagging50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutputTagging50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTagging50.FormattingEnabled = True
        Me.OutputTagging50.Location = New System.Drawing.Point(450, 320)
        Me.OutputTagging50.Name = "OutputTagging50"
        Me.OutputTagging50.Size = New System.Drawing.Size(80, 21)
        Me.OutputTagging50.TabIndex = 150
        '
        'valrevexGbeQvLanMembers
        '
        Me.Controls.Add(Me.OutputTagging34)
        Me.Controls.Add(Me.OutputTagging17)
        Me.Controls.Add(Me.OutputTagging50)
        Me.Controls.Add(Me.OutputTagging33)
        Me.Controls.Add(Me.OutputTagging16)
        Me.Controls.Add(Me.OutputTagging46)
        Me.Controls.Add(Me.OutputTagging29)
        Me.Controls.Add(Me.OutputTagging12)
        Me.Controls.Add(Me.OutputTagging42)
        Me.Controls.Add(Me.OutputTagging25)
        Me.Controls.Add(Me.OutputTagging8)
        Me.Controls.Add(Me.OutputTagging49)
        Me.Controls.Add(Me.OutputTagging32)
        Me.Controls.Add(Me.OutputTagging15)
        Me.Controls.Add(Me.OutputTagging38)
        Me.Controls.Add(Me.OutputTagging21)
        Me.Controls.Add(Me.OutputTagging4)
        Me.Controls.Add(Me.OutputTagging48)
        Me.Controls.Add(Me.OutputTagging31)
        Me.Controls.Add(Me.OutputTagging14)
        Me.Controls.Add(Me.OutputTagging41)
        Me.Controls.Add(Me.OutputTagging24)
        Me.Controls.Add(Me.OutputTagging7)
        Me.Controls.Add(Me.OutputTagging45)
        Me.Controls.Add(Me.OutputTagging28)
        Me.Controls.Add(Me.OutputTagging11)
        Me.Controls.Add(Me.OutputTagging40)
        Me.Controls.Add(Me.OutputTagging23)
        Me.Controls.Add(Me.OutputTagging6)
        Me.Controls.Add(Me.OutputTagging47)
        Me.Controls.Add(Me.OutputTagging30)
        Me.Controls.Add(Me.OutputTagging13)
        Me.Controls.Add(Me.OutputTagging37)
        Me.Controls.Add(Me.OutputTagging20)
        Me.Controls.Add(Me.OutputTagging3)
        Me.Controls.Add(Me.OutputTagging44)
        Me.Controls.Add(Me.OutputTagging27)
        Me.Controls.Add(Me.OutputTagging10)
        Me.Controls.Add(Me.OutputTagging39)
        Me.Controls.Add(Me.OutputTagging22)
        Me.Controls.Add(Me.OutputTagging5)
        Me.Controls.Add(Me.OutputTagging43)
        Me.Controls.Add(Me.OutputTagging26)
        Me.Controls.Add(Me.OutputTagging9)
        Me.Controls.Add(Me.OutputTagging36)
        Me.Controls.Add(Me.OutputTagging19)
        Me.Controls.Add(Me.OutputTagging2)
        Me.Controls.Add(Me.OutputTagging35)
        Me.Controls.Add(Me.OutputTagging18)
        Me.Controls.Add(Me.OutputTagging1)
        Me.Controls.Add(Me.Qvlan34)
        Me.Controls.Add(Me.Qvlan17)
        Me.Controls.Add(Me.Qvlan45)
        Me.Controls.Add(Me.Qvlan28)
        Me.Controls.Add(Me.Qvlan11)
        Me.Controls.Add(Me.Qvlan46)
        Me.Controls.Add(Me.Qvlan29)
        Me.Controls.Add(Me.Qvlan12)
        Me.Controls.Add(Me.Qvlan40)
        Me.Controls.Add(Me.Qvlan23)
        Me.Controls.Add(Me.Qvlan6)
        Me.Controls.Add(Me.Qvlan50)
        Me.Controls.Add(Me.Qvlan33)
        Me.Controls.Add(Me.Qvlan16)
        Me.Controls.Add(Me.Qvlan44)
        Me.Controls.Add(Me.Qvlan27)
        Me.Controls.Add(Me.Qvlan10)
        Me.Controls.Add(Me.Qvlan49)
        Me.Controls.Add(Me.Qvlan32)
        Me.Controls.Add(Me.Qvlan15)
        Me.Controls.Add(Me.Qvlan43)
        Me.Controls.Add(Me.Qvlan26)
        Me.Controls.Add(Me.Qvlan9)
        Me.Controls.Add(Me.Qvlan39)
        Me.Controls.Add(Me.Qvlan22)
        Me.Controls.Add(Me.Qvlan5)
        Me.Controls.Add(Me.Qvlan48)
        Me.Controls.Add(Me.Qvlan31)
        Me.Controls.Add(Me.Qvlan14)
        Me.Controls.Add(Me.Qvlan42)
        Me.Controls.Add(Me.Qvlan25)
        Me.Controls.Add(Me.Qvlan8)
        Me.Controls.Add(Me.Qvlan47)
        Me.Controls.Add(Me.Qvlan30)
        Me.Controls.Add(Me.Qvlan13)
        Me.Controls.Add(Me.Qvlan38)
        Me.Controls.Add(Me.Qvlan21)
        Me.Controls.Add(Me.Qvlan4)
        Me.Controls.Add(Me.Qvlan41)
        Me.Controls.Add(Me.Qvlan24)
        Me.Controls.Add(Me.Qvlan7)
        Me.Controls.Add(Me.Qvlan37)
        Me.Controls.Add(Me.Qvlan20)
        Me.Controls.Add(Me.Qvlan3)
        Me.Controls.Add(Me.Qvlan36)
        Me.Controls.Add(Me.Qvlan19)
        Me.Controls.Add(Me.Qvlan35)
        Me.Controls.Add(Me.Qvlan2)
        Me.Controls.Add(Me.Qvlan18)
        Me.Controls.Add(Me.DefaultQvid)
        Me.Controls.Add(Me.cmdCopyOutputTags)
        Me.Controls.Add(Me.lblQvStatic50)
        Me.Controls.Add(Me.lblQvStatic49)
        Me.Controls.Add(Me.lblQvStatic47)
        Me.Controls.Add(Me.lblQvStatic46)
        Me.Controls.Add(Me.lblQvStatic45)
        Me.Controls.Add(Me.lblQvStatic44)
        Me.Controls.Add(Me.lblQvStatic43)
        Me.Controls.Add(Me.lblQvStatic42)
        Me.Controls.Add(Me.lblQvStatic41)
        Me.Controls.Add(Me.lblQvStatic40)
        Me.Controls.Add(Me.lblQvStatic39)
        Me.Controls.Add(Me.lblQvStatic38)
        Me.Controls.Add(Me.lblQvStatic37)
        Me.Controls.Add(Me.lblQvStatic36)
        Me.Controls.Add(Me.lblQvStatic35)
        Me.Controls.Add(Me.lblQvStatic34)
        Me.Controls.Add(Me.lblQvStatic33)
        Me.Controls.Add(Me.lblQvStatic32)
        Me.Controls.Add(Me.lblQvStatic31)
        Me.Controls.Add(Me.lblQvStatic30)
        Me.Controls.Add(Me.lblQvStatic29)
        Me.Controls.Add(Me.lblQvStatic28)
        Me.Controls.Add(Me.lblQvStatic27)
        Me.Controls.Add(Me.lblQvStatic26)
        Me.Controls.Add(Me.lblQvStatic25)
        Me.Controls.Add(Me.lblQvStatic24)
        Me.Controls.Add(Me.lblQvStatic23)
        Me.Controls.Add(Me.lblQvStatic22)
        Me.Controls.Add(Me.lblQvStatic21)
        Me.Controls.Add(Me.lblQvStatic20)
        Me.Controls.Add(Me.lblQvStatic19)
        Me.Controls.Add(Me.lblQvStatic18)
        Me.Controls.Add(Me.lblQvStatic17)
        Me.Controls.Add(Me.lblQvStatic16)
        Me.Controls.Add(Me.lblQvStatic15)
        Me.Controls.Add(Me.lblQvStatic14)
        Me.Controls.Add(Me.lblQvStatic13)
        Me.Controls.Add(Me.lblQvStatic12)
        Me.Controls.Add(Me.lblQvStatic11)
        Me.Controls.Add(Me.lblQvStatic10)
        Me.Controls.Add(Me.lblQvStatic9)
        Me.Controls.Add(Me.lblQvStatic8)
        Me.Controls.Add(Me.lblQvStatic7)
        Me.Controls.Add(Me.lblQvStatic6)
        Me.Controls.Add(Me.lblQvStatic5)
        Me.Controls.Add(Me.lblQvStatic4)
        Me.Controls.Add(Me.lblQvStatic3)
        Me.Controls.Add(Me.lblQvStatic2)
        Me.Controls.Add(Me.lblQvStatic1)
        Me.Controls.Add(Me.lblQvStatic48)
        Me.Controls.Add(Me.Qvlan1)
        Me.Name = "valrevexGbeQvLanMembers"
        Me.Size = New System.Drawing.Size(540, 392)
        Me.ResumeLayout(False)

End Sub
End Class
