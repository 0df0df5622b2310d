Partial Class valrevexCrossConnect
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If

            If Not (m_BulkMenu Is Nothing) Then
                m_BulkMenu.Dispose()
                m_BulkMenu = Nothing
            End If

            If Not (m_ChannelMenu Is Nothing) Then
                m_ChannelMenu.Dispose()
                m_ChannelMenu = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PortColumn As GridColumn
    Friend WithEvents NmsOnOpticEnabled As CheckBoxColored
    Friend WithEvents PortModeComboBox As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortModeComboBox = New System.Windows.Forms.ComboBox()
        Me.NmsOnOpticEnabled = New CheckBoxColored()
        Me.PortColumn = New GridColumn()
        Me.SuspendLayout()
        '
        'PortModeComboBox
        '
        Me.PortModeComboBox.Location = New System.Drawing.Point(1, 1)
        Me.PortModeComboBox.Name = "PortModeComboBox"
        Me.PortModeComboBox.Size = New System.Drawing.Size(135, 21)
        Me.PortModeComboBox.TabIndex = 1
        '
        'NmsOnOpticEnabled
        '
        Me.NmsOnOpticEnabled.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NmsOnOpticEnabled.BackColor = System.Drawing.SystemColors.Control
        Me.NmsOnOpticEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NmsOnOpticEnabled.CheckBoxColor = System.Drawing.Color.White
        Me.NmsOnOpticEnabled.CustomBackColor = System.Drawing.SystemColors.Control
        Me.NmsOnOpticEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmsOnOpticEnabled.Location = New System.Drawing.Point(26, 379)
        Me.NmsOnOpticEnabled.Name = "NmsOnOpticEnabled"
        Me.NmsOnOpticEnabled.Size = New System.Drawing.Size(89, 20)
        Me.NmsOnOpticEnabled.TabIndex = 5
        Me.NmsOnOpticEnabled.Text = "NMS Enable"
        Me.NmsOnOpticEnabled.UseVisualStyleBackColor = False
        Me.NmsOnOpticEnabled.Visible = False
        '
        'PortColumn
        '
        Me.PortColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortColumn.BlockMode = True
        Me.PortColumn.EnableCustomColors = True
        Me.PortColumn.ItemHeight = 12
        Me.PortColumn.Location = New System.Drawing.Point(1, 23)
        Me.PortColumn.Name = "PortColumn"
        Me.PortColumn.NumberOfRows = Global.VALREVEX.VALREVEX.valrevexCrossConnect.NumOfRowsT1
        Me.PortColumn.Size = New System.Drawing.Size(135, 289)
        Me.PortColumn.TabIndex = 0
        Me.PortColumn.TabStop = False
        Me.PortColumn.Text = "-"
        '
        'valrevexCrossConnect
        '
        Me.Controls.Add(Me.NmsOnOpticEnabled)
        Me.Controls.Add(Me.PortModeComboBox)
        Me.Controls.Add(Me.PortColumn)
        Me.Name = "valrevexCrossConnect"
        Me.Size = New System.Drawing.Size(137, 402)
        Me.ResumeLayout(False)

    End Sub
End Class
