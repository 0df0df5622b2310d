Partial Class valrevexCrossConnectOld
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

    Friend WithEvents PortColumn As GridColumn
    Friend WithEvents PortModeComboBox As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortModeComboBox = New System.Windows.Forms.ComboBox
        Me.PortColumn = New GridColumn
        Me.SuspendLayout()
        '
        'PortModeComboBox
        '
        Me.PortModeComboBox.Location = New System.Drawing.Point(1, 1)
        Me.PortModeComboBox.Name = "PortModeComboBox"
        Me.PortModeComboBox.Size = New System.Drawing.Size(135, 21)
        Me.PortModeComboBox.TabIndex = 1
        '
        'PortColumn
        '
        Me.PortColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortColumn.BlockMode = True
        Me.PortColumn.EnableCustomColors = True
        Me.PortColumn.ItemHeight = 12
        Me.PortColumn.Location = New System.Drawing.Point(1, 23)
        Me.PortColumn.Name = "PortColumn"
        Me.PortColumn.NumberOfRows = 24
        Me.PortColumn.Size = New System.Drawing.Size(135, 289)
        Me.PortColumn.TabIndex = 0
        Me.PortColumn.TabStop = False
        Me.PortColumn.Text = "-"
        '
        'valrevexCrossConnectOld
        '
        Me.Controls.Add(Me.PortModeComboBox)
        Me.Controls.Add(Me.PortColumn)
        Me.Name = "valrevexCrossConnect"
        Me.Size = New System.Drawing.Size(137, 381)
        Me.ResumeLayout(False)

    End Sub

End Class
