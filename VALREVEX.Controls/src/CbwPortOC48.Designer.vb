Imports VALREVEX.VALREVEX.valrevexSlotsOC48
Partial Public Class CBWPortOc48
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (m_SpeMenu Is Nothing) Then
                m_SpeMenu.Dispose()
                m_SpeMenu = Nothing
            End If

            If Not (m_SlotMenu Is Nothing) Then
                m_SlotMenu.Dispose()
                m_SlotMenu = Nothing
            End If

            If Not (m_VtMenu Is Nothing) Then
                m_VtMenu.Dispose()
                m_VtMenu = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CbwCombo As valrevexComboBox
    Friend WithEvents PortSlot As Global.VALREVEX.valrevexSlotsOC48
    Friend WithEvents PortVT As Global.VALREVEX.valrevexVtPortOC48
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        CbwCombo = New VALREVEX.valrevexComboBox()
        Me.PortSlot = New Global.VALREVEX.valrevexSlotsOC48()
        Me.PortVT = New Global.VALREVEX.valrevexVtPortOC48()
        Me.SuspendLayout()
        '
        'CbwCombo
        '
        CbwCombo.BackColor = System.Drawing.SystemColors.Window
        CbwCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CbwCombo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        CbwCombo.ForeColor = System.Drawing.Color.Black
        CbwCombo.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        CbwCombo.Location = New System.Drawing.Point(0, 0)
        CbwCombo.MaxDropDownItems = 10
        CbwCombo.Name = "CbwCombo"
        CbwCombo.Size = New System.Drawing.Size(95, 21)
        CbwCombo.TabIndex = 1
        CbwCombo.valrevexDisableText = False
        CbwCombo.valrevexDpAdditionalValue = Nothing
        CbwCombo.valrevexDpMax = 0
        CbwCombo.valrevexDpMin = 0
        CbwCombo.valrevexDpName = Nothing
        '
        'PortSlot
        '
        Me.PortSlot.BackColor = System.Drawing.SystemColors.Control
        Me.PortSlot.BlockMode = True
        Me.PortSlot.CbwMode = CbwModes.CbwPortA
        Me.PortSlot.ColumnHeight = 504
        Me.PortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot.ItemHeight = 21
        Me.PortSlot.Location = New System.Drawing.Point(0, 23)
        Me.PortSlot.Name = "PortSlot"
        Me.PortSlot.NumberOfRows = 24
        Me.PortSlot.NumberOfSlots = 0
        Me.PortSlot.ParentInfo = Nothing
        Me.PortSlot.RowsDifferInHeight = True
        Me.PortSlot.Size = New System.Drawing.Size(95, 505)
        Me.PortSlot.TabIndex = 2
        Me.PortSlot.TabStop = False
        Me.PortSlot.Text = "-"
        Me.PortSlot.valrevexGrpIndex = 2
        Me.PortSlot.valrevexPortIndex = 0
        '
        'PortVT
        '
        Me.PortVT.BackColor = System.Drawing.SystemColors.Control
        Me.PortVT.BlockMode = False
        Me.PortVT.CbwMode = CbwModes.CbwPortA
        Me.PortVT.ColumnHeight = 504
        Me.PortVT.ConfigTab = Global.VALREVEX.valrevexVtPortOC48.ConfigTabs.ConfigTabB
        Me.PortVT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVT.ItemHeight = 18
        Me.PortVT.Location = New System.Drawing.Point(0, 23)
        Me.PortVT.Name = "PortVT"
        Me.PortVT.NumberOfRows = 28
        Me.PortVT.ParentInfo = Nothing
        Me.PortVT.Size = New System.Drawing.Size(46, 505)
        Me.PortVT.TabIndex = 3
        Me.PortVT.TabStop = False
        Me.PortVT.Text = "-"
        Me.PortVT.valrevexPortIndex = 0
        Me.PortVT.VtOnSlot1Set = False
        '
        'CBWPortOc48
        '
        Me.Controls.Add(Me.CbwCombo)
        Me.Controls.Add(Me.PortSlot)
        Me.Controls.Add(Me.PortVT)
        Me.Name = "CBWPortOc48"
        Me.Size = New System.Drawing.Size(95, 528)
        Me.ResumeLayout(False)

    End Sub

End Class
