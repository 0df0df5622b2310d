Partial Class valrevexGbePriority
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

    Friend WithEvents lblPrioritySrc As System.Windows.Forms.Label
    Friend WithEvents lblPriorityMap As System.Windows.Forms.Label
    Friend WithEvents PrioritySource As System.Windows.Forms.ComboBox
    Friend WithEvents PriorityMap As System.Windows.Forms.ComboBox


    Friend WithEvents DefaultPriority As System.Windows.Forms.ComboBox
    Friend WithEvents DefaultPriority9 As System.Windows.Forms.Label
    Friend WithEvents lblElse As System.Windows.Forms.Label
    Friend WithEvents PrioritySource99 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultPriority As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPrioritySrc = New System.Windows.Forms.Label()
        Me.lblPriorityMap = New System.Windows.Forms.Label()
        Me.lblDefaultPriority = New System.Windows.Forms.Label()
        Me.PrioritySource = New System.Windows.Forms.ComboBox()
        Me.PriorityMap = New System.Windows.Forms.ComboBox()
        Me.DefaultPriority = New System.Windows.Forms.ComboBox()
        Me.DefaultPriority9 = New System.Windows.Forms.Label()
        Me.lblElse = New System.Windows.Forms.Label()
        Me.PrioritySource99 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblPrioritySrc
        '
        Me.lblPrioritySrc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrioritySrc.Location = New System.Drawing.Point(4, 2)
        Me.lblPrioritySrc.Name = "lblPrioritySrc"
        Me.lblPrioritySrc.Size = New System.Drawing.Size(54, 21)
        Me.lblPrioritySrc.TabIndex = 101
        Me.lblPrioritySrc.Text = "Source"
        Me.lblPrioritySrc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPriorityMap
        '
        Me.lblPriorityMap.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriorityMap.Location = New System.Drawing.Point(4, 23)
        Me.lblPriorityMap.Name = "lblPriorityMap"
        Me.lblPriorityMap.Size = New System.Drawing.Size(54, 21)
        Me.lblPriorityMap.TabIndex = 106
        Me.lblPriorityMap.Text = "Mapping"
        Me.lblPriorityMap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDefaultPriority
        '
        Me.lblDefaultPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultPriority.Location = New System.Drawing.Point(282, 2)
        Me.lblDefaultPriority.Name = "lblDefaultPriority"
        Me.lblDefaultPriority.Size = New System.Drawing.Size(92, 21)
        Me.lblDefaultPriority.TabIndex = 107
        Me.lblDefaultPriority.Text = "Default Priority"
        Me.lblDefaultPriority.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrioritySource
        '
        Me.PrioritySource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrioritySource.Location = New System.Drawing.Point(68, 2)
        Me.PrioritySource.Name = "PrioritySource"
        Me.PrioritySource.Size = New System.Drawing.Size(116, 21)
        Me.PrioritySource.TabIndex = 1
        '
        'PriorityMap
        '
        Me.PriorityMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriorityMap.Location = New System.Drawing.Point(68, 23)
        Me.PriorityMap.MaxDropDownItems = 15
        Me.PriorityMap.Name = "PriorityMap"
        Me.PriorityMap.Size = New System.Drawing.Size(116, 21)
        Me.PriorityMap.TabIndex = 2
        '
        'DefaultPriority
        '
        Me.DefaultPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultPriority.Location = New System.Drawing.Point(380, 2)
        Me.DefaultPriority.Name = "DefaultPriority"
        Me.DefaultPriority.Size = New System.Drawing.Size(38, 21)
        Me.DefaultPriority.TabIndex = 3
        '
        'DefaultPriority9
        '
        Me.DefaultPriority9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefaultPriority9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultPriority9.Location = New System.Drawing.Point(380, 2)
        Me.DefaultPriority9.Name = "DefaultPriority9"
        Me.DefaultPriority9.Size = New System.Drawing.Size(38, 21)
        Me.DefaultPriority9.TabIndex = 108
        Me.DefaultPriority9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DefaultPriority9.Visible = False
        '
        'lblElse
        '
        Me.lblElse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElse.Location = New System.Drawing.Point(212, 2)
        Me.lblElse.Name = "lblElse"
        Me.lblElse.Size = New System.Drawing.Size(40, 21)
        Me.lblElse.TabIndex = 109
        Me.lblElse.Text = "else"
        Me.lblElse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrioritySource99
        '
        Me.PrioritySource99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrioritySource99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrioritySource99.Location = New System.Drawing.Point(68, 2)
        Me.PrioritySource99.Name = "PrioritySource99"
        Me.PrioritySource99.Size = New System.Drawing.Size(116, 21)
        Me.PrioritySource99.TabIndex = 110
        Me.PrioritySource99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbePriority
        '
        Me.Controls.Add(Me.lblElse)
        Me.Controls.Add(Me.DefaultPriority)
        Me.Controls.Add(Me.PriorityMap)
        Me.Controls.Add(Me.PrioritySource)
        Me.Controls.Add(Me.lblPrioritySrc)
        Me.Controls.Add(Me.lblPriorityMap)
        Me.Controls.Add(Me.lblDefaultPriority)
        Me.Controls.Add(Me.DefaultPriority9)
        Me.Controls.Add(Me.PrioritySource99)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbePriority"
        Me.Size = New System.Drawing.Size(444, 50)
        Me.ResumeLayout(False)

    End Sub

End Class
