Partial Class valrevexGbeIntruder
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmClrMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClearCountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmClrMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClearCountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmClrMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmCountMenu
        '
        Me.cmClrMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearCountToolStripMenuItem})
        Me.cmClrMenu.Name = "cmCountMenu"
        Me.cmClrMenu.Size = New System.Drawing.Size(171, 48)
        '
        'ClearCountToolStripMenuItem
        '
        Me.ClearCountToolStripMenuItem.Name = "ClearCountToolStripMenuItem"
        Me.ClearCountToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ClearCountToolStripMenuItem.Text = "Ack Intruder MAC"
        '
        'valrevexGbeIntruder
        '
        Me.Name = "valrevexGbeIntruder"
        Me.Size = New System.Drawing.Size(114, 168)
        Me.cmClrMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
