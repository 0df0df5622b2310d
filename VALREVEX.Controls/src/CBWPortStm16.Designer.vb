#Region "Partial Class CBWPortStm16 - Designer"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CBWPortStm16
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.PortSlot = New valrevexSlotStm16()
        Me.PortTu = New valrevexTuPortStm16()
        Me.CbwCombo = New valrevexComboBox()
        Me.SuspendLayout()
        '
        'PortSlot
        '
        Me.PortSlot.BlockMode = True
        Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_None
        Me.PortSlot.ColumnHeight = 336
        Me.PortSlot.ItemHeight = 14
        Me.PortSlot.Location = New System.Drawing.Point(0, 23)
        Me.PortSlot.Name = "PortSlot"
        Me.PortSlot.NumberOfRows = 24
        Me.PortSlot.NumberOfSlots = CType(0, Short)
        Me.PortSlot.ParentInfo = Nothing
        Me.PortSlot.RowsDifferInHeight = True
        Me.PortSlot.Size = New System.Drawing.Size(95, 337)
        Me.PortSlot.TabIndex = 6
        Me.PortSlot.TabStop = False
        Me.PortSlot.Text = "-"
        Me.PortSlot.valrevexPortIndex = 0
        '
        'PortTu
        '
        Me.PortTu.BlockMode = False
        Me.PortTu.CbwMode = CbwModesSdh.CbwMode_None
        Me.PortTu.ColumnHeight = 336
        Me.PortTu.ConfigTab = valrevexTuPortStm16.ConfigTabs.Connection
        Me.PortTu.ItemHeight = 16
        Me.PortTu.Location = New System.Drawing.Point(0, 23)
        Me.PortTu.Name = "PortTu"
        Me.PortTu.NumberOfRows = 21
        Me.PortTu.ParentInfo = Nothing
        Me.PortTu.Size = New System.Drawing.Size(46, 337)
        Me.PortTu.TabIndex = 5
        Me.PortTu.Text = "-"
        Me.PortTu.TuOnSlot1Set = False
        Me.PortTu.valrevexPortIndex = 0
        '
        'CbwCombo
        '
        Me.CbwCombo.BackColor = System.Drawing.SystemColors.Window
        Me.CbwCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CbwCombo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CbwCombo.ForeColor = System.Drawing.Color.Black
        Me.CbwCombo.FormatToType = valrevexComboBox.FormatType.None
        Me.CbwCombo.Location = New System.Drawing.Point(0, 0)
        Me.CbwCombo.MaxDropDownItems = 10
        Me.CbwCombo.Name = "CbwCombo"
        Me.CbwCombo.Size = New System.Drawing.Size(95, 21)
        Me.CbwCombo.TabIndex = 4
        Me.CbwCombo.valrevexDisableText = False
        Me.CbwCombo.valrevexDpAdditionalValue = Nothing
        Me.CbwCombo.valrevexDpMax = CType(0, Short)
        Me.CbwCombo.valrevexDpMin = CType(0, Short)
        Me.CbwCombo.valrevexDpName = Nothing
        '
        'CBWPortStm16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PortSlot)
        Me.Controls.Add(Me.PortTu)
        Me.Controls.Add(Me.CbwCombo)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "CBWPortStm16"
        Me.Size = New System.Drawing.Size(95, 365)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CbwCombo As valrevexComboBox
    Friend WithEvents PortTu As valrevexTuPortStm16
    Friend WithEvents PortSlot As valrevexSlotStm16
End Class

#End Region
