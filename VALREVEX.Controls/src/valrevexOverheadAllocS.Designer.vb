<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexOverheadAllocS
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
        Me.lblOverheadUse = New System.Windows.Forms.Label()
        Me.lblR18 = New System.Windows.Forms.Label()
        Me.lblR17 = New System.Windows.Forms.Label()
        Me.lblR16 = New System.Windows.Forms.Label()
        Me.lblR15 = New System.Windows.Forms.Label()
        Me.lblR14 = New System.Windows.Forms.Label()
        Me.lblR13 = New System.Windows.Forms.Label()
        Me.lblR12 = New System.Windows.Forms.Label()
        Me.lblR11 = New System.Windows.Forms.Label()
        Me.lblR10 = New System.Windows.Forms.Label()
        Me.lblR9 = New System.Windows.Forms.Label()
        Me.lblR8 = New System.Windows.Forms.Label()
        Me.lblR7 = New System.Windows.Forms.Label()
        Me.lblR6 = New System.Windows.Forms.Label()
        Me.lblR5 = New System.Windows.Forms.Label()
        Me.lblR4 = New System.Windows.Forms.Label()
        Me.lblR3 = New System.Windows.Forms.Label()
        Me.lblR2 = New System.Windows.Forms.Label()
        Me.lblR1 = New System.Windows.Forms.Label()
        Me.lblDCC12 = New System.Windows.Forms.Label()
        Me.lblDCC11 = New System.Windows.Forms.Label()
        Me.lblDCC10 = New System.Windows.Forms.Label()
        Me.lblDCC9 = New System.Windows.Forms.Label()
        Me.lblDCC8 = New System.Windows.Forms.Label()
        Me.lblE2 = New System.Windows.Forms.Label()
        Me.lblE1 = New System.Windows.Forms.Label()
        Me.lblDCC7 = New System.Windows.Forms.Label()
        Me.lblDCC6 = New System.Windows.Forms.Label()
        Me.lblDCC5 = New System.Windows.Forms.Label()
        Me.lblDCC4 = New System.Windows.Forms.Label()
        Me.lblDCC3 = New System.Windows.Forms.Label()
        Me.lblDCC2 = New System.Windows.Forms.Label()
        Me.lblDCC1 = New System.Windows.Forms.Label()
        Me.DCC1ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC2ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC3ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC9ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC10ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC11ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC12ComboBox = New VALREVEX.valrevexComboBox()
        Me.E1ComboBox = New VALREVEX.valrevexComboBox()
        Me.E2ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC8ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC7ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC6ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC5ComboBox = New VALREVEX.valrevexComboBox()
        Me.DCC4ComboBox = New VALREVEX.valrevexComboBox()
        Me.R2ComboBox = New VALREVEX.valrevexComboBox()
        Me.R6ComboBox = New VALREVEX.valrevexComboBox()
        Me.R5ComboBox = New VALREVEX.valrevexComboBox()
        Me.R4ComboBox = New VALREVEX.valrevexComboBox()
        Me.R3ComboBox = New VALREVEX.valrevexComboBox()
        Me.R1ComboBox = New VALREVEX.valrevexComboBox()
        Me.R7ComboBox = New VALREVEX.valrevexComboBox()
        Me.R8ComboBox = New VALREVEX.valrevexComboBox()
        Me.R9ComboBox = New VALREVEX.valrevexComboBox()
        Me.R18ComboBox = New VALREVEX.valrevexComboBox()
        Me.R17ComboBox = New VALREVEX.valrevexComboBox()
        Me.R16ComboBox = New VALREVEX.valrevexComboBox()
        Me.R15ComboBox = New VALREVEX.valrevexComboBox()
        Me.R14ComboBox = New VALREVEX.valrevexComboBox()
        Me.R13ComboBox = New VALREVEX.valrevexComboBox()
        Me.R12ComboBox = New VALREVEX.valrevexComboBox()
        Me.R11ComboBox = New VALREVEX.valrevexComboBox()
        Me.R10ComboBox = New VALREVEX.valrevexComboBox()
        Me.OverheadUseComboBox = New VALREVEX.valrevexComboBox()
        Me.OverheadUseSonetCB = New VALREVEX.valrevexComboBox()
        Me.OverheadUseSDHCB = New VALREVEX.valrevexComboBox()
        Me.SuspendLayout()
        '
        'lblOverheadUse
        '
        Me.lblOverheadUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverheadUse.Location = New System.Drawing.Point(3, 0)
        Me.lblOverheadUse.Name = "lblOverheadUse"
        Me.lblOverheadUse.Size = New System.Drawing.Size(84, 21)
        Me.lblOverheadUse.TabIndex = 1
        Me.lblOverheadUse.Text = "Overhead Use"
        Me.lblOverheadUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR18
        '
        Me.lblR18.AutoSize = True
        Me.lblR18.BackColor = System.Drawing.SystemColors.Control
        Me.lblR18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR18.ForeColor = System.Drawing.Color.Black
        Me.lblR18.Location = New System.Drawing.Point(274, 32)
        Me.lblR18.Name = "lblR18"
        Me.lblR18.Size = New System.Drawing.Size(26, 13)
        Me.lblR18.TabIndex = 82
        Me.lblR18.Text = "R18"
        Me.lblR18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR17
        '
        Me.lblR17.AutoSize = True
        Me.lblR17.BackColor = System.Drawing.SystemColors.Control
        Me.lblR17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR17.ForeColor = System.Drawing.Color.Black
        Me.lblR17.Location = New System.Drawing.Point(274, 56)
        Me.lblR17.Name = "lblR17"
        Me.lblR17.Size = New System.Drawing.Size(26, 13)
        Me.lblR17.TabIndex = 80
        Me.lblR17.Text = "R17"
        Me.lblR17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR16
        '
        Me.lblR16.AutoSize = True
        Me.lblR16.BackColor = System.Drawing.SystemColors.Control
        Me.lblR16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR16.ForeColor = System.Drawing.Color.Black
        Me.lblR16.Location = New System.Drawing.Point(274, 80)
        Me.lblR16.Name = "lblR16"
        Me.lblR16.Size = New System.Drawing.Size(26, 13)
        Me.lblR16.TabIndex = 78
        Me.lblR16.Text = "R16"
        Me.lblR16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR15
        '
        Me.lblR15.AutoSize = True
        Me.lblR15.BackColor = System.Drawing.SystemColors.Control
        Me.lblR15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR15.ForeColor = System.Drawing.Color.Black
        Me.lblR15.Location = New System.Drawing.Point(274, 104)
        Me.lblR15.Name = "lblR15"
        Me.lblR15.Size = New System.Drawing.Size(26, 13)
        Me.lblR15.TabIndex = 74
        Me.lblR15.Text = "R15"
        Me.lblR15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR14
        '
        Me.lblR14.AutoSize = True
        Me.lblR14.BackColor = System.Drawing.SystemColors.Control
        Me.lblR14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR14.ForeColor = System.Drawing.Color.Black
        Me.lblR14.Location = New System.Drawing.Point(274, 128)
        Me.lblR14.Name = "lblR14"
        Me.lblR14.Size = New System.Drawing.Size(26, 13)
        Me.lblR14.TabIndex = 73
        Me.lblR14.Text = "R14"
        Me.lblR14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR13
        '
        Me.lblR13.AutoSize = True
        Me.lblR13.BackColor = System.Drawing.SystemColors.Control
        Me.lblR13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR13.ForeColor = System.Drawing.Color.Black
        Me.lblR13.Location = New System.Drawing.Point(274, 152)
        Me.lblR13.Name = "lblR13"
        Me.lblR13.Size = New System.Drawing.Size(26, 13)
        Me.lblR13.TabIndex = 72
        Me.lblR13.Text = "R13"
        Me.lblR13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR12
        '
        Me.lblR12.AutoSize = True
        Me.lblR12.BackColor = System.Drawing.SystemColors.Control
        Me.lblR12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR12.ForeColor = System.Drawing.Color.Black
        Me.lblR12.Location = New System.Drawing.Point(274, 176)
        Me.lblR12.Name = "lblR12"
        Me.lblR12.Size = New System.Drawing.Size(26, 13)
        Me.lblR12.TabIndex = 69
        Me.lblR12.Text = "R12"
        Me.lblR12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR11
        '
        Me.lblR11.AutoSize = True
        Me.lblR11.BackColor = System.Drawing.SystemColors.Control
        Me.lblR11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11.ForeColor = System.Drawing.Color.Black
        Me.lblR11.Location = New System.Drawing.Point(274, 200)
        Me.lblR11.Name = "lblR11"
        Me.lblR11.Size = New System.Drawing.Size(26, 13)
        Me.lblR11.TabIndex = 68
        Me.lblR11.Text = "R11"
        Me.lblR11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR10
        '
        Me.lblR10.AutoSize = True
        Me.lblR10.BackColor = System.Drawing.SystemColors.Control
        Me.lblR10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10.ForeColor = System.Drawing.Color.Black
        Me.lblR10.Location = New System.Drawing.Point(274, 224)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.Size = New System.Drawing.Size(26, 13)
        Me.lblR10.TabIndex = 67
        Me.lblR10.Text = "R10"
        Me.lblR10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR9
        '
        Me.lblR9.AutoSize = True
        Me.lblR9.BackColor = System.Drawing.SystemColors.Control
        Me.lblR9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR9.ForeColor = System.Drawing.Color.Black
        Me.lblR9.Location = New System.Drawing.Point(203, 224)
        Me.lblR9.Name = "lblR9"
        Me.lblR9.Size = New System.Drawing.Size(20, 13)
        Me.lblR9.TabIndex = 64
        Me.lblR9.Text = "R9"
        Me.lblR9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR8
        '
        Me.lblR8.AutoSize = True
        Me.lblR8.BackColor = System.Drawing.SystemColors.Control
        Me.lblR8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR8.ForeColor = System.Drawing.Color.Black
        Me.lblR8.Location = New System.Drawing.Point(203, 200)
        Me.lblR8.Name = "lblR8"
        Me.lblR8.Size = New System.Drawing.Size(20, 13)
        Me.lblR8.TabIndex = 62
        Me.lblR8.Text = "R8"
        Me.lblR8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR7
        '
        Me.lblR7.AutoSize = True
        Me.lblR7.BackColor = System.Drawing.SystemColors.Control
        Me.lblR7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR7.ForeColor = System.Drawing.Color.Black
        Me.lblR7.Location = New System.Drawing.Point(203, 176)
        Me.lblR7.Name = "lblR7"
        Me.lblR7.Size = New System.Drawing.Size(20, 13)
        Me.lblR7.TabIndex = 60
        Me.lblR7.Text = "R7"
        Me.lblR7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR6
        '
        Me.lblR6.AutoSize = True
        Me.lblR6.BackColor = System.Drawing.SystemColors.Control
        Me.lblR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR6.ForeColor = System.Drawing.Color.Black
        Me.lblR6.Location = New System.Drawing.Point(203, 152)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.Size = New System.Drawing.Size(20, 13)
        Me.lblR6.TabIndex = 56
        Me.lblR6.Text = "R6"
        Me.lblR6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR5
        '
        Me.lblR5.AutoSize = True
        Me.lblR5.BackColor = System.Drawing.SystemColors.Control
        Me.lblR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR5.ForeColor = System.Drawing.Color.Black
        Me.lblR5.Location = New System.Drawing.Point(203, 128)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.Size = New System.Drawing.Size(20, 13)
        Me.lblR5.TabIndex = 55
        Me.lblR5.Text = "R5"
        Me.lblR5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR4
        '
        Me.lblR4.AutoSize = True
        Me.lblR4.BackColor = System.Drawing.SystemColors.Control
        Me.lblR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR4.ForeColor = System.Drawing.Color.Black
        Me.lblR4.Location = New System.Drawing.Point(203, 104)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(20, 13)
        Me.lblR4.TabIndex = 54
        Me.lblR4.Text = "R4"
        Me.lblR4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR3
        '
        Me.lblR3.AutoSize = True
        Me.lblR3.BackColor = System.Drawing.SystemColors.Control
        Me.lblR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR3.ForeColor = System.Drawing.Color.Black
        Me.lblR3.Location = New System.Drawing.Point(203, 80)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(20, 13)
        Me.lblR3.TabIndex = 51
        Me.lblR3.Text = "R3"
        Me.lblR3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR2
        '
        Me.lblR2.AutoSize = True
        Me.lblR2.BackColor = System.Drawing.SystemColors.Control
        Me.lblR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR2.ForeColor = System.Drawing.Color.Black
        Me.lblR2.Location = New System.Drawing.Point(203, 56)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(20, 13)
        Me.lblR2.TabIndex = 50
        Me.lblR2.Text = "R2"
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblR1
        '
        Me.lblR1.AutoSize = True
        Me.lblR1.BackColor = System.Drawing.SystemColors.Control
        Me.lblR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1.ForeColor = System.Drawing.Color.Black
        Me.lblR1.Location = New System.Drawing.Point(203, 32)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(20, 13)
        Me.lblR1.TabIndex = 49
        Me.lblR1.Text = "R1"
        Me.lblR1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC12
        '
        Me.lblDCC12.AutoSize = True
        Me.lblDCC12.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC12.ForeColor = System.Drawing.Color.Black
        Me.lblDCC12.Location = New System.Drawing.Point(2, 176)
        Me.lblDCC12.Name = "lblDCC12"
        Me.lblDCC12.Size = New System.Drawing.Size(40, 13)
        Me.lblDCC12.TabIndex = 46
        Me.lblDCC12.Text = "DCC12"
        Me.lblDCC12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC11
        '
        Me.lblDCC11.AutoSize = True
        Me.lblDCC11.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC11.ForeColor = System.Drawing.Color.Black
        Me.lblDCC11.Location = New System.Drawing.Point(2, 152)
        Me.lblDCC11.Name = "lblDCC11"
        Me.lblDCC11.Size = New System.Drawing.Size(40, 13)
        Me.lblDCC11.TabIndex = 42
        Me.lblDCC11.Text = "DCC11"
        Me.lblDCC11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC10
        '
        Me.lblDCC10.AutoSize = True
        Me.lblDCC10.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC10.ForeColor = System.Drawing.Color.Black
        Me.lblDCC10.Location = New System.Drawing.Point(2, 128)
        Me.lblDCC10.Name = "lblDCC10"
        Me.lblDCC10.Size = New System.Drawing.Size(40, 13)
        Me.lblDCC10.TabIndex = 41
        Me.lblDCC10.Text = "DCC10"
        Me.lblDCC10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC9
        '
        Me.lblDCC9.AutoSize = True
        Me.lblDCC9.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC9.ForeColor = System.Drawing.Color.Black
        Me.lblDCC9.Location = New System.Drawing.Point(8, 104)
        Me.lblDCC9.Name = "lblDCC9"
        Me.lblDCC9.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC9.TabIndex = 40
        Me.lblDCC9.Text = "DCC9"
        Me.lblDCC9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC8
        '
        Me.lblDCC8.AutoSize = True
        Me.lblDCC8.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC8.ForeColor = System.Drawing.Color.Black
        Me.lblDCC8.Location = New System.Drawing.Point(100, 80)
        Me.lblDCC8.Name = "lblDCC8"
        Me.lblDCC8.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC8.TabIndex = 36
        Me.lblDCC8.Text = "DCC8"
        Me.lblDCC8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblE2
        '
        Me.lblE2.AutoSize = True
        Me.lblE2.BackColor = System.Drawing.SystemColors.Control
        Me.lblE2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE2.ForeColor = System.Drawing.Color.Black
        Me.lblE2.Location = New System.Drawing.Point(115, 56)
        Me.lblE2.Name = "lblE2"
        Me.lblE2.Size = New System.Drawing.Size(19, 13)
        Me.lblE2.TabIndex = 35
        Me.lblE2.Text = "E2"
        Me.lblE2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblE1
        '
        Me.lblE1.AutoSize = True
        Me.lblE1.BackColor = System.Drawing.SystemColors.Control
        Me.lblE1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1.ForeColor = System.Drawing.Color.Black
        Me.lblE1.Location = New System.Drawing.Point(115, 32)
        Me.lblE1.Name = "lblE1"
        Me.lblE1.Size = New System.Drawing.Size(19, 13)
        Me.lblE1.TabIndex = 34
        Me.lblE1.Text = "E1"
        Me.lblE1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC7
        '
        Me.lblDCC7.AutoSize = True
        Me.lblDCC7.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC7.ForeColor = System.Drawing.Color.Black
        Me.lblDCC7.Location = New System.Drawing.Point(100, 104)
        Me.lblDCC7.Name = "lblDCC7"
        Me.lblDCC7.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC7.TabIndex = 32
        Me.lblDCC7.Text = "DCC7"
        Me.lblDCC7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC6
        '
        Me.lblDCC6.AutoSize = True
        Me.lblDCC6.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC6.ForeColor = System.Drawing.Color.Black
        Me.lblDCC6.Location = New System.Drawing.Point(100, 128)
        Me.lblDCC6.Name = "lblDCC6"
        Me.lblDCC6.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC6.TabIndex = 28
        Me.lblDCC6.Text = "DCC6"
        Me.lblDCC6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC5
        '
        Me.lblDCC5.AutoSize = True
        Me.lblDCC5.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC5.ForeColor = System.Drawing.Color.Black
        Me.lblDCC5.Location = New System.Drawing.Point(100, 152)
        Me.lblDCC5.Name = "lblDCC5"
        Me.lblDCC5.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC5.TabIndex = 27
        Me.lblDCC5.Text = "DCC5"
        Me.lblDCC5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC4
        '
        Me.lblDCC4.AutoSize = True
        Me.lblDCC4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC4.ForeColor = System.Drawing.Color.Black
        Me.lblDCC4.Location = New System.Drawing.Point(100, 176)
        Me.lblDCC4.Name = "lblDCC4"
        Me.lblDCC4.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC4.TabIndex = 26
        Me.lblDCC4.Text = "DCC4"
        Me.lblDCC4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC3
        '
        Me.lblDCC3.AutoSize = True
        Me.lblDCC3.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC3.ForeColor = System.Drawing.Color.Black
        Me.lblDCC3.Location = New System.Drawing.Point(8, 80)
        Me.lblDCC3.Name = "lblDCC3"
        Me.lblDCC3.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC3.TabIndex = 22
        Me.lblDCC3.Text = "DCC3"
        Me.lblDCC3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC2
        '
        Me.lblDCC2.AutoSize = True
        Me.lblDCC2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC2.ForeColor = System.Drawing.Color.Black
        Me.lblDCC2.Location = New System.Drawing.Point(8, 56)
        Me.lblDCC2.Name = "lblDCC2"
        Me.lblDCC2.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC2.TabIndex = 21
        Me.lblDCC2.Text = "DCC2"
        Me.lblDCC2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDCC1
        '
        Me.lblDCC1.AutoSize = True
        Me.lblDCC1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDCC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCC1.ForeColor = System.Drawing.Color.Black
        Me.lblDCC1.Location = New System.Drawing.Point(8, 32)
        Me.lblDCC1.Name = "lblDCC1"
        Me.lblDCC1.Size = New System.Drawing.Size(34, 13)
        Me.lblDCC1.TabIndex = 20
        Me.lblDCC1.Text = "DCC1"
        Me.lblDCC1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DCC1ComboBox
        '
        Me.DCC1ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC1ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC1ComboBox.FormattingEnabled = True
        Me.DCC1ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC1ComboBox.Location = New System.Drawing.Point(45, 29)
        Me.DCC1ComboBox.Name = "DCC1ComboBox"
        Me.DCC1ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC1ComboBox.TabIndex = 85
        Me.DCC1ComboBox.Text = "-"
        Me.DCC1ComboBox.ValuesToDiscard = Nothing
        Me.DCC1ComboBox.ValuesToKeep = Nothing
        Me.DCC1ComboBox.valrevexDisableText = True
        Me.DCC1ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC1ComboBox.valrevexDpMax = 0
        Me.DCC1ComboBox.valrevexDpMin = 0
        Me.DCC1ComboBox.valrevexDpName = "DCC1"
        Me.DCC1ComboBox.valrevexGrpIndex = 1
        '
        'DCC2ComboBox
        '
        Me.DCC2ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC2ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC2ComboBox.FormattingEnabled = True
        Me.DCC2ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC2ComboBox.Location = New System.Drawing.Point(45, 53)
        Me.DCC2ComboBox.Name = "DCC2ComboBox"
        Me.DCC2ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC2ComboBox.TabIndex = 86
        Me.DCC2ComboBox.Text = "-"
        Me.DCC2ComboBox.ValuesToDiscard = Nothing
        Me.DCC2ComboBox.ValuesToKeep = Nothing
        Me.DCC2ComboBox.valrevexDisableText = True
        Me.DCC2ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC2ComboBox.valrevexDpMax = 0
        Me.DCC2ComboBox.valrevexDpMin = 0
        Me.DCC2ComboBox.valrevexDpName = "DCC2"
        Me.DCC2ComboBox.valrevexGrpIndex = 1
        '
        'DCC3ComboBox
        '
        Me.DCC3ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC3ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC3ComboBox.FormattingEnabled = True
        Me.DCC3ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC3ComboBox.Location = New System.Drawing.Point(45, 77)
        Me.DCC3ComboBox.Name = "DCC3ComboBox"
        Me.DCC3ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC3ComboBox.TabIndex = 87
        Me.DCC3ComboBox.Text = "-"
        Me.DCC3ComboBox.ValuesToDiscard = Nothing
        Me.DCC3ComboBox.ValuesToKeep = Nothing
        Me.DCC3ComboBox.valrevexDisableText = True
        Me.DCC3ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC3ComboBox.valrevexDpMax = 0
        Me.DCC3ComboBox.valrevexDpMin = 0
        Me.DCC3ComboBox.valrevexDpName = "DCC3"
        Me.DCC3ComboBox.valrevexGrpIndex = 1
        '
        'DCC9ComboBox
        '
        Me.DCC9ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC9ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC9ComboBox.FormattingEnabled = True
        Me.DCC9ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC9ComboBox.Location = New System.Drawing.Point(45, 101)
        Me.DCC9ComboBox.Name = "DCC9ComboBox"
        Me.DCC9ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC9ComboBox.TabIndex = 88
        Me.DCC9ComboBox.Text = "-"
        Me.DCC9ComboBox.ValuesToDiscard = Nothing
        Me.DCC9ComboBox.ValuesToKeep = Nothing
        Me.DCC9ComboBox.valrevexDisableText = True
        Me.DCC9ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC9ComboBox.valrevexDpMax = 0
        Me.DCC9ComboBox.valrevexDpMin = 0
        Me.DCC9ComboBox.valrevexDpName = "DCC9"
        Me.DCC9ComboBox.valrevexGrpIndex = 1
        '
        'DCC10ComboBox
        '
        Me.DCC10ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC10ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC10ComboBox.FormattingEnabled = True
        Me.DCC10ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC10ComboBox.Location = New System.Drawing.Point(45, 125)
        Me.DCC10ComboBox.Name = "DCC10ComboBox"
        Me.DCC10ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC10ComboBox.TabIndex = 89
        Me.DCC10ComboBox.Text = "-"
        Me.DCC10ComboBox.ValuesToDiscard = Nothing
        Me.DCC10ComboBox.ValuesToKeep = Nothing
        Me.DCC10ComboBox.valrevexDisableText = True
        Me.DCC10ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC10ComboBox.valrevexDpMax = 0
        Me.DCC10ComboBox.valrevexDpMin = 0
        Me.DCC10ComboBox.valrevexDpName = "DCC10"
        Me.DCC10ComboBox.valrevexGrpIndex = 1
        '
        'DCC11ComboBox
        '
        Me.DCC11ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC11ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC11ComboBox.FormattingEnabled = True
        Me.DCC11ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC11ComboBox.Location = New System.Drawing.Point(45, 149)
        Me.DCC11ComboBox.Name = "DCC11ComboBox"
        Me.DCC11ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC11ComboBox.TabIndex = 90
        Me.DCC11ComboBox.Text = "-"
        Me.DCC11ComboBox.ValuesToDiscard = Nothing
        Me.DCC11ComboBox.ValuesToKeep = Nothing
        Me.DCC11ComboBox.valrevexDisableText = True
        Me.DCC11ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC11ComboBox.valrevexDpMax = 0
        Me.DCC11ComboBox.valrevexDpMin = 0
        Me.DCC11ComboBox.valrevexDpName = "DCC11"
        Me.DCC11ComboBox.valrevexGrpIndex = 1
        '
        'DCC12ComboBox
        '
        Me.DCC12ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC12ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC12ComboBox.FormattingEnabled = True
        Me.DCC12ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC12ComboBox.Location = New System.Drawing.Point(45, 173)
        Me.DCC12ComboBox.Name = "DCC12ComboBox"
        Me.DCC12ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC12ComboBox.TabIndex = 91
        Me.DCC12ComboBox.Text = "-"
        Me.DCC12ComboBox.ValuesToDiscard = Nothing
        Me.DCC12ComboBox.ValuesToKeep = Nothing
        Me.DCC12ComboBox.valrevexDisableText = True
        Me.DCC12ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC12ComboBox.valrevexDpMax = 0
        Me.DCC12ComboBox.valrevexDpMin = 0
        Me.DCC12ComboBox.valrevexDpName = "DCC12"
        Me.DCC12ComboBox.valrevexGrpIndex = 1
        '
        'E1ComboBox
        '
        Me.E1ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.E1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ComboBox.ForeColor = System.Drawing.Color.Black
        Me.E1ComboBox.FormattingEnabled = True
        Me.E1ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.E1ComboBox.Location = New System.Drawing.Point(137, 29)
        Me.E1ComboBox.Name = "E1ComboBox"
        Me.E1ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.E1ComboBox.TabIndex = 92
        Me.E1ComboBox.Text = "-"
        Me.E1ComboBox.ValuesToDiscard = Nothing
        Me.E1ComboBox.ValuesToKeep = Nothing
        Me.E1ComboBox.valrevexDisableText = True
        Me.E1ComboBox.valrevexDpAdditionalValue = Nothing
        Me.E1ComboBox.valrevexDpMax = 0
        Me.E1ComboBox.valrevexDpMin = 0
        Me.E1ComboBox.valrevexDpName = "E1"
        Me.E1ComboBox.valrevexGrpIndex = 1
        '
        'E2ComboBox
        '
        Me.E2ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.E2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E2ComboBox.ForeColor = System.Drawing.Color.Black
        Me.E2ComboBox.FormattingEnabled = True
        Me.E2ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.E2ComboBox.Location = New System.Drawing.Point(137, 53)
        Me.E2ComboBox.Name = "E2ComboBox"
        Me.E2ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.E2ComboBox.TabIndex = 93
        Me.E2ComboBox.Text = "-"
        Me.E2ComboBox.ValuesToDiscard = Nothing
        Me.E2ComboBox.ValuesToKeep = Nothing
        Me.E2ComboBox.valrevexDisableText = True
        Me.E2ComboBox.valrevexDpAdditionalValue = Nothing
        Me.E2ComboBox.valrevexDpMax = 0
        Me.E2ComboBox.valrevexDpMin = 0
        Me.E2ComboBox.valrevexDpName = "E2"
        Me.E2ComboBox.valrevexGrpIndex = 1
        '
        'DCC8ComboBox
        '
        Me.DCC8ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC8ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC8ComboBox.FormattingEnabled = True
        Me.DCC8ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC8ComboBox.Location = New System.Drawing.Point(137, 77)
        Me.DCC8ComboBox.Name = "DCC8ComboBox"
        Me.DCC8ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC8ComboBox.TabIndex = 94
        Me.DCC8ComboBox.Text = "-"
        Me.DCC8ComboBox.ValuesToDiscard = Nothing
        Me.DCC8ComboBox.ValuesToKeep = Nothing
        Me.DCC8ComboBox.valrevexDisableText = True
        Me.DCC8ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC8ComboBox.valrevexDpMax = 0
        Me.DCC8ComboBox.valrevexDpMin = 0
        Me.DCC8ComboBox.valrevexDpName = "DCC8"
        Me.DCC8ComboBox.valrevexGrpIndex = 1
        '
        'DCC7ComboBox
        '
        Me.DCC7ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC7ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC7ComboBox.FormattingEnabled = True
        Me.DCC7ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC7ComboBox.Location = New System.Drawing.Point(137, 101)
        Me.DCC7ComboBox.Name = "DCC7ComboBox"
        Me.DCC7ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC7ComboBox.TabIndex = 95
        Me.DCC7ComboBox.Text = "-"
        Me.DCC7ComboBox.ValuesToDiscard = Nothing
        Me.DCC7ComboBox.ValuesToKeep = Nothing
        Me.DCC7ComboBox.valrevexDisableText = True
        Me.DCC7ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC7ComboBox.valrevexDpMax = 0
        Me.DCC7ComboBox.valrevexDpMin = 0
        Me.DCC7ComboBox.valrevexDpName = "DCC7"
        Me.DCC7ComboBox.valrevexGrpIndex = 1
        '
        'DCC6ComboBox
        '
        Me.DCC6ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC6ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC6ComboBox.FormattingEnabled = True
        Me.DCC6ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC6ComboBox.Location = New System.Drawing.Point(137, 125)
        Me.DCC6ComboBox.Name = "DCC6ComboBox"
        Me.DCC6ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC6ComboBox.TabIndex = 96
        Me.DCC6ComboBox.Text = "-"
        Me.DCC6ComboBox.ValuesToDiscard = Nothing
        Me.DCC6ComboBox.ValuesToKeep = Nothing
        Me.DCC6ComboBox.valrevexDisableText = True
        Me.DCC6ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC6ComboBox.valrevexDpMax = 0
        Me.DCC6ComboBox.valrevexDpMin = 0
        Me.DCC6ComboBox.valrevexDpName = "DCC6"
        Me.DCC6ComboBox.valrevexGrpIndex = 1
        '
        'DCC5ComboBox
        '
        Me.DCC5ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC5ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC5ComboBox.FormattingEnabled = True
        Me.DCC5ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC5ComboBox.Location = New System.Drawing.Point(137, 149)
        Me.DCC5ComboBox.Name = "DCC5ComboBox"
        Me.DCC5ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC5ComboBox.TabIndex = 97
        Me.DCC5ComboBox.Text = "-"
        Me.DCC5ComboBox.ValuesToDiscard = Nothing
        Me.DCC5ComboBox.ValuesToKeep = Nothing
        Me.DCC5ComboBox.valrevexDisableText = True
        Me.DCC5ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC5ComboBox.valrevexDpMax = 0
        Me.DCC5ComboBox.valrevexDpMin = 0
        Me.DCC5ComboBox.valrevexDpName = "DCC5"
        Me.DCC5ComboBox.valrevexGrpIndex = 1
        '
        'DCC4ComboBox
        '
        Me.DCC4ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.DCC4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DCC4ComboBox.ForeColor = System.Drawing.Color.Black
        Me.DCC4ComboBox.FormattingEnabled = True
        Me.DCC4ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.DCC4ComboBox.Location = New System.Drawing.Point(137, 173)
        Me.DCC4ComboBox.Name = "DCC4ComboBox"
        Me.DCC4ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.DCC4ComboBox.TabIndex = 98
        Me.DCC4ComboBox.Text = "-"
        Me.DCC4ComboBox.ValuesToDiscard = Nothing
        Me.DCC4ComboBox.ValuesToKeep = Nothing
        Me.DCC4ComboBox.valrevexDisableText = True
        Me.DCC4ComboBox.valrevexDpAdditionalValue = Nothing
        Me.DCC4ComboBox.valrevexDpMax = 0
        Me.DCC4ComboBox.valrevexDpMin = 0
        Me.DCC4ComboBox.valrevexDpName = "DCC4"
        Me.DCC4ComboBox.valrevexGrpIndex = 1
        '
        'R2ComboBox
        '
        Me.R2ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R2ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R2ComboBox.FormattingEnabled = True
        Me.R2ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R2ComboBox.Location = New System.Drawing.Point(226, 53)
        Me.R2ComboBox.Name = "R2ComboBox"
        Me.R2ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R2ComboBox.TabIndex = 99
        Me.R2ComboBox.Text = "-"
        Me.R2ComboBox.ValuesToDiscard = Nothing
        Me.R2ComboBox.ValuesToKeep = Nothing
        Me.R2ComboBox.valrevexDisableText = True
        Me.R2ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R2ComboBox.valrevexDpMax = 0
        Me.R2ComboBox.valrevexDpMin = 0
        Me.R2ComboBox.valrevexDpName = "R2"
        Me.R2ComboBox.valrevexGrpIndex = 1
        '
        'R6ComboBox
        '
        Me.R6ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R6ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R6ComboBox.FormattingEnabled = True
        Me.R6ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R6ComboBox.Location = New System.Drawing.Point(226, 149)
        Me.R6ComboBox.Name = "R6ComboBox"
        Me.R6ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R6ComboBox.TabIndex = 100
        Me.R6ComboBox.Text = "-"
        Me.R6ComboBox.ValuesToDiscard = Nothing
        Me.R6ComboBox.ValuesToKeep = Nothing
        Me.R6ComboBox.valrevexDisableText = True
        Me.R6ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R6ComboBox.valrevexDpMax = 0
        Me.R6ComboBox.valrevexDpMin = 0
        Me.R6ComboBox.valrevexDpName = "R6"
        Me.R6ComboBox.valrevexGrpIndex = 1
        '
        'R5ComboBox
        '
        Me.R5ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R5ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R5ComboBox.FormattingEnabled = True
        Me.R5ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R5ComboBox.Location = New System.Drawing.Point(226, 125)
        Me.R5ComboBox.Name = "R5ComboBox"
        Me.R5ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R5ComboBox.TabIndex = 101
        Me.R5ComboBox.Text = "-"
        Me.R5ComboBox.ValuesToDiscard = Nothing
        Me.R5ComboBox.ValuesToKeep = Nothing
        Me.R5ComboBox.valrevexDisableText = True
        Me.R5ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R5ComboBox.valrevexDpMax = 0
        Me.R5ComboBox.valrevexDpMin = 0
        Me.R5ComboBox.valrevexDpName = "R5"
        Me.R5ComboBox.valrevexGrpIndex = 1
        '
        'R4ComboBox
        '
        Me.R4ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R4ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R4ComboBox.FormattingEnabled = True
        Me.R4ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R4ComboBox.Location = New System.Drawing.Point(226, 101)
        Me.R4ComboBox.Name = "R4ComboBox"
        Me.R4ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R4ComboBox.TabIndex = 102
        Me.R4ComboBox.Text = "-"
        Me.R4ComboBox.ValuesToDiscard = Nothing
        Me.R4ComboBox.ValuesToKeep = Nothing
        Me.R4ComboBox.valrevexDisableText = True
        Me.R4ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R4ComboBox.valrevexDpMax = 0
        Me.R4ComboBox.valrevexDpMin = 0
        Me.R4ComboBox.valrevexDpName = "R4"
        Me.R4ComboBox.valrevexGrpIndex = 1
        '
        'R3ComboBox
        '
        Me.R3ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R3ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R3ComboBox.FormattingEnabled = True
        Me.R3ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R3ComboBox.Location = New System.Drawing.Point(226, 77)
        Me.R3ComboBox.Name = "R3ComboBox"
        Me.R3ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R3ComboBox.TabIndex = 103
        Me.R3ComboBox.Text = "-"
        Me.R3ComboBox.ValuesToDiscard = Nothing
        Me.R3ComboBox.ValuesToKeep = Nothing
        Me.R3ComboBox.valrevexDisableText = True
        Me.R3ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R3ComboBox.valrevexDpMax = 0
        Me.R3ComboBox.valrevexDpMin = 0
        Me.R3ComboBox.valrevexDpName = "R3"
        Me.R3ComboBox.valrevexGrpIndex = 1
        '
        'R1ComboBox
        '
        Me.R1ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R1ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R1ComboBox.FormattingEnabled = True
        Me.R1ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R1ComboBox.Location = New System.Drawing.Point(226, 29)
        Me.R1ComboBox.Name = "R1ComboBox"
        Me.R1ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R1ComboBox.TabIndex = 104
        Me.R1ComboBox.Text = "-"
        Me.R1ComboBox.ValuesToDiscard = Nothing
        Me.R1ComboBox.ValuesToKeep = Nothing
        Me.R1ComboBox.valrevexDisableText = True
        Me.R1ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R1ComboBox.valrevexDpMax = 0
        Me.R1ComboBox.valrevexDpMin = 0
        Me.R1ComboBox.valrevexDpName = "R1"
        Me.R1ComboBox.valrevexGrpIndex = 1
        '
        'R7ComboBox
        '
        Me.R7ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R7ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R7ComboBox.FormattingEnabled = True
        Me.R7ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R7ComboBox.Location = New System.Drawing.Point(226, 173)
        Me.R7ComboBox.Name = "R7ComboBox"
        Me.R7ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R7ComboBox.TabIndex = 105
        Me.R7ComboBox.Text = "-"
        Me.R7ComboBox.ValuesToDiscard = Nothing
        Me.R7ComboBox.ValuesToKeep = Nothing
        Me.R7ComboBox.valrevexDisableText = True
        Me.R7ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R7ComboBox.valrevexDpMax = 0
        Me.R7ComboBox.valrevexDpMin = 0
        Me.R7ComboBox.valrevexDpName = "R7"
        Me.R7ComboBox.valrevexGrpIndex = 1
        '
        'R8ComboBox
        '
        Me.R8ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R8ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R8ComboBox.FormattingEnabled = True
        Me.R8ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R8ComboBox.Location = New System.Drawing.Point(226, 197)
        Me.R8ComboBox.Name = "R8ComboBox"
        Me.R8ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R8ComboBox.TabIndex = 106
        Me.R8ComboBox.Text = "-"
        Me.R8ComboBox.ValuesToDiscard = Nothing
        Me.R8ComboBox.ValuesToKeep = Nothing
        Me.R8ComboBox.valrevexDisableText = True
        Me.R8ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R8ComboBox.valrevexDpMax = 0
        Me.R8ComboBox.valrevexDpMin = 0
        Me.R8ComboBox.valrevexDpName = "R8"
        Me.R8ComboBox.valrevexGrpIndex = 1
        '
        'R9ComboBox
        '
        Me.R9ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R9ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R9ComboBox.FormattingEnabled = True
        Me.R9ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R9ComboBox.Location = New System.Drawing.Point(226, 221)
        Me.R9ComboBox.Name = "R9ComboBox"
        Me.R9ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R9ComboBox.TabIndex = 107
        Me.R9ComboBox.Text = "-"
        Me.R9ComboBox.ValuesToDiscard = Nothing
        Me.R9ComboBox.ValuesToKeep = Nothing
        Me.R9ComboBox.valrevexDisableText = True
        Me.R9ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R9ComboBox.valrevexDpMax = 0
        Me.R9ComboBox.valrevexDpMin = 0
        Me.R9ComboBox.valrevexDpName = "R9"
        Me.R9ComboBox.valrevexGrpIndex = 1
        '
        'R18ComboBox
        '
        Me.R18ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R18ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R18ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R18ComboBox.FormattingEnabled = True
        Me.R18ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R18ComboBox.Location = New System.Drawing.Point(302, 29)
        Me.R18ComboBox.Name = "R18ComboBox"
        Me.R18ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R18ComboBox.TabIndex = 108
        Me.R18ComboBox.Text = "-"
        Me.R18ComboBox.ValuesToDiscard = Nothing
        Me.R18ComboBox.ValuesToKeep = Nothing
        Me.R18ComboBox.valrevexDisableText = True
        Me.R18ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R18ComboBox.valrevexDpMax = 0
        Me.R18ComboBox.valrevexDpMin = 0
        Me.R18ComboBox.valrevexDpName = "R18"
        Me.R18ComboBox.valrevexGrpIndex = 1
        '
        'R17ComboBox
        '
        Me.R17ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R17ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R17ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R17ComboBox.FormattingEnabled = True
        Me.R17ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R17ComboBox.Location = New System.Drawing.Point(302, 53)
        Me.R17ComboBox.Name = "R17ComboBox"
        Me.R17ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R17ComboBox.TabIndex = 109
        Me.R17ComboBox.Text = "-"
        Me.R17ComboBox.ValuesToDiscard = Nothing
        Me.R17ComboBox.ValuesToKeep = Nothing
        Me.R17ComboBox.valrevexDisableText = True
        Me.R17ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R17ComboBox.valrevexDpMax = 0
        Me.R17ComboBox.valrevexDpMin = 0
        Me.R17ComboBox.valrevexDpName = "R17"
        Me.R17ComboBox.valrevexGrpIndex = 1
        '
        'R16ComboBox
        '
        Me.R16ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R16ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R16ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R16ComboBox.FormattingEnabled = True
        Me.R16ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R16ComboBox.Location = New System.Drawing.Point(302, 77)
        Me.R16ComboBox.Name = "R16ComboBox"
        Me.R16ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R16ComboBox.TabIndex = 110
        Me.R16ComboBox.Text = "-"
        Me.R16ComboBox.ValuesToDiscard = Nothing
        Me.R16ComboBox.ValuesToKeep = Nothing
        Me.R16ComboBox.valrevexDisableText = True
        Me.R16ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R16ComboBox.valrevexDpMax = 0
        Me.R16ComboBox.valrevexDpMin = 0
        Me.R16ComboBox.valrevexDpName = "R16"
        Me.R16ComboBox.valrevexGrpIndex = 1
        '
        'R15ComboBox
        '
        Me.R15ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R15ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R15ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R15ComboBox.FormattingEnabled = True
        Me.R15ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R15ComboBox.Location = New System.Drawing.Point(302, 101)
        Me.R15ComboBox.Name = "R15ComboBox"
        Me.R15ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R15ComboBox.TabIndex = 111
        Me.R15ComboBox.Text = "-"
        Me.R15ComboBox.ValuesToDiscard = Nothing
        Me.R15ComboBox.ValuesToKeep = Nothing
        Me.R15ComboBox.valrevexDisableText = True
        Me.R15ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R15ComboBox.valrevexDpMax = 0
        Me.R15ComboBox.valrevexDpMin = 0
        Me.R15ComboBox.valrevexDpName = "R15"
        Me.R15ComboBox.valrevexGrpIndex = 1
        '
        'R14ComboBox
        '
        Me.R14ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R14ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R14ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R14ComboBox.FormattingEnabled = True
        Me.R14ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R14ComboBox.Location = New System.Drawing.Point(302, 125)
        Me.R14ComboBox.Name = "R14ComboBox"
        Me.R14ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R14ComboBox.TabIndex = 112
        Me.R14ComboBox.Text = "-"
        Me.R14ComboBox.ValuesToDiscard = Nothing
        Me.R14ComboBox.ValuesToKeep = Nothing
        Me.R14ComboBox.valrevexDisableText = True
        Me.R14ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R14ComboBox.valrevexDpMax = 0
        Me.R14ComboBox.valrevexDpMin = 0
        Me.R14ComboBox.valrevexDpName = "R14"
        Me.R14ComboBox.valrevexGrpIndex = 1
        '
        'R13ComboBox
        '
        Me.R13ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R13ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R13ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R13ComboBox.FormattingEnabled = True
        Me.R13ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R13ComboBox.Location = New System.Drawing.Point(302, 149)
        Me.R13ComboBox.Name = "R13ComboBox"
        Me.R13ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R13ComboBox.TabIndex = 113
        Me.R13ComboBox.Text = "-"
        Me.R13ComboBox.ValuesToDiscard = Nothing
        Me.R13ComboBox.ValuesToKeep = Nothing
        Me.R13ComboBox.valrevexDisableText = True
        Me.R13ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R13ComboBox.valrevexDpMax = 0
        Me.R13ComboBox.valrevexDpMin = 0
        Me.R13ComboBox.valrevexDpName = "R13"
        Me.R13ComboBox.valrevexGrpIndex = 1
        '
        'R12ComboBox
        '
        Me.R12ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R12ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R12ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R12ComboBox.FormattingEnabled = True
        Me.R12ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R12ComboBox.Location = New System.Drawing.Point(302, 173)
        Me.R12ComboBox.Name = "R12ComboBox"
        Me.R12ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R12ComboBox.TabIndex = 114
        Me.R12ComboBox.Text = "-"
        Me.R12ComboBox.ValuesToDiscard = Nothing
        Me.R12ComboBox.ValuesToKeep = Nothing
        Me.R12ComboBox.valrevexDisableText = True
        Me.R12ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R12ComboBox.valrevexDpMax = 0
        Me.R12ComboBox.valrevexDpMin = 0
        Me.R12ComboBox.valrevexDpName = "R12"
        Me.R12ComboBox.valrevexGrpIndex = 1
        '
        'R11ComboBox
        '
        Me.R11ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R11ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R11ComboBox.FormattingEnabled = True
        Me.R11ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R11ComboBox.Location = New System.Drawing.Point(302, 197)
        Me.R11ComboBox.Name = "R11ComboBox"
        Me.R11ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R11ComboBox.TabIndex = 115
        Me.R11ComboBox.Text = "-"
        Me.R11ComboBox.ValuesToDiscard = Nothing
        Me.R11ComboBox.ValuesToKeep = Nothing
        Me.R11ComboBox.valrevexDisableText = True
        Me.R11ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R11ComboBox.valrevexDpMax = 0
        Me.R11ComboBox.valrevexDpMin = 0
        Me.R11ComboBox.valrevexDpName = "R11"
        Me.R11ComboBox.valrevexGrpIndex = 1
        '
        'R10ComboBox
        '
        Me.R10ComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.R10ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.R10ComboBox.ForeColor = System.Drawing.Color.Black
        Me.R10ComboBox.FormattingEnabled = True
        Me.R10ComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.R10ComboBox.Location = New System.Drawing.Point(302, 221)
        Me.R10ComboBox.Name = "R10ComboBox"
        Me.R10ComboBox.Size = New System.Drawing.Size(39, 21)
        Me.R10ComboBox.TabIndex = 116
        Me.R10ComboBox.Text = "-"
        Me.R10ComboBox.ValuesToDiscard = Nothing
        Me.R10ComboBox.ValuesToKeep = Nothing
        Me.R10ComboBox.valrevexDisableText = True
        Me.R10ComboBox.valrevexDpAdditionalValue = Nothing
        Me.R10ComboBox.valrevexDpMax = 0
        Me.R10ComboBox.valrevexDpMin = 0
        Me.R10ComboBox.valrevexDpName = "R10"
        Me.R10ComboBox.valrevexGrpIndex = 1
        '
        'OverheadUseComboBox
        '
        Me.OverheadUseComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.OverheadUseComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OverheadUseComboBox.ForeColor = System.Drawing.Color.Black
        Me.OverheadUseComboBox.FormattingEnabled = True
        Me.OverheadUseComboBox.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.OverheadUseComboBox.Location = New System.Drawing.Point(93, 3)
        Me.OverheadUseComboBox.Name = "OverheadUseComboBox"
        Me.OverheadUseComboBox.Size = New System.Drawing.Size(248, 21)
        Me.OverheadUseComboBox.TabIndex = 117
        Me.OverheadUseComboBox.ValuesToDiscard = Nothing
        Me.OverheadUseComboBox.ValuesToKeep = Nothing
        Me.OverheadUseComboBox.valrevexDisableText = False
        Me.OverheadUseComboBox.valrevexDpAdditionalValue = Nothing
        Me.OverheadUseComboBox.valrevexDpMax = 0
        Me.OverheadUseComboBox.valrevexDpMin = 0
        Me.OverheadUseComboBox.valrevexDpName = "Overhead Use"
        Me.OverheadUseComboBox.valrevexGrpIndex = 1
        Me.OverheadUseComboBox.Visible = False
        '
        'OverheadUseSonetCB
        '
        Me.OverheadUseSonetCB.BackColor = System.Drawing.SystemColors.Window
        Me.OverheadUseSonetCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OverheadUseSonetCB.ForeColor = System.Drawing.Color.Black
        Me.OverheadUseSonetCB.FormattingEnabled = True
        Me.OverheadUseSonetCB.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.OverheadUseSonetCB.Location = New System.Drawing.Point(93, 3)
        Me.OverheadUseSonetCB.Name = "OverheadUseSonetCB"
        Me.OverheadUseSonetCB.Size = New System.Drawing.Size(248, 21)
        Me.OverheadUseSonetCB.TabIndex = 118
        Me.OverheadUseSonetCB.ValuesToDiscard = Nothing
        Me.OverheadUseSonetCB.ValuesToKeep = Nothing
        Me.OverheadUseSonetCB.valrevexDisableText = False
        Me.OverheadUseSonetCB.valrevexDpAdditionalValue = Nothing
        Me.OverheadUseSonetCB.valrevexDpMax = 0
        Me.OverheadUseSonetCB.valrevexDpMin = 0
        Me.OverheadUseSonetCB.valrevexDpName = "Sonet Overhead Use"
        Me.OverheadUseSonetCB.valrevexGrpIndex = 1
        '
        'OverheadUseSDHCB
        '
        Me.OverheadUseSDHCB.BackColor = System.Drawing.SystemColors.Window
        Me.OverheadUseSDHCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OverheadUseSDHCB.ForeColor = System.Drawing.Color.Black
        Me.OverheadUseSDHCB.FormattingEnabled = True
        Me.OverheadUseSDHCB.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.OverheadUseSDHCB.Location = New System.Drawing.Point(93, 3)
        Me.OverheadUseSDHCB.Name = "OverheadUseSDHCB"
        Me.OverheadUseSDHCB.Size = New System.Drawing.Size(248, 21)
        Me.OverheadUseSDHCB.TabIndex = 119
        Me.OverheadUseSDHCB.ValuesToDiscard = Nothing
        Me.OverheadUseSDHCB.ValuesToKeep = Nothing
        Me.OverheadUseSDHCB.valrevexDisableText = False
        Me.OverheadUseSDHCB.valrevexDpAdditionalValue = Nothing
        Me.OverheadUseSDHCB.valrevexDpMax = 0
        Me.OverheadUseSDHCB.valrevexDpMin = 0
        Me.OverheadUseSDHCB.valrevexDpName = "SDH Overhead Use"
        Me.OverheadUseSDHCB.valrevexGrpIndex = 1
        Me.OverheadUseSDHCB.Visible = False
        '
        'valrevexOverheadAllocS
        '
        Me.Controls.Add(Me.OverheadUseSDHCB)
        Me.Controls.Add(Me.OverheadUseSonetCB)
        Me.Controls.Add(Me.OverheadUseComboBox)
        Me.Controls.Add(Me.R10ComboBox)
        Me.Controls.Add(Me.R11ComboBox)
        Me.Controls.Add(Me.R12ComboBox)
        Me.Controls.Add(Me.R13ComboBox)
        Me.Controls.Add(Me.R14ComboBox)
        Me.Controls.Add(Me.R15ComboBox)
        Me.Controls.Add(Me.R16ComboBox)
        Me.Controls.Add(Me.R17ComboBox)
        Me.Controls.Add(Me.R18ComboBox)
        Me.Controls.Add(Me.R9ComboBox)
        Me.Controls.Add(Me.R8ComboBox)
        Me.Controls.Add(Me.R7ComboBox)
        Me.Controls.Add(Me.R1ComboBox)
        Me.Controls.Add(Me.R3ComboBox)
        Me.Controls.Add(Me.R4ComboBox)
        Me.Controls.Add(Me.R5ComboBox)
        Me.Controls.Add(Me.R6ComboBox)
        Me.Controls.Add(Me.R2ComboBox)
        Me.Controls.Add(Me.DCC4ComboBox)
        Me.Controls.Add(Me.DCC5ComboBox)
        Me.Controls.Add(Me.DCC6ComboBox)
        Me.Controls.Add(Me.DCC7ComboBox)
        Me.Controls.Add(Me.DCC8ComboBox)
        Me.Controls.Add(Me.E2ComboBox)
        Me.Controls.Add(Me.E1ComboBox)
        Me.Controls.Add(Me.DCC12ComboBox)
        Me.Controls.Add(Me.DCC11ComboBox)
        Me.Controls.Add(Me.DCC10ComboBox)
        Me.Controls.Add(Me.DCC9ComboBox)
        Me.Controls.Add(Me.DCC3ComboBox)
        Me.Controls.Add(Me.DCC2ComboBox)
        Me.Controls.Add(Me.DCC1ComboBox)
        Me.Controls.Add(Me.lblR18)
        Me.Controls.Add(Me.lblR17)
        Me.Controls.Add(Me.lblR16)
        Me.Controls.Add(Me.lblR15)
        Me.Controls.Add(Me.lblR14)
        Me.Controls.Add(Me.lblR13)
        Me.Controls.Add(Me.lblR12)
        Me.Controls.Add(Me.lblR11)
        Me.Controls.Add(Me.lblR10)
        Me.Controls.Add(Me.lblR9)
        Me.Controls.Add(Me.lblR8)
        Me.Controls.Add(Me.lblR7)
        Me.Controls.Add(Me.lblR6)
        Me.Controls.Add(Me.lblR5)
        Me.Controls.Add(Me.lblR4)
        Me.Controls.Add(Me.lblR3)
        Me.Controls.Add(Me.lblR2)
        Me.Controls.Add(Me.lblR1)
        Me.Controls.Add(Me.lblDCC12)
        Me.Controls.Add(Me.lblDCC11)
        Me.Controls.Add(Me.lblDCC10)
        Me.Controls.Add(Me.lblDCC9)
        Me.Controls.Add(Me.lblDCC8)
        Me.Controls.Add(Me.lblE2)
        Me.Controls.Add(Me.lblE1)
        Me.Controls.Add(Me.lblDCC7)
        Me.Controls.Add(Me.lblDCC6)
        Me.Controls.Add(Me.lblDCC5)
        Me.Controls.Add(Me.lblDCC4)
        Me.Controls.Add(Me.lblDCC3)
        Me.Controls.Add(Me.lblDCC2)
        Me.Controls.Add(Me.lblDCC1)
        Me.Controls.Add(Me.lblOverheadUse)
        Me.Name = "valrevexOverheadAllocS"
        Me.Size = New System.Drawing.Size(351, 257)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDCC1 As System.Windows.Forms.Label
    Friend WithEvents lblDCC2 As System.Windows.Forms.Label
    Friend WithEvents lblDCC3 As System.Windows.Forms.Label
    Friend WithEvents lblDCC6 As System.Windows.Forms.Label
    Friend WithEvents lblDCC5 As System.Windows.Forms.Label
    Friend WithEvents lblDCC4 As System.Windows.Forms.Label
    Friend WithEvents lblDCC7 As System.Windows.Forms.Label
    Friend WithEvents lblDCC12 As System.Windows.Forms.Label
    Friend WithEvents lblDCC11 As System.Windows.Forms.Label
    Friend WithEvents lblDCC10 As System.Windows.Forms.Label
    Friend WithEvents lblDCC9 As System.Windows.Forms.Label
    Friend WithEvents lblDCC8 As System.Windows.Forms.Label
    Friend WithEvents lblE2 As System.Windows.Forms.Label
    Friend WithEvents lblE1 As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents lblR7 As System.Windows.Forms.Label
    Friend WithEvents lblR6 As System.Windows.Forms.Label
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblR9 As System.Windows.Forms.Label
    Friend WithEvents lblR8 As System.Windows.Forms.Label
    Friend WithEvents lblR18 As System.Windows.Forms.Label
    Friend WithEvents lblR17 As System.Windows.Forms.Label
    Friend WithEvents lblR16 As System.Windows.Forms.Label
    Friend WithEvents lblR15 As System.Windows.Forms.Label
    Friend WithEvents lblR14 As System.Windows.Forms.Label
    Friend WithEvents lblR13 As System.Windows.Forms.Label
    Friend WithEvents lblR12 As System.Windows.Forms.Label
    Friend WithEvents lblR11 As System.Windows.Forms.Label
    Friend WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents DCC1ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC2ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC3ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC9ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC10ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC11ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC12ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents E1ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents E2ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC8ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC7ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC6ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC5ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents DCC4ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R2ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R6ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R5ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R4ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R3ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R1ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R7ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R8ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R9ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R18ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R17ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R16ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R15ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R14ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R13ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R12ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R11ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents R10ComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents OverheadUseComboBox As VALREVEX.valrevexComboBox
    Friend WithEvents OverheadUseSonetCB As VALREVEX.valrevexComboBox
    Friend WithEvents OverheadUseSDHCB As VALREVEX.valrevexComboBox
    Friend WithEvents lblOverheadUse As System.Windows.Forms.Label
End Class
