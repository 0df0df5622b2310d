<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexGbeEType
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    Friend WithEvents lblEType As System.Windows.Forms.Label
    Friend WithEvents EtherType As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblEType = New System.Windows.Forms.Label
        Me.EtherType = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblEType
        '
        Me.lblEType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEType.Location = New System.Drawing.Point(0, 2)
        Me.lblEType.Name = "lblEType"
        Me.lblEType.Size = New System.Drawing.Size(190, 21)
        Me.lblEType.TabIndex = 100
        Me.lblEType.Text = "and apply Priority 7 to EtherType"
        Me.lblEType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtherType
        '
        Me.EtherType.Location = New System.Drawing.Point(196, 2)
        Me.EtherType.Name = "EtherType"
        Me.EtherType.Size = New System.Drawing.Size(117, 21)
        Me.EtherType.TabIndex = 1
        '
        'valrevexGbeEType
        '
        Me.Controls.Add(Me.EtherType)
        Me.Controls.Add(Me.lblEType)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeEType"
        Me.Size = New System.Drawing.Size(313, 25)
        Me.ResumeLayout(False)

    End Sub

End Class
