<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexGbeQvRange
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

    Friend WithEvents lblTo13 As System.Windows.Forms.Label
    Friend WithEvents lblTo12 As System.Windows.Forms.Label
    Friend WithEvents lblTo10 As System.Windows.Forms.Label
    Friend WithEvents lblTo11 As System.Windows.Forms.Label
    Friend WithEvents lblTo8 As System.Windows.Forms.Label
    Friend WithEvents lblTo9 As System.Windows.Forms.Label
    Friend WithEvents lblTo7 As System.Windows.Forms.Label
    Friend WithEvents lblTo5 As System.Windows.Forms.Label
    Friend WithEvents lblTo6 As System.Windows.Forms.Label
    Friend WithEvents lblTo3 As System.Windows.Forms.Label
    Friend WithEvents lblTo4 As System.Windows.Forms.Label
    Friend WithEvents lblTo2 As System.Windows.Forms.Label
    Friend WithEvents lblTo1 As System.Windows.Forms.Label
    Friend WithEvents lblQVid1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTo13 = New System.Windows.Forms.Label
        Me.lblTo12 = New System.Windows.Forms.Label
        Me.lblTo10 = New System.Windows.Forms.Label
        Me.lblTo11 = New System.Windows.Forms.Label
        Me.lblTo8 = New System.Windows.Forms.Label
        Me.lblTo9 = New System.Windows.Forms.Label
        Me.lblTo7 = New System.Windows.Forms.Label
        Me.lblTo5 = New System.Windows.Forms.Label
        Me.lblTo6 = New System.Windows.Forms.Label
        Me.lblTo3 = New System.Windows.Forms.Label
        Me.lblTo4 = New System.Windows.Forms.Label
        Me.lblTo2 = New System.Windows.Forms.Label
        Me.lblTo1 = New System.Windows.Forms.Label
        Me.lblQVid1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTo13
        '
        Me.lblTo13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo13.Location = New System.Drawing.Point(70, 264)
        Me.lblTo13.Name = "lblTo13"
        Me.lblTo13.Size = New System.Drawing.Size(24, 20)
        Me.lblTo13.TabIndex = 199
        Me.lblTo13.Text = "to"
        Me.lblTo13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo12
        '
        Me.lblTo12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo12.Location = New System.Drawing.Point(70, 244)
        Me.lblTo12.Name = "lblTo12"
        Me.lblTo12.Size = New System.Drawing.Size(24, 20)
        Me.lblTo12.TabIndex = 198
        Me.lblTo12.Text = "to"
        Me.lblTo12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo10
        '
        Me.lblTo10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo10.Location = New System.Drawing.Point(70, 204)
        Me.lblTo10.Name = "lblTo10"
        Me.lblTo10.Size = New System.Drawing.Size(24, 20)
        Me.lblTo10.TabIndex = 197
        Me.lblTo10.Text = "to"
        Me.lblTo10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo11
        '
        Me.lblTo11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo11.Location = New System.Drawing.Point(70, 224)
        Me.lblTo11.Name = "lblTo11"
        Me.lblTo11.Size = New System.Drawing.Size(24, 20)
        Me.lblTo11.TabIndex = 196
        Me.lblTo11.Text = "to"
        Me.lblTo11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo8
        '
        Me.lblTo8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo8.Location = New System.Drawing.Point(70, 164)
        Me.lblTo8.Name = "lblTo8"
        Me.lblTo8.Size = New System.Drawing.Size(24, 20)
        Me.lblTo8.TabIndex = 195
        Me.lblTo8.Text = "to"
        Me.lblTo8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo9
        '
        Me.lblTo9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo9.Location = New System.Drawing.Point(70, 184)
        Me.lblTo9.Name = "lblTo9"
        Me.lblTo9.Size = New System.Drawing.Size(24, 20)
        Me.lblTo9.TabIndex = 194
        Me.lblTo9.Text = "to"
        Me.lblTo9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo7
        '
        Me.lblTo7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo7.Location = New System.Drawing.Point(70, 144)
        Me.lblTo7.Name = "lblTo7"
        Me.lblTo7.Size = New System.Drawing.Size(24, 20)
        Me.lblTo7.TabIndex = 193
        Me.lblTo7.Text = "to"
        Me.lblTo7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo5
        '
        Me.lblTo5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo5.Location = New System.Drawing.Point(70, 104)
        Me.lblTo5.Name = "lblTo5"
        Me.lblTo5.Size = New System.Drawing.Size(24, 20)
        Me.lblTo5.TabIndex = 192
        Me.lblTo5.Text = "to"
        Me.lblTo5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo6
        '
        Me.lblTo6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo6.Location = New System.Drawing.Point(70, 124)
        Me.lblTo6.Name = "lblTo6"
        Me.lblTo6.Size = New System.Drawing.Size(24, 20)
        Me.lblTo6.TabIndex = 191
        Me.lblTo6.Text = "to"
        Me.lblTo6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo3
        '
        Me.lblTo3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo3.Location = New System.Drawing.Point(70, 64)
        Me.lblTo3.Name = "lblTo3"
        Me.lblTo3.Size = New System.Drawing.Size(24, 20)
        Me.lblTo3.TabIndex = 190
        Me.lblTo3.Text = "to"
        Me.lblTo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo4
        '
        Me.lblTo4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo4.Location = New System.Drawing.Point(70, 84)
        Me.lblTo4.Name = "lblTo4"
        Me.lblTo4.Size = New System.Drawing.Size(24, 20)
        Me.lblTo4.TabIndex = 189
        Me.lblTo4.Text = "to"
        Me.lblTo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo2
        '
        Me.lblTo2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo2.Location = New System.Drawing.Point(70, 44)
        Me.lblTo2.Name = "lblTo2"
        Me.lblTo2.Size = New System.Drawing.Size(24, 20)
        Me.lblTo2.TabIndex = 188
        Me.lblTo2.Text = "to"
        Me.lblTo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTo1
        '
        Me.lblTo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo1.Location = New System.Drawing.Point(70, 24)
        Me.lblTo1.Name = "lblTo1"
        Me.lblTo1.Size = New System.Drawing.Size(24, 20)
        Me.lblTo1.TabIndex = 187
        Me.lblTo1.Text = "to"
        Me.lblTo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQVid1
        '
        Me.lblQVid1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQVid1.Location = New System.Drawing.Point(2, 6)
        Me.lblQVid1.Name = "lblQVid1"
        Me.lblQVid1.Size = New System.Drawing.Size(160, 16)
        Me.lblQVid1.TabIndex = 186
        Me.lblQVid1.Text = "VID Range"
        Me.lblQVid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeQvRange
        '
        Me.Controls.Add(Me.lblTo13)
        Me.Controls.Add(Me.lblTo12)
        Me.Controls.Add(Me.lblTo10)
        Me.Controls.Add(Me.lblTo11)
        Me.Controls.Add(Me.lblTo8)
        Me.Controls.Add(Me.lblTo9)
        Me.Controls.Add(Me.lblTo7)
        Me.Controls.Add(Me.lblTo5)
        Me.Controls.Add(Me.lblTo6)
        Me.Controls.Add(Me.lblTo3)
        Me.Controls.Add(Me.lblTo4)
        Me.Controls.Add(Me.lblTo2)
        Me.Controls.Add(Me.lblTo1)
        Me.Controls.Add(Me.lblQVid1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeQvRange"
        Me.Size = New System.Drawing.Size(164, 290)
        Me.ResumeLayout(False)

    End Sub

End Class
