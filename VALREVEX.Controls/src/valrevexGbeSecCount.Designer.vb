Partial Class valrevexGbeSecCount
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmCountMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClearCountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmCountMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClearCountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmCountMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmCountMenu
        '
        Me.cmCountMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearCountToolStripMenuItem})
        Me.cmCountMenu.Name = "cmCountMenu"
        Me.cmCountMenu.Size = New System.Drawing.Size(153, 48)
        '
        'ClearCountToolStripMenuItem
        '
        Me.ClearCountToolStripMenuItem.Name = "ClearCountToolStripMenuItem"
        Me.ClearCountToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearCountToolStripMenuItem.Text = "Clear Count"
        '
        'valrevexGbeSecCount
        '
        Me.Name = "valrevexGbeSecCount"
        Me.Size = New System.Drawing.Size(76, 168)
        Me.cmCountMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
