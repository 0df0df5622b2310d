Partial Class StsBckpContainer
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSTS1 = New System.Windows.Forms.GroupBox()
        Me.lblStsNum = New System.Windows.Forms.Label()
        Me.lblSts3 = New System.Windows.Forms.Label()
        Me.Sts3Type4 = New valrevexComboBox()
        Me.Sts3Type3 = New valrevexComboBox()
        Me.Sts3Type2 = New valrevexComboBox()
        Me.Sts3Type1 = New valrevexComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblSts3_4 = New System.Windows.Forms.Label()
        Me.lblSts3_3 = New System.Windows.Forms.Label()
        Me.lblSts3_2 = New System.Windows.Forms.Label()
        Me.lblSts3_1 = New System.Windows.Forms.Label()
        Me.lblSts3Type = New valrevexHeader()
        Me.lblSts3_4_Sts1_3 = New System.Windows.Forms.Label()
        Me.lblSts3_4_Sts1_2 = New System.Windows.Forms.Label()
        Me.lblSts3_4_Sts1_1 = New System.Windows.Forms.Label()
        Me.lblSts3_3_Sts1_3 = New System.Windows.Forms.Label()
        Me.lblSts3_3_Sts1_2 = New System.Windows.Forms.Label()
        Me.lblSts3_3_Sts1_1 = New System.Windows.Forms.Label()
        Me.lblSts3_2_Sts1_3 = New System.Windows.Forms.Label()
        Me.lblSts3_2_Sts1_2 = New System.Windows.Forms.Label()
        Me.lblSts3_2_Sts1_1 = New System.Windows.Forms.Label()
        Me.lblSts3_1_Sts1_3 = New System.Windows.Forms.Label()
        Me.lblSts3_1_Sts1_2 = New System.Windows.Forms.Label()
        Me.lblSts3_1_Sts1_1 = New System.Windows.Forms.Label()
        Me.lblStsType = New valrevexHeader()
        Me.Sts3_4_Sts_1Type3 = New valrevexComboBox()
        Me.Sts3_4_Sts_1Type2 = New valrevexComboBox()
        Me.Sts3_4_Sts_1Type1 = New valrevexComboBox()
        Me.Sts3_3_Sts_1Type3 = New valrevexComboBox()
        Me.Sts3_3_Sts_1Type2 = New valrevexComboBox()
        Me.Sts3_3_Sts_1Type1 = New valrevexComboBox()
        Me.Sts3_2_Sts_1Type3 = New valrevexComboBox()
        Me.Sts3_2_Sts_1Type2 = New valrevexComboBox()
        Me.Sts3_2_Sts_1Type1 = New valrevexComboBox()
        Me.Sts3_1_Sts_1Type3 = New valrevexComboBox()
        Me.Sts3_1_Sts_1Type2 = New valrevexComboBox()
        Me.Sts3_1_Sts_1Type1 = New valrevexComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Sts3_4_Sts_1Type3lbl = New valrevexLabel()
        Me.Sts3_4_Sts_1Type2lbl = New valrevexLabel()
        Me.Sts3_4_Sts_1Type1lbl = New valrevexLabel()
        Me.Sts3_3_Sts_1Type3lbl = New valrevexLabel()
        Me.Sts3_3_Sts_1Type2lbl = New valrevexLabel()
        Me.Sts3_3_Sts_1Type1lbl = New valrevexLabel()
        Me.Sts3_2_Sts_1Type3lbl = New valrevexLabel()
        Me.Sts3_2_Sts_1Type2lbl = New valrevexLabel()
        Me.Sts3_2_Sts_1Type1lbl = New valrevexLabel()
        Me.Sts3_1_Sts_1Type3lbl = New valrevexLabel()
        Me.Sts3_1_Sts_1Type2lbl = New valrevexLabel()
        Me.Sts3_1_Sts_1Type1lbl = New valrevexLabel()
        Me.grpSTS1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSTS1
        '
        Me.grpSTS1.Controls.Add(Me.lblStsNum)
        Me.grpSTS1.Controls.Add(Me.lblSts3)
        Me.grpSTS1.Controls.Add(Me.Sts3Type4)
        Me.grpSTS1.Controls.Add(Me.Sts3Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3Type1)
        Me.grpSTS1.Controls.Add(Me.Label45)
        Me.grpSTS1.Controls.Add(Me.Label44)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3Type)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_4_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_3_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_2_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_3)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_2)
        Me.grpSTS1.Controls.Add(Me.lblSts3_1_Sts1_1)
        Me.grpSTS1.Controls.Add(Me.lblStsType)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type3)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type2)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type1)
        Me.grpSTS1.Controls.Add(Me.Label43)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_4_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_3_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_2_Sts_1Type1lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type3lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type2lbl)
        Me.grpSTS1.Controls.Add(Me.Sts3_1_Sts_1Type1lbl)
        Me.grpSTS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSTS1.Location = New System.Drawing.Point(0, 0)
        Me.grpSTS1.Name = "grpSTS1"
        Me.grpSTS1.Size = New System.Drawing.Size(312, 456)
        Me.grpSTS1.TabIndex = 1
        Me.grpSTS1.TabStop = False
        Me.grpSTS1.Text = "STS-3 # 1-4 Information"
        '
        'lblStsNum
        '
        Me.lblStsNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsNum.Location = New System.Drawing.Point(144, 30)
        Me.lblStsNum.Name = "lblStsNum"
        Me.lblStsNum.Size = New System.Drawing.Size(48, 12)
        Me.lblStsNum.TabIndex = 4
        Me.lblStsNum.Text = "STS-1"
        Me.lblStsNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSts3
        '
        Me.lblSts3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3.Location = New System.Drawing.Point(14, 30)
        Me.lblSts3.Name = "lblSts3"
        Me.lblSts3.Size = New System.Drawing.Size(48, 12)
        Me.lblSts3.TabIndex = 2
        Me.lblSts3.Text = "STS-3"
        Me.lblSts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sts3Type4
        '
        Me.Sts3Type4.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type4.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type4.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type4.ItemHeight = 13
        Me.Sts3Type4.Location = New System.Drawing.Point(56, 360)
        Me.Sts3Type4.MaxDropDownItems = 15
        Me.Sts3Type4.Name = "Sts3Type4"
        Me.Sts3Type4.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type4.TabIndex = 31
        Me.Sts3Type4.Text = "-"
        Me.Sts3Type4.valrevexDisableText = True
        Me.Sts3Type4.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type4.valrevexDpArrayIndex = 2
        Me.Sts3Type4.valrevexDpMax = 0
        Me.Sts3Type4.valrevexDpMin = 0
        Me.Sts3Type4.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type4.valrevexGrpIndex = 8
        '
        'Sts3Type3
        '
        Me.Sts3Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type3.ItemHeight = 13
        Me.Sts3Type3.Location = New System.Drawing.Point(56, 256)
        Me.Sts3Type3.MaxDropDownItems = 15
        Me.Sts3Type3.Name = "Sts3Type3"
        Me.Sts3Type3.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type3.TabIndex = 23
        Me.Sts3Type3.Text = "-"
        Me.Sts3Type3.valrevexDisableText = True
        Me.Sts3Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type3.valrevexDpArrayIndex = 1
        Me.Sts3Type3.valrevexDpMax = 0
        Me.Sts3Type3.valrevexDpMin = 0
        Me.Sts3Type3.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type3.valrevexGrpIndex = 8
        '
        'Sts3Type2
        '
        Me.Sts3Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type2.ItemHeight = 13
        Me.Sts3Type2.Location = New System.Drawing.Point(56, 152)
        Me.Sts3Type2.MaxDropDownItems = 15
        Me.Sts3Type2.Name = "Sts3Type2"
        Me.Sts3Type2.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type2.TabIndex = 15
        Me.Sts3Type2.Text = "-"
        Me.Sts3Type2.valrevexDisableText = True
        Me.Sts3Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type2.valrevexDpMax = 0
        Me.Sts3Type2.valrevexDpMin = 0
        Me.Sts3Type2.valrevexDpName = "Sts3Type2to4"
        Me.Sts3Type2.valrevexGrpIndex = 8
        '
        'Sts3Type1
        '
        Me.Sts3Type1.BackColor = System.Drawing.SystemColors.Window
        Me.Sts3Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3Type1.ItemHeight = 13
        Me.Sts3Type1.Location = New System.Drawing.Point(56, 51)
        Me.Sts3Type1.MaxDropDownItems = 15
        Me.Sts3Type1.Name = "Sts3Type1"
        Me.Sts3Type1.Size = New System.Drawing.Size(88, 21)
        Me.Sts3Type1.TabIndex = 7
        Me.Sts3Type1.valrevexDisableText = False
        Me.Sts3Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3Type1.valrevexDpMax = 0
        Me.Sts3Type1.valrevexDpMin = 0
        Me.Sts3Type1.valrevexDpName = "Sts3Type"
        Me.Sts3Type1.valrevexGrpIndex = 8
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Location = New System.Drawing.Point(8, 352)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(300, 2)
        Me.Label45.TabIndex = 40
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Location = New System.Drawing.Point(8, 248)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(300, 2)
        Me.Label44.TabIndex = 39
        '
        'lblSts3_4
        '
        Me.lblSts3_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4.Location = New System.Drawing.Point(12, 360)
        Me.lblSts3_4.Name = "lblSts3_4"
        Me.lblSts3_4.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4.TabIndex = 30
        Me.lblSts3_4.Text = "#4"
        Me.lblSts3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3
        '
        Me.lblSts3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3.Location = New System.Drawing.Point(12, 256)
        Me.lblSts3_3.Name = "lblSts3_3"
        Me.lblSts3_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3.TabIndex = 22
        Me.lblSts3_3.Text = "#3"
        Me.lblSts3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2
        '
        Me.lblSts3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2.Location = New System.Drawing.Point(12, 152)
        Me.lblSts3_2.Name = "lblSts3_2"
        Me.lblSts3_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2.TabIndex = 14
        Me.lblSts3_2.Text = "#2"
        Me.lblSts3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1
        '
        Me.lblSts3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1.Location = New System.Drawing.Point(12, 51)
        Me.lblSts3_1.Name = "lblSts3_1"
        Me.lblSts3_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1.TabIndex = 6
        Me.lblSts3_1.Text = "#1"
        Me.lblSts3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3Type
        '
        Me.lblSts3Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3Type.Location = New System.Drawing.Point(58, 30)
        Me.lblSts3Type.Name = "lblSts3Type"
        Me.lblSts3Type.Size = New System.Drawing.Size(81, 12)
        Me.lblSts3Type.TabIndex = 3
        Me.lblSts3Type.Text = "Type"
        Me.lblSts3Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSts3Type.valrevexDpName = "Sts3Type"
        Me.lblSts3Type.valrevexGrpIndex = 8
        '
        'lblSts3_4_Sts1_3
        '
        Me.lblSts3_4_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_3.Location = New System.Drawing.Point(144, 424)
        Me.lblSts3_4_Sts1_3.Name = "lblSts3_4_Sts1_3"
        Me.lblSts3_4_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_3.TabIndex = 36
        Me.lblSts3_4_Sts1_3.Text = "#3"
        Me.lblSts3_4_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_4_Sts1_2
        '
        Me.lblSts3_4_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_2.Location = New System.Drawing.Point(144, 392)
        Me.lblSts3_4_Sts1_2.Name = "lblSts3_4_Sts1_2"
        Me.lblSts3_4_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_2.TabIndex = 34
        Me.lblSts3_4_Sts1_2.Text = "#2"
        Me.lblSts3_4_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_4_Sts1_1
        '
        Me.lblSts3_4_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_4_Sts1_1.Location = New System.Drawing.Point(144, 360)
        Me.lblSts3_4_Sts1_1.Name = "lblSts3_4_Sts1_1"
        Me.lblSts3_4_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_4_Sts1_1.TabIndex = 32
        Me.lblSts3_4_Sts1_1.Text = "#1"
        Me.lblSts3_4_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_3
        '
        Me.lblSts3_3_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_3.Location = New System.Drawing.Point(144, 320)
        Me.lblSts3_3_Sts1_3.Name = "lblSts3_3_Sts1_3"
        Me.lblSts3_3_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_3.TabIndex = 28
        Me.lblSts3_3_Sts1_3.Text = "#3"
        Me.lblSts3_3_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_2
        '
        Me.lblSts3_3_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_2.Location = New System.Drawing.Point(144, 288)
        Me.lblSts3_3_Sts1_2.Name = "lblSts3_3_Sts1_2"
        Me.lblSts3_3_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_2.TabIndex = 26
        Me.lblSts3_3_Sts1_2.Text = "#2"
        Me.lblSts3_3_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_3_Sts1_1
        '
        Me.lblSts3_3_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_3_Sts1_1.Location = New System.Drawing.Point(144, 256)
        Me.lblSts3_3_Sts1_1.Name = "lblSts3_3_Sts1_1"
        Me.lblSts3_3_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_3_Sts1_1.TabIndex = 24
        Me.lblSts3_3_Sts1_1.Text = "#1"
        Me.lblSts3_3_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_3
        '
        Me.lblSts3_2_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_3.Location = New System.Drawing.Point(144, 216)
        Me.lblSts3_2_Sts1_3.Name = "lblSts3_2_Sts1_3"
        Me.lblSts3_2_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_3.TabIndex = 20
        Me.lblSts3_2_Sts1_3.Text = "#3"
        Me.lblSts3_2_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_2
        '
        Me.lblSts3_2_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_2.Location = New System.Drawing.Point(144, 184)
        Me.lblSts3_2_Sts1_2.Name = "lblSts3_2_Sts1_2"
        Me.lblSts3_2_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_2.TabIndex = 18
        Me.lblSts3_2_Sts1_2.Text = "#2"
        Me.lblSts3_2_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_2_Sts1_1
        '
        Me.lblSts3_2_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_2_Sts1_1.Location = New System.Drawing.Point(144, 152)
        Me.lblSts3_2_Sts1_1.Name = "lblSts3_2_Sts1_1"
        Me.lblSts3_2_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_2_Sts1_1.TabIndex = 16
        Me.lblSts3_2_Sts1_1.Text = "#1"
        Me.lblSts3_2_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_3
        '
        Me.lblSts3_1_Sts1_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_3.Location = New System.Drawing.Point(144, 112)
        Me.lblSts3_1_Sts1_3.Name = "lblSts3_1_Sts1_3"
        Me.lblSts3_1_Sts1_3.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_3.TabIndex = 12
        Me.lblSts3_1_Sts1_3.Text = "#3"
        Me.lblSts3_1_Sts1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_2
        '
        Me.lblSts3_1_Sts1_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_2.Location = New System.Drawing.Point(144, 80)
        Me.lblSts3_1_Sts1_2.Name = "lblSts3_1_Sts1_2"
        Me.lblSts3_1_Sts1_2.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_2.TabIndex = 10
        Me.lblSts3_1_Sts1_2.Text = "#2"
        Me.lblSts3_1_Sts1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSts3_1_Sts1_1
        '
        Me.lblSts3_1_Sts1_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts3_1_Sts1_1.Location = New System.Drawing.Point(144, 51)
        Me.lblSts3_1_Sts1_1.Name = "lblSts3_1_Sts1_1"
        Me.lblSts3_1_Sts1_1.Size = New System.Drawing.Size(33, 21)
        Me.lblSts3_1_Sts1_1.TabIndex = 8
        Me.lblSts3_1_Sts1_1.Text = "#1"
        Me.lblSts3_1_Sts1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStsType
        '
        Me.lblStsType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStsType.Location = New System.Drawing.Point(192, 30)
        Me.lblStsType.Name = "lblStsType"
        Me.lblStsType.Size = New System.Drawing.Size(81, 12)
        Me.lblStsType.TabIndex = 5
        Me.lblStsType.Text = "SPE Type"
        Me.lblStsType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStsType.valrevexDpName = "Sts1Type"
        Me.lblStsType.valrevexGrpIndex = 8
        '
        'Sts3_4_Sts_1Type3
        '
        Me.Sts3_4_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type3.ItemHeight = 13
        Me.Sts3_4_Sts_1Type3.Location = New System.Drawing.Point(192, 424)
        Me.Sts3_4_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type3.Name = "Sts3_4_Sts_1Type3"
        Me.Sts3_4_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type3.TabIndex = 37
        Me.Sts3_4_Sts_1Type3.Text = "-"
        Me.Sts3_4_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type3.valrevexDpName = "Sts1Type12"
        Me.Sts3_4_Sts_1Type3.valrevexGrpIndex = 8
        '
        'Sts3_4_Sts_1Type2
        '
        Me.Sts3_4_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type2.ItemHeight = 13
        Me.Sts3_4_Sts_1Type2.Location = New System.Drawing.Point(192, 392)
        Me.Sts3_4_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type2.Name = "Sts3_4_Sts_1Type2"
        Me.Sts3_4_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type2.TabIndex = 35
        Me.Sts3_4_Sts_1Type2.Text = "-"
        Me.Sts3_4_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type2.valrevexDpName = "Sts1Type11"
        Me.Sts3_4_Sts_1Type2.valrevexGrpIndex = 8
        '
        'Sts3_4_Sts_1Type1
        '
        Me.Sts3_4_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_4_Sts_1Type1.ItemHeight = 13
        Me.Sts3_4_Sts_1Type1.Location = New System.Drawing.Point(192, 360)
        Me.Sts3_4_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_4_Sts_1Type1.Name = "Sts3_4_Sts_1Type1"
        Me.Sts3_4_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type1.TabIndex = 33
        Me.Sts3_4_Sts_1Type1.Text = "-"
        Me.Sts3_4_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_4_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_4_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_4_Sts_1Type1.valrevexDpName = "Sts1Type10"
        Me.Sts3_4_Sts_1Type1.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type3
        '
        Me.Sts3_3_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type3.ItemHeight = 13
        Me.Sts3_3_Sts_1Type3.Location = New System.Drawing.Point(192, 320)
        Me.Sts3_3_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type3.Name = "Sts3_3_Sts_1Type3"
        Me.Sts3_3_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type3.TabIndex = 29
        Me.Sts3_3_Sts_1Type3.Text = "-"
        Me.Sts3_3_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type3.valrevexDpName = "Sts1Type9"
        Me.Sts3_3_Sts_1Type3.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type2
        '
        Me.Sts3_3_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type2.ItemHeight = 13
        Me.Sts3_3_Sts_1Type2.Location = New System.Drawing.Point(192, 288)
        Me.Sts3_3_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type2.Name = "Sts3_3_Sts_1Type2"
        Me.Sts3_3_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type2.TabIndex = 27
        Me.Sts3_3_Sts_1Type2.Text = "-"
        Me.Sts3_3_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type2.valrevexDpName = "Sts1Type8"
        Me.Sts3_3_Sts_1Type2.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type1
        '
        Me.Sts3_3_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_3_Sts_1Type1.ItemHeight = 13
        Me.Sts3_3_Sts_1Type1.Location = New System.Drawing.Point(192, 256)
        Me.Sts3_3_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_3_Sts_1Type1.Name = "Sts3_3_Sts_1Type1"
        Me.Sts3_3_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type1.TabIndex = 25
        Me.Sts3_3_Sts_1Type1.Text = "-"
        Me.Sts3_3_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_3_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_3_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_3_Sts_1Type1.valrevexDpName = "Sts1Type7"
        Me.Sts3_3_Sts_1Type1.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type3
        '
        Me.Sts3_2_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type3.ItemHeight = 13
        Me.Sts3_2_Sts_1Type3.Location = New System.Drawing.Point(192, 216)
        Me.Sts3_2_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type3.Name = "Sts3_2_Sts_1Type3"
        Me.Sts3_2_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type3.TabIndex = 21
        Me.Sts3_2_Sts_1Type3.Text = "-"
        Me.Sts3_2_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type3.valrevexDpName = "Sts1Type6"
        Me.Sts3_2_Sts_1Type3.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type2
        '
        Me.Sts3_2_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type2.ItemHeight = 13
        Me.Sts3_2_Sts_1Type2.Location = New System.Drawing.Point(192, 184)
        Me.Sts3_2_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type2.Name = "Sts3_2_Sts_1Type2"
        Me.Sts3_2_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type2.TabIndex = 19
        Me.Sts3_2_Sts_1Type2.Text = "-"
        Me.Sts3_2_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type2.valrevexDpName = "Sts1Type5"
        Me.Sts3_2_Sts_1Type2.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type1
        '
        Me.Sts3_2_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_2_Sts_1Type1.ItemHeight = 13
        Me.Sts3_2_Sts_1Type1.Location = New System.Drawing.Point(192, 152)
        Me.Sts3_2_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_2_Sts_1Type1.Name = "Sts3_2_Sts_1Type1"
        Me.Sts3_2_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type1.TabIndex = 17
        Me.Sts3_2_Sts_1Type1.Text = "-"
        Me.Sts3_2_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_2_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_2_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_2_Sts_1Type1.valrevexDpName = "Sts1Type4"
        Me.Sts3_2_Sts_1Type1.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type3
        '
        Me.Sts3_1_Sts_1Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type3.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type3.ItemHeight = 13
        Me.Sts3_1_Sts_1Type3.Location = New System.Drawing.Point(192, 112)
        Me.Sts3_1_Sts_1Type3.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type3.Name = "Sts3_1_Sts_1Type3"
        Me.Sts3_1_Sts_1Type3.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type3.TabIndex = 13
        Me.Sts3_1_Sts_1Type3.Text = "-"
        Me.Sts3_1_Sts_1Type3.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type3.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type3.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type3.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type3.valrevexDpName = "Sts1Type3"
        Me.Sts3_1_Sts_1Type3.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type2
        '
        Me.Sts3_1_Sts_1Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type2.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type2.ItemHeight = 13
        Me.Sts3_1_Sts_1Type2.Location = New System.Drawing.Point(192, 80)
        Me.Sts3_1_Sts_1Type2.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type2.Name = "Sts3_1_Sts_1Type2"
        Me.Sts3_1_Sts_1Type2.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type2.TabIndex = 11
        Me.Sts3_1_Sts_1Type2.Text = "-"
        Me.Sts3_1_Sts_1Type2.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type2.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type2.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type2.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type2.valrevexDpName = "Sts1Type2"
        Me.Sts3_1_Sts_1Type2.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type1
        '
        Me.Sts3_1_Sts_1Type1.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type1.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Sts3_1_Sts_1Type1.ItemHeight = 13
        Me.Sts3_1_Sts_1Type1.Location = New System.Drawing.Point(192, 51)
        Me.Sts3_1_Sts_1Type1.MaxDropDownItems = 15
        Me.Sts3_1_Sts_1Type1.Name = "Sts3_1_Sts_1Type1"
        Me.Sts3_1_Sts_1Type1.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type1.TabIndex = 9
        Me.Sts3_1_Sts_1Type1.Text = "-"
        Me.Sts3_1_Sts_1Type1.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type1.valrevexDpAdditionalValue = Nothing
        Me.Sts3_1_Sts_1Type1.valrevexDpMax = 0
        Me.Sts3_1_Sts_1Type1.valrevexDpMin = 0
        Me.Sts3_1_Sts_1Type1.valrevexDpName = "Sts1Type1"
        Me.Sts3_1_Sts_1Type1.valrevexGrpIndex = 8
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(300, 2)
        Me.Label43.TabIndex = 38
        '
        'Sts3_4_Sts_1Type3lbl
        '
        Me.Sts3_4_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type3lbl.Location = New System.Drawing.Point(192, 424)
        Me.Sts3_4_Sts_1Type3lbl.Name = "Sts3_4_Sts_1Type3lbl"
        Me.Sts3_4_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type3lbl.TabIndex = 185
        Me.Sts3_4_Sts_1Type3lbl.Text = "-"
        Me.Sts3_4_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type3lbl.valrevexGrpIndex = 8
        '
        'Sts3_4_Sts_1Type2lbl
        '
        Me.Sts3_4_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type2lbl.Location = New System.Drawing.Point(192, 392)
        Me.Sts3_4_Sts_1Type2lbl.Name = "Sts3_4_Sts_1Type2lbl"
        Me.Sts3_4_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type2lbl.TabIndex = 184
        Me.Sts3_4_Sts_1Type2lbl.Text = "-"
        Me.Sts3_4_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type2lbl.valrevexGrpIndex = 8
        '
        'Sts3_4_Sts_1Type1lbl
        '
        Me.Sts3_4_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_4_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_4_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_4_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_4_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_4_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_4_Sts_1Type1lbl.Location = New System.Drawing.Point(192, 360)
        Me.Sts3_4_Sts_1Type1lbl.Name = "Sts3_4_Sts_1Type1lbl"
        Me.Sts3_4_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_4_Sts_1Type1lbl.TabIndex = 183
        Me.Sts3_4_Sts_1Type1lbl.Text = "-"
        Me.Sts3_4_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_4_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_4_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_4_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_4_Sts_1Type1lbl.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type3lbl
        '
        Me.Sts3_3_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type3lbl.Location = New System.Drawing.Point(192, 320)
        Me.Sts3_3_Sts_1Type3lbl.Name = "Sts3_3_Sts_1Type3lbl"
        Me.Sts3_3_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type3lbl.TabIndex = 182
        Me.Sts3_3_Sts_1Type3lbl.Text = "-"
        Me.Sts3_3_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type3lbl.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type2lbl
        '
        Me.Sts3_3_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type2lbl.Location = New System.Drawing.Point(192, 288)
        Me.Sts3_3_Sts_1Type2lbl.Name = "Sts3_3_Sts_1Type2lbl"
        Me.Sts3_3_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type2lbl.TabIndex = 181
        Me.Sts3_3_Sts_1Type2lbl.Text = "-"
        Me.Sts3_3_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type2lbl.valrevexGrpIndex = 8
        '
        'Sts3_3_Sts_1Type1lbl
        '
        Me.Sts3_3_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_3_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_3_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_3_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_3_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_3_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_3_Sts_1Type1lbl.Location = New System.Drawing.Point(192, 256)
        Me.Sts3_3_Sts_1Type1lbl.Name = "Sts3_3_Sts_1Type1lbl"
        Me.Sts3_3_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_3_Sts_1Type1lbl.TabIndex = 180
        Me.Sts3_3_Sts_1Type1lbl.Text = "-"
        Me.Sts3_3_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_3_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_3_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_3_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_3_Sts_1Type1lbl.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type3lbl
        '
        Me.Sts3_2_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type3lbl.Location = New System.Drawing.Point(192, 216)
        Me.Sts3_2_Sts_1Type3lbl.Name = "Sts3_2_Sts_1Type3lbl"
        Me.Sts3_2_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type3lbl.TabIndex = 179
        Me.Sts3_2_Sts_1Type3lbl.Text = "-"
        Me.Sts3_2_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type3lbl.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type2lbl
        '
        Me.Sts3_2_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type2lbl.Location = New System.Drawing.Point(192, 184)
        Me.Sts3_2_Sts_1Type2lbl.Name = "Sts3_2_Sts_1Type2lbl"
        Me.Sts3_2_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type2lbl.TabIndex = 178
        Me.Sts3_2_Sts_1Type2lbl.Text = "-"
        Me.Sts3_2_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type2lbl.valrevexGrpIndex = 8
        '
        'Sts3_2_Sts_1Type1lbl
        '
        Me.Sts3_2_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_2_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_2_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_2_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_2_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_2_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_2_Sts_1Type1lbl.Location = New System.Drawing.Point(192, 152)
        Me.Sts3_2_Sts_1Type1lbl.Name = "Sts3_2_Sts_1Type1lbl"
        Me.Sts3_2_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_2_Sts_1Type1lbl.TabIndex = 177
        Me.Sts3_2_Sts_1Type1lbl.Text = "-"
        Me.Sts3_2_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_2_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_2_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_2_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_2_Sts_1Type1lbl.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type3lbl
        '
        Me.Sts3_1_Sts_1Type3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type3lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type3lbl.Location = New System.Drawing.Point(192, 112)
        Me.Sts3_1_Sts_1Type3lbl.Name = "Sts3_1_Sts_1Type3lbl"
        Me.Sts3_1_Sts_1Type3lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type3lbl.TabIndex = 176
        Me.Sts3_1_Sts_1Type3lbl.Text = "-"
        Me.Sts3_1_Sts_1Type3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type3lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type3lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type3lbl.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type2lbl
        '
        Me.Sts3_1_Sts_1Type2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type2lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type2lbl.Location = New System.Drawing.Point(192, 80)
        Me.Sts3_1_Sts_1Type2lbl.Name = "Sts3_1_Sts_1Type2lbl"
        Me.Sts3_1_Sts_1Type2lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type2lbl.TabIndex = 175
        Me.Sts3_1_Sts_1Type2lbl.Text = "-"
        Me.Sts3_1_Sts_1Type2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type2lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type2lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type2lbl.valrevexGrpIndex = 8
        '
        'Sts3_1_Sts_1Type1lbl
        '
        Me.Sts3_1_Sts_1Type1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Sts3_1_Sts_1Type1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Sts3_1_Sts_1Type1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sts3_1_Sts_1Type1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts3_1_Sts_1Type1lbl.ForeColor = System.Drawing.Color.Black
        Me.Sts3_1_Sts_1Type1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Sts3_1_Sts_1Type1lbl.Location = New System.Drawing.Point(192, 51)
        Me.Sts3_1_Sts_1Type1lbl.Name = "Sts3_1_Sts_1Type1lbl"
        Me.Sts3_1_Sts_1Type1lbl.Size = New System.Drawing.Size(81, 21)
        Me.Sts3_1_Sts_1Type1lbl.TabIndex = 174
        Me.Sts3_1_Sts_1Type1lbl.Text = "-"
        Me.Sts3_1_Sts_1Type1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts3_1_Sts_1Type1lbl.valrevexDisableBackColor = False
        Me.Sts3_1_Sts_1Type1lbl.valrevexDisableText = True
        Me.Sts3_1_Sts_1Type1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Sts3_1_Sts_1Type1lbl.valrevexGrpIndex = 8
        '
        'StsBckpContainer
        '
        Me.Controls.Add(Me.grpSTS1)
        Me.Name = "StsBckpContainer"
        Me.Size = New System.Drawing.Size(313, 457)
        Me.grpSTS1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpSTS1 As System.Windows.Forms.GroupBox
    Friend WithEvents Sts3_4_Sts_1Type3lbl As valrevexLabel
    Friend WithEvents Sts3_4_Sts_1Type2lbl As valrevexLabel
    Friend WithEvents Sts3_4_Sts_1Type1lbl As valrevexLabel
    Friend WithEvents Sts3_3_Sts_1Type3lbl As valrevexLabel
    Friend WithEvents Sts3_3_Sts_1Type2lbl As valrevexLabel
    Friend WithEvents Sts3_3_Sts_1Type1lbl As valrevexLabel
    Friend WithEvents Sts3_2_Sts_1Type3lbl As valrevexLabel
    Friend WithEvents Sts3_2_Sts_1Type2lbl As valrevexLabel
    Friend WithEvents Sts3_2_Sts_1Type1lbl As valrevexLabel
    Friend WithEvents Sts3_1_Sts_1Type3lbl As valrevexLabel
    Friend WithEvents Sts3_1_Sts_1Type2lbl As valrevexLabel
    Friend WithEvents Sts3_1_Sts_1Type1lbl As valrevexLabel
    Friend WithEvents lblStsNum As System.Windows.Forms.Label
    Friend WithEvents lblSts3 As System.Windows.Forms.Label
    Friend WithEvents Sts3Type4 As valrevexComboBox
    Friend WithEvents Sts3Type3 As valrevexComboBox
    Friend WithEvents Sts3Type2 As valrevexComboBox
    Friend WithEvents Sts3Type1 As valrevexComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1 As System.Windows.Forms.Label

    Friend WithEvents lblSts3Type As valrevexHeader
    Friend WithEvents lblSts3_4_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblStsType As valrevexHeader
    Friend WithEvents Sts3_4_Sts_1Type3 As valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type2 As valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type1 As valrevexComboBox
    Friend WithEvents Sts3_3_Sts_1Type3 As valrevexComboBox
    Friend WithEvents Sts3_3_Sts_1Type2 As valrevexComboBox
    Friend WithEvents Sts3_3_Sts_1Type1 As valrevexComboBox
    Friend WithEvents Sts3_2_Sts_1Type3 As valrevexComboBox
    Friend WithEvents Sts3_2_Sts_1Type2 As valrevexComboBox
    Friend WithEvents Sts3_2_Sts_1Type1 As valrevexComboBox
    Friend WithEvents Sts3_1_Sts_1Type3 As valrevexComboBox
    Friend WithEvents Sts3_1_Sts_1Type2 As valrevexComboBox
    Friend WithEvents Sts3_1_Sts_1Type1 As valrevexComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
End Class
