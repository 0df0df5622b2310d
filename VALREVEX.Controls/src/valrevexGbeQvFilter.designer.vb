Partial Class valrevexGbeQvFilter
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

    Friend WithEvents EnableFiltering As CheckboxClr
    Friend WithEvents AllowUntagged As CheckboxClr
    Friend WithEvents AllowTagged As CheckboxClr
    Friend WithEvents OverrideVid As CheckboxClr
    Friend WithEvents EnableFiltering1 As System.Windows.Forms.CheckBox
    Friend WithEvents AllowUntagged1 As System.Windows.Forms.CheckBox
    Friend WithEvents AllowTagged1 As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.EnableFiltering1 = New System.Windows.Forms.CheckBox
        Me.OverrideVid = New CheckboxClr
        Me.AllowTagged = New CheckboxClr
        Me.AllowUntagged = New CheckboxClr
        Me.EnableFiltering = New CheckboxClr
        Me.AllowUntagged1 = New System.Windows.Forms.CheckBox
        Me.AllowTagged1 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'EnableFiltering1
        '
        Me.EnableFiltering1.Enabled = False
        Me.EnableFiltering1.Location = New System.Drawing.Point(8, 10)
        Me.EnableFiltering1.Name = "EnableFiltering1"
        Me.EnableFiltering1.Size = New System.Drawing.Size(18, 18)
        Me.EnableFiltering1.TabIndex = 5
        Me.EnableFiltering1.UseVisualStyleBackColor = True
        '
        'OverrideVid
        '
        Me.OverrideVid.AutoSize = True
        Me.OverrideVid.CheckBoxColor = System.Drawing.Color.Empty
        Me.OverrideVid.Enabled = False
        Me.OverrideVid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverrideVid.Location = New System.Drawing.Point(24, 73)
        Me.OverrideVid.Name = "OverrideVid"
        Me.OverrideVid.Size = New System.Drawing.Size(304, 18)
        Me.OverrideVid.TabIndex = 4
        Me.OverrideVid.Text = "Apply Default QVLAN ID to tagged frames at input"
        Me.OverrideVid.UseVisualStyleBackColor = True
        Me.OverrideVid.Visible = False
        '
        'AllowTagged
        '
        Me.AllowTagged.AutoSize = True
        Me.AllowTagged.CheckBoxColor = System.Drawing.Color.Empty
        Me.AllowTagged.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowTagged.Location = New System.Drawing.Point(8, 52)
        Me.AllowTagged.Name = "AllowTagged"
        Me.AllowTagged.Size = New System.Drawing.Size(185, 18)
        Me.AllowTagged.TabIndex = 3
        Me.AllowTagged.Text = "Allow input of tagged frames"
        Me.AllowTagged.UseVisualStyleBackColor = True
        '
        'AllowUntagged
        '
        Me.AllowUntagged.AutoSize = True
        Me.AllowUntagged.CheckBoxColor = System.Drawing.Color.Empty
        Me.AllowUntagged.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowUntagged.Location = New System.Drawing.Point(8, 31)
        Me.AllowUntagged.Name = "AllowUntagged"
        Me.AllowUntagged.Size = New System.Drawing.Size(357, 18)
        Me.AllowUntagged.TabIndex = 2
        Me.AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
        Me.AllowUntagged.UseVisualStyleBackColor = True
        '
        'EnableFiltering
        '
        Me.EnableFiltering.AutoSize = True
        Me.EnableFiltering.CheckBoxColor = System.Drawing.Color.Empty
        Me.EnableFiltering.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableFiltering.Location = New System.Drawing.Point(8, 10)
        Me.EnableFiltering.Name = "EnableFiltering"
        Me.EnableFiltering.Size = New System.Drawing.Size(151, 18)
        Me.EnableFiltering.TabIndex = 1
        Me.EnableFiltering.Text = "Enable QVLAN Filtering"
        Me.EnableFiltering.UseVisualStyleBackColor = True
        '
        'AllowUntagged1
        '
        Me.AllowUntagged1.Enabled = False
        Me.AllowUntagged1.Location = New System.Drawing.Point(8, 31)
        Me.AllowUntagged1.Name = "AllowUntagged1"
        Me.AllowUntagged1.Size = New System.Drawing.Size(18, 18)
        Me.AllowUntagged1.TabIndex = 6
        Me.AllowUntagged1.UseVisualStyleBackColor = True
        '
        'AllowTagged1
        '
        Me.AllowTagged1.Enabled = False
        Me.AllowTagged1.Location = New System.Drawing.Point(8, 52)
        Me.AllowTagged1.Name = "AllowTagged1"
        Me.AllowTagged1.Size = New System.Drawing.Size(18, 18)
        Me.AllowTagged1.TabIndex = 7
        Me.AllowTagged1.UseVisualStyleBackColor = True
        '
        'valrevexGbeQvFilter
        '
        Me.Controls.Add(Me.AllowTagged1)
        Me.Controls.Add(Me.OverrideVid)
        Me.Controls.Add(Me.AllowTagged)
        Me.Controls.Add(Me.AllowUntagged)
        Me.Controls.Add(Me.EnableFiltering1)
        Me.Controls.Add(Me.EnableFiltering)
        Me.Controls.Add(Me.AllowUntagged1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeQvFilter"
        Me.Size = New System.Drawing.Size(372, 96)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
