Imports ValrevexObjects

Partial Class CBWPort

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            RemoveHandler CbwCombo.TextChanged, AddressOf CbwCombo_TextChanged
            If Not m_SpeMenu Is Nothing Then
                m_SpeMenu.Dispose()
                m_SpeMenu = Nothing
            End If
            If Not m_SlotMenu Is Nothing Then
                m_SlotMenu.Dispose()
                m_SlotMenu = Nothing
            End If
            If Not m_VtMenu Is Nothing Then
                m_VtMenu.Dispose()
                m_VtMenu = Nothing
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
                components = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CbwCombo As VALREVEX.valrevexComboBox
    Friend WithEvents PortVT As Global.VALREVEX.valrevexVtPort
    Friend WithEvents PortSlot As Global.VALREVEX.valrevexSlots
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortVT = New Global.VALREVEX.valrevexVtPort()
        Me.PortSlot = New Global.VALREVEX.valrevexSlots()
        Me.CbwCombo = New VALREVEX.valrevexComboBox()
        Me.SuspendLayout()
        '
        'PortVT
        '
        Me.PortVT.BackColor = System.Drawing.SystemColors.Control
        Me.PortVT.BlockMode = False
        Me.PortVT.CbwMode = CbwModes.None
        Me.PortVT.ColumnHeight = 420
        Me.PortVT.ConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.ENABLED
        Me.PortVT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortVT.ItemHeight = 15
        Me.PortVT.Location = New System.Drawing.Point(0, 23)
        Me.PortVT.Name = "PortVT"
        Me.PortVT.NumberOfRows = 28
        Me.PortVT.ParentInfo = Nothing
        Me.PortVT.Size = New System.Drawing.Size(46, 421)
        Me.PortVT.TabIndex = 2
        Me.PortVT.TabStop = False
        Me.PortVT.Text = "-"
        Me.PortVT.valrevexPortIndex = 0
        Me.PortVT.VtOnSlot1Set = False
        '
        'PortSlot
        '
        Me.PortSlot.BackColor = System.Drawing.SystemColors.Control
        Me.PortSlot.BlockMode = True
        Me.PortSlot.CbwMode = CbwModes.None
        Me.PortSlot.ColumnHeight = 420
        Me.PortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot.ItemHeight = 15
        Me.PortSlot.Location = New System.Drawing.Point(0, 23)
        Me.PortSlot.Name = "PortSlot"
        Me.PortSlot.NumberOfRows = 28
        Me.PortSlot.ParentInfo = Nothing
        Me.PortSlot.Size = New System.Drawing.Size(95, 421)
        Me.PortSlot.TabIndex = 3
        Me.PortSlot.TabStop = False
        Me.PortSlot.Text = "-"
        Me.PortSlot.valrevexPortIndex = 0
        '
        'CbwCombo
        '
        Me.CbwCombo.BackColor = System.Drawing.SystemColors.Window
        Me.CbwCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CbwCombo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CbwCombo.ForeColor = System.Drawing.Color.Black
        Me.CbwCombo.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.CbwCombo.Location = New System.Drawing.Point(0, 0)
        Me.CbwCombo.MaxDropDownItems = 10
        Me.CbwCombo.Name = "CbwCombo"
        Me.CbwCombo.Size = New System.Drawing.Size(95, 21)
        Me.CbwCombo.TabIndex = 1
        Me.CbwCombo.valrevexDisableText = False
        Me.CbwCombo.valrevexDpAdditionalValue = Nothing
        Me.CbwCombo.valrevexDpMax = 0
        Me.CbwCombo.valrevexDpMin = 0
        Me.CbwCombo.valrevexDpName = Nothing
        '
        'CBWPort
        '
        Me.Controls.Add(Me.PortSlot)
        Me.Controls.Add(Me.CbwCombo)
        Me.Controls.Add(Me.PortVT)
        Me.Name = "CBWPort"
        Me.Size = New System.Drawing.Size(95, 446)
        Me.ResumeLayout(False)

    End Sub

End Class
