<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vc4BckpContainer
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.grpAUG4 = New System.Windows.Forms.GroupBox()
        Me.lblVc4 = New System.Windows.Forms.Label()
        Me.Vc4Type4 = New valrevexComboBox()
        Me.Vc4Type3 = New valrevexComboBox()
        Me.Vc4Type2 = New valrevexComboBox()
        Me.Vc4Type1 = New valrevexComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblVc4_4 = New System.Windows.Forms.Label()
        Me.lblVc4_3 = New System.Windows.Forms.Label()
        Me.lblVc4_2 = New System.Windows.Forms.Label()
        Me.lblVc4_1 = New System.Windows.Forms.Label()
        Me.lblVc4Type = New valrevexHeader()
        Me.lblVC4_4_Tug3_3 = New System.Windows.Forms.Label()
        Me.lblVC4_4_Tug3_2 = New System.Windows.Forms.Label()
        Me.lblVC4_4_Tug3_1 = New System.Windows.Forms.Label()
        Me.lblVC4_3_Tug3_3 = New System.Windows.Forms.Label()
        Me.lblVC4_3_Tug3_2 = New System.Windows.Forms.Label()
        Me.lblVC4_3_Tug3_1 = New System.Windows.Forms.Label()
        Me.lblVC4_2_Tug3_3 = New System.Windows.Forms.Label()
        Me.lblVC4_2_Tug3_2 = New System.Windows.Forms.Label()
        Me.lblVC4_2_Tug3_1 = New System.Windows.Forms.Label()
        Me.lblVC4_1_Tug3_3 = New System.Windows.Forms.Label()
        Me.lblVC4_1_Tug3_2 = New System.Windows.Forms.Label()
        Me.lblTug3Type = New valrevexHeader()
        Me.Vc4_4_Tug3_Type_3 = New valrevexComboBox()
        Me.Vc4_4_Tug3_Type_2 = New valrevexComboBox()
        Me.Vc4_4_Tug3_Type_1 = New valrevexComboBox()
        Me.Vc4_3_Tug3_Type_3 = New valrevexComboBox()
        Me.Vc4_3_Tug3_Type_2 = New valrevexComboBox()
        Me.Vc4_3_Tug3_Type_1 = New valrevexComboBox()
        Me.Vc4_2_Tug3_Type_3 = New valrevexComboBox()
        Me.Vc4_2_Tug3_Type_2 = New valrevexComboBox()
        Me.Vc4_2_Tug3_Type_1 = New valrevexComboBox()
        Me.Vc4_1_Tug3_Type_3 = New valrevexComboBox()
        Me.Vc4_1_Tug3_Type_2 = New valrevexComboBox()
        Me.Vc4_1_Tug3_Type_1 = New valrevexComboBox()
        Me.Vc4_4_Tug3_Type_3lbl = New valrevexLabel()
        Me.Vc4_4_Tug3_Type_2lbl = New valrevexLabel()
        Me.Vc4_4_Tug3_Type_1lbl = New valrevexLabel()
        Me.Vc4_3_Tug3_Type_3lbl = New valrevexLabel()
        Me.Vc4_3_Tug3_Type_2lbl = New valrevexLabel()
        Me.Vc4_3_Tug3_Type_1lbl = New valrevexLabel()
        Me.Vc4_2_Tug3_Type_3lbl = New valrevexLabel()
        Me.Vc4_2_Tug3_Type_2lbl = New valrevexLabel()
        Me.Vc4_2_Tug3_Type_1lbl = New valrevexLabel()
        Me.Vc4_1_Tug3_Type_3lbl = New valrevexLabel()
        Me.Vc4_1_Tug3_Type_2lbl = New valrevexLabel()
        Me.Vc4_1_Tug3_Type_1lbl = New valrevexLabel()
        Me.lblVC4_1_Tug3_1 = New System.Windows.Forms.Label()
        Me.grpAUG4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 129)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(280, 2)
        Me.Label43.TabIndex = 164
        '
        'grpAUG4
        '
        Me.grpAUG4.Controls.Add(Me.lblVc4)
        Me.grpAUG4.Controls.Add(Me.Vc4Type4)
        Me.grpAUG4.Controls.Add(Me.Vc4Type3)
        Me.grpAUG4.Controls.Add(Me.Vc4Type2)
        Me.grpAUG4.Controls.Add(Me.Vc4Type1)
        Me.grpAUG4.Controls.Add(Me.Label45)
        Me.grpAUG4.Controls.Add(Me.Label44)
        Me.grpAUG4.Controls.Add(Me.lblVc4_4)
        Me.grpAUG4.Controls.Add(Me.lblVc4_3)
        Me.grpAUG4.Controls.Add(Me.lblVc4_2)
        Me.grpAUG4.Controls.Add(Me.lblVc4_1)
        Me.grpAUG4.Controls.Add(Me.lblVc4Type)
        Me.grpAUG4.Controls.Add(Me.lblVC4_4_Tug3_3)
        Me.grpAUG4.Controls.Add(Me.lblVC4_4_Tug3_2)
        Me.grpAUG4.Controls.Add(Me.lblVC4_4_Tug3_1)
        Me.grpAUG4.Controls.Add(Me.lblVC4_3_Tug3_3)
        Me.grpAUG4.Controls.Add(Me.lblVC4_3_Tug3_2)
        Me.grpAUG4.Controls.Add(Me.lblVC4_3_Tug3_1)
        Me.grpAUG4.Controls.Add(Me.lblVC4_2_Tug3_3)
        Me.grpAUG4.Controls.Add(Me.lblVC4_2_Tug3_2)
        Me.grpAUG4.Controls.Add(Me.lblVC4_2_Tug3_1)
        Me.grpAUG4.Controls.Add(Me.lblVC4_1_Tug3_3)
        Me.grpAUG4.Controls.Add(Me.lblVC4_1_Tug3_2)
        Me.grpAUG4.Controls.Add(Me.lblTug3Type)
        Me.grpAUG4.Controls.Add(Me.Label43)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_3)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_2)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_1)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_3)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_2)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_1)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_3)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_2)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_1)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_3)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_2)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_1)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_3lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_2lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_4_Tug3_Type_1lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_3lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_2lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_3_Tug3_Type_1lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_3lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_2lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_2_Tug3_Type_1lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_3lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_2lbl)
        Me.grpAUG4.Controls.Add(Me.Vc4_1_Tug3_Type_1lbl)
        Me.grpAUG4.Controls.Add(Me.lblVC4_1_Tug3_1)
        Me.grpAUG4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAUG4.Location = New System.Drawing.Point(0, 0)
        Me.grpAUG4.Name = "grpAUG4"
        Me.grpAUG4.Size = New System.Drawing.Size(295, 428)
        Me.grpAUG4.TabIndex = 73
        Me.grpAUG4.TabStop = False
        Me.grpAUG4.Text = "AUG-4 #1 Information"
        '
        'lblVc4
        '
        Me.lblVc4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4.Location = New System.Drawing.Point(4, 20)
        Me.lblVc4.Name = "lblVc4"
        Me.lblVc4.Size = New System.Drawing.Size(48, 18)
        Me.lblVc4.TabIndex = 172
        Me.lblVc4.Text = "VC-4"
        Me.lblVc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vc4Type4
        '
        Me.Vc4Type4.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4Type4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4Type4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4Type4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4Type4.ForeColor = System.Drawing.Color.Black
        Me.Vc4Type4.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4Type4.ItemHeight = 13
        Me.Vc4Type4.Location = New System.Drawing.Point(43, 366)
        Me.Vc4Type4.MaxDropDownItems = 15
        Me.Vc4Type4.Name = "Vc4Type4"
        Me.Vc4Type4.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type4.TabIndex = 170
        Me.Vc4Type4.Text = "-"
        Me.Vc4Type4.valrevexDisableText = True
        Me.Vc4Type4.valrevexDpAdditionalValue = Nothing
        Me.Vc4Type4.valrevexDpArrayIndex = 2
        Me.Vc4Type4.valrevexDpMax = 0
        Me.Vc4Type4.valrevexDpMin = 0
        Me.Vc4Type4.valrevexDpName = "Vc4Type2to4"
        Me.Vc4Type4.valrevexGrpIndex = 8
        '
        'Vc4Type3
        '
        Me.Vc4Type3.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4Type3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4Type3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4Type3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4Type3.ForeColor = System.Drawing.Color.Black
        Me.Vc4Type3.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4Type3.ItemHeight = 13
        Me.Vc4Type3.Location = New System.Drawing.Point(43, 266)
        Me.Vc4Type3.MaxDropDownItems = 15
        Me.Vc4Type3.Name = "Vc4Type3"
        Me.Vc4Type3.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type3.TabIndex = 169
        Me.Vc4Type3.Text = "-"
        Me.Vc4Type3.valrevexDisableText = True
        Me.Vc4Type3.valrevexDpAdditionalValue = Nothing
        Me.Vc4Type3.valrevexDpArrayIndex = 1
        Me.Vc4Type3.valrevexDpMax = 0
        Me.Vc4Type3.valrevexDpMin = 0
        Me.Vc4Type3.valrevexDpName = "Vc4Type2to4"
        Me.Vc4Type3.valrevexGrpIndex = 8
        '
        'Vc4Type2
        '
        Me.Vc4Type2.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4Type2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4Type2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4Type2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4Type2.ForeColor = System.Drawing.Color.Black
        Me.Vc4Type2.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4Type2.ItemHeight = 13
        Me.Vc4Type2.Location = New System.Drawing.Point(43, 168)
        Me.Vc4Type2.MaxDropDownItems = 15
        Me.Vc4Type2.Name = "Vc4Type2"
        Me.Vc4Type2.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type2.TabIndex = 168
        Me.Vc4Type2.Text = "-"
        Me.Vc4Type2.valrevexDisableText = True
        Me.Vc4Type2.valrevexDpAdditionalValue = Nothing
        Me.Vc4Type2.valrevexDpMax = 0
        Me.Vc4Type2.valrevexDpMin = 0
        Me.Vc4Type2.valrevexDpName = "Vc4Type2to4"
        Me.Vc4Type2.valrevexGrpIndex = 8
        '
        'Vc4Type1
        '
        Me.Vc4Type1.BackColor = System.Drawing.SystemColors.Window
        Me.Vc4Type1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4Type1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4Type1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4Type1.ForeColor = System.Drawing.Color.Black
        Me.Vc4Type1.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4Type1.ItemHeight = 13
        Me.Vc4Type1.Location = New System.Drawing.Point(43, 69)
        Me.Vc4Type1.MaxDropDownItems = 15
        Me.Vc4Type1.Name = "Vc4Type1"
        Me.Vc4Type1.Size = New System.Drawing.Size(76, 21)
        Me.Vc4Type1.TabIndex = 167
        Me.Vc4Type1.valrevexDisableText = False
        Me.Vc4Type1.valrevexDpAdditionalValue = Nothing
        Me.Vc4Type1.valrevexDpMax = 0
        Me.Vc4Type1.valrevexDpMin = 0
        Me.Vc4Type1.valrevexDpName = "Vc4Type"
        Me.Vc4Type1.valrevexGrpIndex = 8
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Location = New System.Drawing.Point(8, 326)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(280, 2)
        Me.Label45.TabIndex = 166
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Location = New System.Drawing.Point(8, 227)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(280, 2)
        Me.Label44.TabIndex = 165
        '
        'lblVc4_4
        '
        Me.lblVc4_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4_4.Location = New System.Drawing.Point(10, 366)
        Me.lblVc4_4.Name = "lblVc4_4"
        Me.lblVc4_4.Size = New System.Drawing.Size(28, 21)
        Me.lblVc4_4.TabIndex = 163
        Me.lblVc4_4.Text = "#4"
        Me.lblVc4_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVc4_3
        '
        Me.lblVc4_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4_3.Location = New System.Drawing.Point(10, 266)
        Me.lblVc4_3.Name = "lblVc4_3"
        Me.lblVc4_3.Size = New System.Drawing.Size(28, 21)
        Me.lblVc4_3.TabIndex = 162
        Me.lblVc4_3.Text = "#3"
        Me.lblVc4_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVc4_2
        '
        Me.lblVc4_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4_2.Location = New System.Drawing.Point(10, 167)
        Me.lblVc4_2.Name = "lblVc4_2"
        Me.lblVc4_2.Size = New System.Drawing.Size(28, 21)
        Me.lblVc4_2.TabIndex = 161
        Me.lblVc4_2.Text = "#2"
        Me.lblVc4_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVc4_1
        '
        Me.lblVc4_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4_1.Location = New System.Drawing.Point(10, 69)
        Me.lblVc4_1.Name = "lblVc4_1"
        Me.lblVc4_1.Size = New System.Drawing.Size(28, 21)
        Me.lblVc4_1.TabIndex = 160
        Me.lblVc4_1.Text = "#1"
        Me.lblVc4_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVc4Type
        '
        Me.lblVc4Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVc4Type.Location = New System.Drawing.Point(47, 20)
        Me.lblVc4Type.Name = "lblVc4Type"
        Me.lblVc4Type.Size = New System.Drawing.Size(81, 18)
        Me.lblVc4Type.TabIndex = 159
        Me.lblVc4Type.Text = "Type"
        Me.lblVc4Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVc4Type.valrevexDpName = "Vc4Type"
        Me.lblVc4Type.valrevexGrpIndex = 8
        '
        'lblVC4_4_Tug3_3
        '
        Me.lblVC4_4_Tug3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_4_Tug3_3.Location = New System.Drawing.Point(134, 395)
        Me.lblVC4_4_Tug3_3.Name = "lblVC4_4_Tug3_3"
        Me.lblVC4_4_Tug3_3.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_4_Tug3_3.TabIndex = 153
        Me.lblVC4_4_Tug3_3.Text = "TUG-3 #3"
        Me.lblVC4_4_Tug3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_4_Tug3_2
        '
        Me.lblVC4_4_Tug3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_4_Tug3_2.Location = New System.Drawing.Point(134, 366)
        Me.lblVC4_4_Tug3_2.Name = "lblVC4_4_Tug3_2"
        Me.lblVC4_4_Tug3_2.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_4_Tug3_2.TabIndex = 146
        Me.lblVC4_4_Tug3_2.Text = "TUG-3 #2"
        Me.lblVC4_4_Tug3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_4_Tug3_1
        '
        Me.lblVC4_4_Tug3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_4_Tug3_1.Location = New System.Drawing.Point(134, 337)
        Me.lblVC4_4_Tug3_1.Name = "lblVC4_4_Tug3_1"
        Me.lblVC4_4_Tug3_1.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_4_Tug3_1.TabIndex = 139
        Me.lblVC4_4_Tug3_1.Text = "TUG-3 #1"
        Me.lblVC4_4_Tug3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_3_Tug3_3
        '
        Me.lblVC4_3_Tug3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_3_Tug3_3.Location = New System.Drawing.Point(134, 296)
        Me.lblVC4_3_Tug3_3.Name = "lblVC4_3_Tug3_3"
        Me.lblVC4_3_Tug3_3.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_3_Tug3_3.TabIndex = 132
        Me.lblVC4_3_Tug3_3.Text = "TUG-3 #3"
        Me.lblVC4_3_Tug3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_3_Tug3_2
        '
        Me.lblVC4_3_Tug3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_3_Tug3_2.Location = New System.Drawing.Point(134, 267)
        Me.lblVC4_3_Tug3_2.Name = "lblVC4_3_Tug3_2"
        Me.lblVC4_3_Tug3_2.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_3_Tug3_2.TabIndex = 125
        Me.lblVC4_3_Tug3_2.Text = "TUG-3 #2"
        Me.lblVC4_3_Tug3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_3_Tug3_1
        '
        Me.lblVC4_3_Tug3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_3_Tug3_1.Location = New System.Drawing.Point(134, 238)
        Me.lblVC4_3_Tug3_1.Name = "lblVC4_3_Tug3_1"
        Me.lblVC4_3_Tug3_1.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_3_Tug3_1.TabIndex = 118
        Me.lblVC4_3_Tug3_1.Text = "TUG-3 #1"
        Me.lblVC4_3_Tug3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_2_Tug3_3
        '
        Me.lblVC4_2_Tug3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_2_Tug3_3.Location = New System.Drawing.Point(134, 198)
        Me.lblVC4_2_Tug3_3.Name = "lblVC4_2_Tug3_3"
        Me.lblVC4_2_Tug3_3.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_2_Tug3_3.TabIndex = 111
        Me.lblVC4_2_Tug3_3.Text = "TUG-3 #3"
        Me.lblVC4_2_Tug3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_2_Tug3_2
        '
        Me.lblVC4_2_Tug3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_2_Tug3_2.Location = New System.Drawing.Point(134, 169)
        Me.lblVC4_2_Tug3_2.Name = "lblVC4_2_Tug3_2"
        Me.lblVC4_2_Tug3_2.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_2_Tug3_2.TabIndex = 104
        Me.lblVC4_2_Tug3_2.Text = "TUG-3 #2"
        Me.lblVC4_2_Tug3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_2_Tug3_1
        '
        Me.lblVC4_2_Tug3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_2_Tug3_1.Location = New System.Drawing.Point(134, 140)
        Me.lblVC4_2_Tug3_1.Name = "lblVC4_2_Tug3_1"
        Me.lblVC4_2_Tug3_1.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_2_Tug3_1.TabIndex = 97
        Me.lblVC4_2_Tug3_1.Text = "TUG-3 #1"
        Me.lblVC4_2_Tug3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_1_Tug3_3
        '
        Me.lblVC4_1_Tug3_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_1_Tug3_3.Location = New System.Drawing.Point(134, 99)
        Me.lblVC4_1_Tug3_3.Name = "lblVC4_1_Tug3_3"
        Me.lblVC4_1_Tug3_3.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_1_Tug3_3.TabIndex = 90
        Me.lblVC4_1_Tug3_3.Text = "TUG-3 #3"
        Me.lblVC4_1_Tug3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVC4_1_Tug3_2
        '
        Me.lblVC4_1_Tug3_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_1_Tug3_2.Location = New System.Drawing.Point(134, 70)
        Me.lblVC4_1_Tug3_2.Name = "lblVC4_1_Tug3_2"
        Me.lblVC4_1_Tug3_2.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_1_Tug3_2.TabIndex = 83
        Me.lblVC4_1_Tug3_2.Text = "TUG-3 #2"
        Me.lblVC4_1_Tug3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTug3Type
        '
        Me.lblTug3Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTug3Type.Location = New System.Drawing.Point(198, 20)
        Me.lblTug3Type.Name = "lblTug3Type"
        Me.lblTug3Type.Size = New System.Drawing.Size(81, 18)
        Me.lblTug3Type.TabIndex = 71
        Me.lblTug3Type.Text = "Type"
        Me.lblTug3Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTug3Type.valrevexDpName = "Tug3Type"
        Me.lblTug3Type.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_3
        '
        Me.Vc4_4_Tug3_Type_3.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_4_Tug3_Type_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_3.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_3.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_4_Tug3_Type_3.ItemHeight = 13
        Me.Vc4_4_Tug3_Type_3.Location = New System.Drawing.Point(198, 395)
        Me.Vc4_4_Tug3_Type_3.MaxDropDownItems = 15
        Me.Vc4_4_Tug3_Type_3.Name = "Vc4_4_Tug3_Type_3"
        Me.Vc4_4_Tug3_Type_3.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_4_Tug3_Type_3.TabIndex = 155
        Me.Vc4_4_Tug3_Type_3.Text = "-"
        Me.Vc4_4_Tug3_Type_3.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_3.valrevexDpAdditionalValue = Nothing
        Me.Vc4_4_Tug3_Type_3.valrevexDpMax = 0
        Me.Vc4_4_Tug3_Type_3.valrevexDpMin = 0
        Me.Vc4_4_Tug3_Type_3.valrevexDpName = "Tug3Type12"
        Me.Vc4_4_Tug3_Type_3.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_2
        '
        Me.Vc4_4_Tug3_Type_2.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_4_Tug3_Type_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_2.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_2.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_4_Tug3_Type_2.ItemHeight = 13
        Me.Vc4_4_Tug3_Type_2.Location = New System.Drawing.Point(198, 366)
        Me.Vc4_4_Tug3_Type_2.MaxDropDownItems = 15
        Me.Vc4_4_Tug3_Type_2.Name = "Vc4_4_Tug3_Type_2"
        Me.Vc4_4_Tug3_Type_2.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_4_Tug3_Type_2.TabIndex = 148
        Me.Vc4_4_Tug3_Type_2.Text = "-"
        Me.Vc4_4_Tug3_Type_2.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_2.valrevexDpAdditionalValue = Nothing
        Me.Vc4_4_Tug3_Type_2.valrevexDpMax = 0
        Me.Vc4_4_Tug3_Type_2.valrevexDpMin = 0
        Me.Vc4_4_Tug3_Type_2.valrevexDpName = "Tug3Type11"
        Me.Vc4_4_Tug3_Type_2.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_1
        '
        Me.Vc4_4_Tug3_Type_1.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_4_Tug3_Type_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_1.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_1.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_4_Tug3_Type_1.ItemHeight = 13
        Me.Vc4_4_Tug3_Type_1.Location = New System.Drawing.Point(198, 337)
        Me.Vc4_4_Tug3_Type_1.MaxDropDownItems = 15
        Me.Vc4_4_Tug3_Type_1.Name = "Vc4_4_Tug3_Type_1"
        Me.Vc4_4_Tug3_Type_1.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_4_Tug3_Type_1.TabIndex = 141
        Me.Vc4_4_Tug3_Type_1.Text = "-"
        Me.Vc4_4_Tug3_Type_1.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_1.valrevexDpAdditionalValue = Nothing
        Me.Vc4_4_Tug3_Type_1.valrevexDpMax = 0
        Me.Vc4_4_Tug3_Type_1.valrevexDpMin = 0
        Me.Vc4_4_Tug3_Type_1.valrevexDpName = "Tug3Type10"
        Me.Vc4_4_Tug3_Type_1.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_3
        '
        Me.Vc4_3_Tug3_Type_3.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_3_Tug3_Type_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_3.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_3.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_3_Tug3_Type_3.ItemHeight = 13
        Me.Vc4_3_Tug3_Type_3.Location = New System.Drawing.Point(198, 296)
        Me.Vc4_3_Tug3_Type_3.MaxDropDownItems = 15
        Me.Vc4_3_Tug3_Type_3.Name = "Vc4_3_Tug3_Type_3"
        Me.Vc4_3_Tug3_Type_3.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_3_Tug3_Type_3.TabIndex = 134
        Me.Vc4_3_Tug3_Type_3.Text = "-"
        Me.Vc4_3_Tug3_Type_3.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_3.valrevexDpAdditionalValue = Nothing
        Me.Vc4_3_Tug3_Type_3.valrevexDpMax = 0
        Me.Vc4_3_Tug3_Type_3.valrevexDpMin = 0
        Me.Vc4_3_Tug3_Type_3.valrevexDpName = "Tug3Type9"
        Me.Vc4_3_Tug3_Type_3.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_2
        '
        Me.Vc4_3_Tug3_Type_2.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_3_Tug3_Type_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_2.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_2.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_3_Tug3_Type_2.ItemHeight = 13
        Me.Vc4_3_Tug3_Type_2.Location = New System.Drawing.Point(198, 267)
        Me.Vc4_3_Tug3_Type_2.MaxDropDownItems = 15
        Me.Vc4_3_Tug3_Type_2.Name = "Vc4_3_Tug3_Type_2"
        Me.Vc4_3_Tug3_Type_2.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_3_Tug3_Type_2.TabIndex = 127
        Me.Vc4_3_Tug3_Type_2.Text = "-"
        Me.Vc4_3_Tug3_Type_2.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_2.valrevexDpAdditionalValue = Nothing
        Me.Vc4_3_Tug3_Type_2.valrevexDpMax = 0
        Me.Vc4_3_Tug3_Type_2.valrevexDpMin = 0
        Me.Vc4_3_Tug3_Type_2.valrevexDpName = "Tug3Type8"
        Me.Vc4_3_Tug3_Type_2.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_1
        '
        Me.Vc4_3_Tug3_Type_1.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_3_Tug3_Type_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_1.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_1.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_3_Tug3_Type_1.ItemHeight = 13
        Me.Vc4_3_Tug3_Type_1.Location = New System.Drawing.Point(198, 238)
        Me.Vc4_3_Tug3_Type_1.MaxDropDownItems = 15
        Me.Vc4_3_Tug3_Type_1.Name = "Vc4_3_Tug3_Type_1"
        Me.Vc4_3_Tug3_Type_1.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_3_Tug3_Type_1.TabIndex = 120
        Me.Vc4_3_Tug3_Type_1.Text = "-"
        Me.Vc4_3_Tug3_Type_1.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_1.valrevexDpAdditionalValue = Nothing
        Me.Vc4_3_Tug3_Type_1.valrevexDpMax = 0
        Me.Vc4_3_Tug3_Type_1.valrevexDpMin = 0
        Me.Vc4_3_Tug3_Type_1.valrevexDpName = "Tug3Type7"
        Me.Vc4_3_Tug3_Type_1.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_3
        '
        Me.Vc4_2_Tug3_Type_3.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_2_Tug3_Type_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_3.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_3.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_2_Tug3_Type_3.ItemHeight = 13
        Me.Vc4_2_Tug3_Type_3.Location = New System.Drawing.Point(198, 198)
        Me.Vc4_2_Tug3_Type_3.MaxDropDownItems = 15
        Me.Vc4_2_Tug3_Type_3.Name = "Vc4_2_Tug3_Type_3"
        Me.Vc4_2_Tug3_Type_3.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_2_Tug3_Type_3.TabIndex = 113
        Me.Vc4_2_Tug3_Type_3.Text = "-"
        Me.Vc4_2_Tug3_Type_3.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_3.valrevexDpAdditionalValue = Nothing
        Me.Vc4_2_Tug3_Type_3.valrevexDpMax = 0
        Me.Vc4_2_Tug3_Type_3.valrevexDpMin = 0
        Me.Vc4_2_Tug3_Type_3.valrevexDpName = "Tug3Type6"
        Me.Vc4_2_Tug3_Type_3.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_2
        '
        Me.Vc4_2_Tug3_Type_2.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_2_Tug3_Type_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_2.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_2.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_2_Tug3_Type_2.ItemHeight = 13
        Me.Vc4_2_Tug3_Type_2.Location = New System.Drawing.Point(198, 169)
        Me.Vc4_2_Tug3_Type_2.MaxDropDownItems = 15
        Me.Vc4_2_Tug3_Type_2.Name = "Vc4_2_Tug3_Type_2"
        Me.Vc4_2_Tug3_Type_2.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_2_Tug3_Type_2.TabIndex = 106
        Me.Vc4_2_Tug3_Type_2.Text = "-"
        Me.Vc4_2_Tug3_Type_2.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_2.valrevexDpAdditionalValue = Nothing
        Me.Vc4_2_Tug3_Type_2.valrevexDpMax = 0
        Me.Vc4_2_Tug3_Type_2.valrevexDpMin = 0
        Me.Vc4_2_Tug3_Type_2.valrevexDpName = "Tug3Type5"
        Me.Vc4_2_Tug3_Type_2.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_1
        '
        Me.Vc4_2_Tug3_Type_1.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_2_Tug3_Type_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_1.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_1.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_2_Tug3_Type_1.ItemHeight = 13
        Me.Vc4_2_Tug3_Type_1.Location = New System.Drawing.Point(198, 140)
        Me.Vc4_2_Tug3_Type_1.MaxDropDownItems = 15
        Me.Vc4_2_Tug3_Type_1.Name = "Vc4_2_Tug3_Type_1"
        Me.Vc4_2_Tug3_Type_1.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_2_Tug3_Type_1.TabIndex = 99
        Me.Vc4_2_Tug3_Type_1.Text = "-"
        Me.Vc4_2_Tug3_Type_1.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_1.valrevexDpAdditionalValue = Nothing
        Me.Vc4_2_Tug3_Type_1.valrevexDpMax = 0
        Me.Vc4_2_Tug3_Type_1.valrevexDpMin = 0
        Me.Vc4_2_Tug3_Type_1.valrevexDpName = "Tug3Type4"
        Me.Vc4_2_Tug3_Type_1.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_3
        '
        Me.Vc4_1_Tug3_Type_3.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_1_Tug3_Type_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_3.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_3.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_1_Tug3_Type_3.ItemHeight = 13
        Me.Vc4_1_Tug3_Type_3.Location = New System.Drawing.Point(198, 99)
        Me.Vc4_1_Tug3_Type_3.MaxDropDownItems = 15
        Me.Vc4_1_Tug3_Type_3.Name = "Vc4_1_Tug3_Type_3"
        Me.Vc4_1_Tug3_Type_3.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_1_Tug3_Type_3.TabIndex = 92
        Me.Vc4_1_Tug3_Type_3.Text = "-"
        Me.Vc4_1_Tug3_Type_3.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_3.valrevexDpAdditionalValue = Nothing
        Me.Vc4_1_Tug3_Type_3.valrevexDpMax = 0
        Me.Vc4_1_Tug3_Type_3.valrevexDpMin = 0
        Me.Vc4_1_Tug3_Type_3.valrevexDpName = "Tug3Type3"
        Me.Vc4_1_Tug3_Type_3.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_2
        '
        Me.Vc4_1_Tug3_Type_2.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_1_Tug3_Type_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_2.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_2.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_1_Tug3_Type_2.ItemHeight = 13
        Me.Vc4_1_Tug3_Type_2.Location = New System.Drawing.Point(198, 70)
        Me.Vc4_1_Tug3_Type_2.MaxDropDownItems = 15
        Me.Vc4_1_Tug3_Type_2.Name = "Vc4_1_Tug3_Type_2"
        Me.Vc4_1_Tug3_Type_2.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_1_Tug3_Type_2.TabIndex = 85
        Me.Vc4_1_Tug3_Type_2.Text = "-"
        Me.Vc4_1_Tug3_Type_2.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_2.valrevexDpAdditionalValue = Nothing
        Me.Vc4_1_Tug3_Type_2.valrevexDpMax = 0
        Me.Vc4_1_Tug3_Type_2.valrevexDpMin = 0
        Me.Vc4_1_Tug3_Type_2.valrevexDpName = "Tug3Type2"
        Me.Vc4_1_Tug3_Type_2.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_1
        '
        Me.Vc4_1_Tug3_Type_1.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Vc4_1_Tug3_Type_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_1.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_1.FormatToType = valrevexComboBox.FormatType.None
        Me.Vc4_1_Tug3_Type_1.ItemHeight = 13
        Me.Vc4_1_Tug3_Type_1.Location = New System.Drawing.Point(198, 41)
        Me.Vc4_1_Tug3_Type_1.MaxDropDownItems = 15
        Me.Vc4_1_Tug3_Type_1.Name = "Vc4_1_Tug3_Type_1"
        Me.Vc4_1_Tug3_Type_1.Size = New System.Drawing.Size(81, 21)
        Me.Vc4_1_Tug3_Type_1.TabIndex = 78
        Me.Vc4_1_Tug3_Type_1.Text = "-"
        Me.Vc4_1_Tug3_Type_1.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_1.valrevexDpAdditionalValue = Nothing
        Me.Vc4_1_Tug3_Type_1.valrevexDpMax = 0
        Me.Vc4_1_Tug3_Type_1.valrevexDpMin = 0
        Me.Vc4_1_Tug3_Type_1.valrevexDpName = "Tug3Type1"
        Me.Vc4_1_Tug3_Type_1.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_3lbl
        '
        Me.Vc4_4_Tug3_Type_3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_4_Tug3_Type_3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_3lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_4_Tug3_Type_3lbl.Location = New System.Drawing.Point(198, 395)
        Me.Vc4_4_Tug3_Type_3lbl.Name = "Vc4_4_Tug3_Type_3lbl"
        Me.Vc4_4_Tug3_Type_3lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_4_Tug3_Type_3lbl.TabIndex = 185
        Me.Vc4_4_Tug3_Type_3lbl.Text = "-"
        Me.Vc4_4_Tug3_Type_3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_4_Tug3_Type_3lbl.valrevexDisableBackColor = False
        Me.Vc4_4_Tug3_Type_3lbl.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_4_Tug3_Type_3lbl.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_2lbl
        '
        Me.Vc4_4_Tug3_Type_2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_4_Tug3_Type_2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_2lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_4_Tug3_Type_2lbl.Location = New System.Drawing.Point(198, 366)
        Me.Vc4_4_Tug3_Type_2lbl.Name = "Vc4_4_Tug3_Type_2lbl"
        Me.Vc4_4_Tug3_Type_2lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_4_Tug3_Type_2lbl.TabIndex = 184
        Me.Vc4_4_Tug3_Type_2lbl.Text = "-"
        Me.Vc4_4_Tug3_Type_2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_4_Tug3_Type_2lbl.valrevexDisableBackColor = False
        Me.Vc4_4_Tug3_Type_2lbl.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_4_Tug3_Type_2lbl.valrevexGrpIndex = 8
        '
        'Vc4_4_Tug3_Type_1lbl
        '
        Me.Vc4_4_Tug3_Type_1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_4_Tug3_Type_1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_4_Tug3_Type_1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_4_Tug3_Type_1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_4_Tug3_Type_1lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_4_Tug3_Type_1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_4_Tug3_Type_1lbl.Location = New System.Drawing.Point(198, 337)
        Me.Vc4_4_Tug3_Type_1lbl.Name = "Vc4_4_Tug3_Type_1lbl"
        Me.Vc4_4_Tug3_Type_1lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_4_Tug3_Type_1lbl.TabIndex = 183
        Me.Vc4_4_Tug3_Type_1lbl.Text = "-"
        Me.Vc4_4_Tug3_Type_1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_4_Tug3_Type_1lbl.valrevexDisableBackColor = False
        Me.Vc4_4_Tug3_Type_1lbl.valrevexDisableText = True
        Me.Vc4_4_Tug3_Type_1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_4_Tug3_Type_1lbl.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_3lbl
        '
        Me.Vc4_3_Tug3_Type_3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_3_Tug3_Type_3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_3lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_3_Tug3_Type_3lbl.Location = New System.Drawing.Point(198, 296)
        Me.Vc4_3_Tug3_Type_3lbl.Name = "Vc4_3_Tug3_Type_3lbl"
        Me.Vc4_3_Tug3_Type_3lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_3_Tug3_Type_3lbl.TabIndex = 182
        Me.Vc4_3_Tug3_Type_3lbl.Text = "-"
        Me.Vc4_3_Tug3_Type_3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_3_Tug3_Type_3lbl.valrevexDisableBackColor = False
        Me.Vc4_3_Tug3_Type_3lbl.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_3_Tug3_Type_3lbl.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_2lbl
        '
        Me.Vc4_3_Tug3_Type_2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_3_Tug3_Type_2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_2lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_3_Tug3_Type_2lbl.Location = New System.Drawing.Point(198, 267)
        Me.Vc4_3_Tug3_Type_2lbl.Name = "Vc4_3_Tug3_Type_2lbl"
        Me.Vc4_3_Tug3_Type_2lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_3_Tug3_Type_2lbl.TabIndex = 181
        Me.Vc4_3_Tug3_Type_2lbl.Text = "-"
        Me.Vc4_3_Tug3_Type_2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_3_Tug3_Type_2lbl.valrevexDisableBackColor = False
        Me.Vc4_3_Tug3_Type_2lbl.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_3_Tug3_Type_2lbl.valrevexGrpIndex = 8
        '
        'Vc4_3_Tug3_Type_1lbl
        '
        Me.Vc4_3_Tug3_Type_1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_3_Tug3_Type_1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_3_Tug3_Type_1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_3_Tug3_Type_1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_3_Tug3_Type_1lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_3_Tug3_Type_1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_3_Tug3_Type_1lbl.Location = New System.Drawing.Point(198, 238)
        Me.Vc4_3_Tug3_Type_1lbl.Name = "Vc4_3_Tug3_Type_1lbl"
        Me.Vc4_3_Tug3_Type_1lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_3_Tug3_Type_1lbl.TabIndex = 180
        Me.Vc4_3_Tug3_Type_1lbl.Text = "-"
        Me.Vc4_3_Tug3_Type_1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_3_Tug3_Type_1lbl.valrevexDisableBackColor = False
        Me.Vc4_3_Tug3_Type_1lbl.valrevexDisableText = True
        Me.Vc4_3_Tug3_Type_1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_3_Tug3_Type_1lbl.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_3lbl
        '
        Me.Vc4_2_Tug3_Type_3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_2_Tug3_Type_3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_3lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_2_Tug3_Type_3lbl.Location = New System.Drawing.Point(198, 198)
        Me.Vc4_2_Tug3_Type_3lbl.Name = "Vc4_2_Tug3_Type_3lbl"
        Me.Vc4_2_Tug3_Type_3lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_2_Tug3_Type_3lbl.TabIndex = 179
        Me.Vc4_2_Tug3_Type_3lbl.Text = "-"
        Me.Vc4_2_Tug3_Type_3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_2_Tug3_Type_3lbl.valrevexDisableBackColor = False
        Me.Vc4_2_Tug3_Type_3lbl.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_2_Tug3_Type_3lbl.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_2lbl
        '
        Me.Vc4_2_Tug3_Type_2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_2_Tug3_Type_2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_2lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_2_Tug3_Type_2lbl.Location = New System.Drawing.Point(198, 169)
        Me.Vc4_2_Tug3_Type_2lbl.Name = "Vc4_2_Tug3_Type_2lbl"
        Me.Vc4_2_Tug3_Type_2lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_2_Tug3_Type_2lbl.TabIndex = 178
        Me.Vc4_2_Tug3_Type_2lbl.Text = "-"
        Me.Vc4_2_Tug3_Type_2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_2_Tug3_Type_2lbl.valrevexDisableBackColor = False
        Me.Vc4_2_Tug3_Type_2lbl.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_2_Tug3_Type_2lbl.valrevexGrpIndex = 8
        '
        'Vc4_2_Tug3_Type_1lbl
        '
        Me.Vc4_2_Tug3_Type_1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_2_Tug3_Type_1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_2_Tug3_Type_1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_2_Tug3_Type_1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_2_Tug3_Type_1lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_2_Tug3_Type_1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_2_Tug3_Type_1lbl.Location = New System.Drawing.Point(198, 140)
        Me.Vc4_2_Tug3_Type_1lbl.Name = "Vc4_2_Tug3_Type_1lbl"
        Me.Vc4_2_Tug3_Type_1lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_2_Tug3_Type_1lbl.TabIndex = 177
        Me.Vc4_2_Tug3_Type_1lbl.Text = "-"
        Me.Vc4_2_Tug3_Type_1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_2_Tug3_Type_1lbl.valrevexDisableBackColor = False
        Me.Vc4_2_Tug3_Type_1lbl.valrevexDisableText = True
        Me.Vc4_2_Tug3_Type_1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_2_Tug3_Type_1lbl.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_3lbl
        '
        Me.Vc4_1_Tug3_Type_3lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_3lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_1_Tug3_Type_3lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_3lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_3lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_3lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_1_Tug3_Type_3lbl.Location = New System.Drawing.Point(198, 99)
        Me.Vc4_1_Tug3_Type_3lbl.Name = "Vc4_1_Tug3_Type_3lbl"
        Me.Vc4_1_Tug3_Type_3lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_1_Tug3_Type_3lbl.TabIndex = 176
        Me.Vc4_1_Tug3_Type_3lbl.Text = "-"
        Me.Vc4_1_Tug3_Type_3lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_1_Tug3_Type_3lbl.valrevexDisableBackColor = False
        Me.Vc4_1_Tug3_Type_3lbl.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_3lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_1_Tug3_Type_3lbl.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_2lbl
        '
        Me.Vc4_1_Tug3_Type_2lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_2lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_1_Tug3_Type_2lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_2lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_2lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_2lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_1_Tug3_Type_2lbl.Location = New System.Drawing.Point(198, 70)
        Me.Vc4_1_Tug3_Type_2lbl.Name = "Vc4_1_Tug3_Type_2lbl"
        Me.Vc4_1_Tug3_Type_2lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_1_Tug3_Type_2lbl.TabIndex = 175
        Me.Vc4_1_Tug3_Type_2lbl.Text = "-"
        Me.Vc4_1_Tug3_Type_2lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_1_Tug3_Type_2lbl.valrevexDisableBackColor = False
        Me.Vc4_1_Tug3_Type_2lbl.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_2lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_1_Tug3_Type_2lbl.valrevexGrpIndex = 8
        '
        'Vc4_1_Tug3_Type_1lbl
        '
        Me.Vc4_1_Tug3_Type_1lbl.BackColor = System.Drawing.SystemColors.Control
        Me.Vc4_1_Tug3_Type_1lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vc4_1_Tug3_Type_1lbl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Vc4_1_Tug3_Type_1lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vc4_1_Tug3_Type_1lbl.ForeColor = System.Drawing.Color.Black
        Me.Vc4_1_Tug3_Type_1lbl.FormatToType = valrevexLabel.FormatType.None
        Me.Vc4_1_Tug3_Type_1lbl.Location = New System.Drawing.Point(198, 41)
        Me.Vc4_1_Tug3_Type_1lbl.Name = "Vc4_1_Tug3_Type_1lbl"
        Me.Vc4_1_Tug3_Type_1lbl.Size = New System.Drawing.Size(81, 20)
        Me.Vc4_1_Tug3_Type_1lbl.TabIndex = 174
        Me.Vc4_1_Tug3_Type_1lbl.Text = "-"
        Me.Vc4_1_Tug3_Type_1lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vc4_1_Tug3_Type_1lbl.valrevexDisableBackColor = False
        Me.Vc4_1_Tug3_Type_1lbl.valrevexDisableText = True
        Me.Vc4_1_Tug3_Type_1lbl.valrevexDpName = "Sts1Type13to48"
        Me.Vc4_1_Tug3_Type_1lbl.valrevexGrpIndex = 8
        '
        'lblVC4_1_Tug3_1
        '
        Me.lblVC4_1_Tug3_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4_1_Tug3_1.Location = New System.Drawing.Point(134, 41)
        Me.lblVC4_1_Tug3_1.Name = "lblVC4_1_Tug3_1"
        Me.lblVC4_1_Tug3_1.Size = New System.Drawing.Size(60, 21)
        Me.lblVC4_1_Tug3_1.TabIndex = 76
        Me.lblVC4_1_Tug3_1.Text = "TUG-3 #1"
        Me.lblVC4_1_Tug3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vc4BckpContainer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpAUG4)
        Me.Name = "Vc4BckpContainer"
        Me.Size = New System.Drawing.Size(299, 432)
        Me.grpAUG4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Vc4_4_Tug3_Type_3 As valrevexComboBox
    Friend WithEvents Vc4_4_Tug3_Type_2 As valrevexComboBox
    Friend WithEvents Vc4_4_Tug3_Type_1 As valrevexComboBox
    Friend WithEvents Vc4_3_Tug3_Type_3 As valrevexComboBox
    Friend WithEvents Vc4_3_Tug3_Type_2 As valrevexComboBox
    Friend WithEvents Vc4_3_Tug3_Type_1 As valrevexComboBox
    Friend WithEvents Vc4_2_Tug3_Type_3 As valrevexComboBox
    Friend WithEvents Vc4_2_Tug3_Type_2 As valrevexComboBox
    Friend WithEvents Vc4_2_Tug3_Type_1 As valrevexComboBox
    Friend WithEvents Vc4_1_Tug3_Type_3 As valrevexComboBox
    Friend WithEvents Vc4_1_Tug3_Type_2 As valrevexComboBox
    Friend WithEvents Vc4_1_Tug3_Type_1 As valrevexComboBox
    Friend WithEvents Vc4_4_Tug3_Type_3lbl As valrevexLabel
    Friend WithEvents Vc4_4_Tug3_Type_2lbl As valrevexLabel
    Friend WithEvents Vc4_4_Tug3_Type_1lbl As valrevexLabel
    Friend WithEvents Vc4_3_Tug3_Type_3lbl As valrevexLabel
    Friend WithEvents Vc4_3_Tug3_Type_2lbl As valrevexLabel
    Friend WithEvents Vc4_3_Tug3_Type_1lbl As valrevexLabel
    Friend WithEvents Vc4_2_Tug3_Type_3lbl As valrevexLabel
    Friend WithEvents Vc4_2_Tug3_Type_2lbl As valrevexLabel
    Friend WithEvents Vc4_2_Tug3_Type_1lbl As valrevexLabel
    Friend WithEvents Vc4_1_Tug3_Type_3lbl As valrevexLabel
    Friend WithEvents Vc4_1_Tug3_Type_2lbl As valrevexLabel
    Friend WithEvents grpAUG4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVc4 As System.Windows.Forms.Label
    Friend WithEvents Vc4Type4 As valrevexComboBox
    Friend WithEvents Vc4Type3 As valrevexComboBox
    Friend WithEvents Vc4Type2 As valrevexComboBox
    Friend WithEvents Vc4Type1 As valrevexComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblVc4_4 As System.Windows.Forms.Label
    Friend WithEvents lblVc4_3 As System.Windows.Forms.Label
    Friend WithEvents lblVc4_2 As System.Windows.Forms.Label
    Friend WithEvents lblVc4_1 As System.Windows.Forms.Label
    Friend WithEvents lblVc4Type As valrevexHeader
    Friend WithEvents lblVC4_4_Tug3_3 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_4_Tug3_2 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_4_Tug3_1 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_3_Tug3_3 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_3_Tug3_2 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_3_Tug3_1 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_2_Tug3_3 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_2_Tug3_2 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_2_Tug3_1 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_1_Tug3_3 As System.Windows.Forms.Label
    Friend WithEvents lblVC4_1_Tug3_2 As System.Windows.Forms.Label
    Friend WithEvents lblTug3Type As valrevexHeader
    Friend WithEvents Vc4_1_Tug3_Type_1lbl As valrevexLabel
    Friend WithEvents lblVC4_1_Tug3_1 As System.Windows.Forms.Label

End Class
