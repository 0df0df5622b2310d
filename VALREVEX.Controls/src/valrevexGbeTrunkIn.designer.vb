Partial Class valrevexGbeTrunkIn
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (ContextMenu1 Is Nothing) Then
                ContextMenu1.Dispose()
                ContextMenu1 = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlTrunk1 As System.Windows.Forms.Panel
    Friend WithEvents lblPTrunk1 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Total1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectTo As System.Windows.Forms.MenuItem
    Friend WithEvents ClearAll As System.Windows.Forms.MenuItem
    Friend WithEvents Pvid1 As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTrunk1 = New System.Windows.Forms.Panel
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.ClearSlot = New System.Windows.Forms.MenuItem
        Me.ConnectTo = New System.Windows.Forms.MenuItem
        Me.Pvid1 = New System.Windows.Forms.MenuItem
        Me.ClearAll = New System.Windows.Forms.MenuItem
        Me.lblPTrunk1 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.Total1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pnlTrunk1
        '
        Me.pnlTrunk1.AutoScroll = True
        Me.pnlTrunk1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTrunk1.Location = New System.Drawing.Point(78, 24)
        Me.pnlTrunk1.Name = "pnlTrunk1"
        Me.pnlTrunk1.Size = New System.Drawing.Size(78, 146)
        Me.pnlTrunk1.TabIndex = 205
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearSlot, Me.ConnectTo, Me.ClearAll})
        '
        'ClearSlot
        '
        Me.ClearSlot.Index = 0
        Me.ClearSlot.Text = "Clear Slot"
        '
        'ConnectTo
        '
        Me.ConnectTo.Index = 1
        Me.ConnectTo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Pvid1})
        Me.ConnectTo.Text = "Connect To"
        '
        'Pvid1
        '
        Me.Pvid1.Index = 0
        Me.Pvid1.Text = "PVID #1"
        '
        'ClearAll
        '
        Me.ClearAll.Index = 2
        Me.ClearAll.Text = "Clear All"
        '
        'lblPTrunk1
        '
        Me.lblPTrunk1.Location = New System.Drawing.Point(78, 6)
        Me.lblPTrunk1.Name = "lblPTrunk1"
        Me.lblPTrunk1.Size = New System.Drawing.Size(78, 18)
        Me.lblPTrunk1.TabIndex = 200
        Me.lblPTrunk1.Text = "D-PVLAN #"
        Me.lblPTrunk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(4, 174)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(74, 18)
        Me.lblTotal.TabIndex = 202
        Me.lblTotal.Text = "Total PVLANs"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total1
        '
        Me.Total1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Total1.Location = New System.Drawing.Point(78, 174)
        Me.Total1.Name = "Total1"
        Me.Total1.Size = New System.Drawing.Size(78, 18)
        Me.Total1.TabIndex = 203
        Me.Total1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeTrunkIn
        '
        Me.Controls.Add(Me.Total1)
        Me.Controls.Add(Me.lblPTrunk1)
        Me.Controls.Add(Me.pnlTrunk1)
        Me.Controls.Add(Me.lblTotal)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeTrunkIn"
        Me.Size = New System.Drawing.Size(164, 200)
        Me.ResumeLayout(False)

    End Sub

End Class
