<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexMAC
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            'Unassociate the contextmenu of the UserControl
            Me.ContextMenu = Nothing

            'dispose the contextmenu instance
            If Not (Me.cMenu Is Nothing) Then
                cMenu.Dispose()
                'and release it
                cMenu = Nothing
            End If

            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'component designer requires it
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the component designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Quad4 = New System.Windows.Forms.TextBox()
        Me.Quad3 = New System.Windows.Forms.TextBox()
        Me.Quad2 = New System.Windows.Forms.TextBox()
        Me.Quad1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Quad5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Quad6 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Quad4
        '
        Me.Quad4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad4.Location = New System.Drawing.Point(84, 0)
        Me.Quad4.MaxLength = 2
        Me.Quad4.Name = "Quad4"
        Me.Quad4.Size = New System.Drawing.Size(22, 21)
        Me.Quad4.TabIndex = 4
        Me.Quad4.Text = "DD"
        Me.Quad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad3
        '
        Me.Quad3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad3.Location = New System.Drawing.Point(56, 0)
        Me.Quad3.MaxLength = 2
        Me.Quad3.Name = "Quad3"
        Me.Quad3.Size = New System.Drawing.Size(22, 21)
        Me.Quad3.TabIndex = 3
        Me.Quad3.Text = "CC"
        Me.Quad3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad2
        '
        Me.Quad2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad2.Location = New System.Drawing.Point(28, 0)
        Me.Quad2.MaxLength = 2
        Me.Quad2.Name = "Quad2"
        Me.Quad2.Size = New System.Drawing.Size(22, 21)
        Me.Quad2.TabIndex = 2
        Me.Quad2.Text = "BB"
        Me.Quad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Quad1
        '
        Me.Quad1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad1.Location = New System.Drawing.Point(0, 0)
        Me.Quad1.MaxLength = 2
        Me.Quad1.Name = "Quad1"
        Me.Quad1.Size = New System.Drawing.Size(22, 21)
        Me.Quad1.TabIndex = 1
        Me.Quad1.Text = "AA"
        Me.Quad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(77, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = ":"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = ":"
        '
        'Quad5
        '
        Me.Quad5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad5.Location = New System.Drawing.Point(112, 0)
        Me.Quad5.MaxLength = 2
        Me.Quad5.Name = "Quad5"
        Me.Quad5.Size = New System.Drawing.Size(22, 21)
        Me.Quad5.TabIndex = 5
        Me.Quad5.Text = "EE"
        Me.Quad5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(132, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = ":"
        '
        'Quad6
        '
        Me.Quad6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quad6.Location = New System.Drawing.Point(139, 0)
        Me.Quad6.MaxLength = 2
        Me.Quad6.Name = "Quad6"
        Me.Quad6.Size = New System.Drawing.Size(22, 21)
        Me.Quad6.TabIndex = 6
        Me.Quad6.Text = "FF"
        Me.Quad6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'valrevexMAC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Quad6)
        Me.Controls.Add(Me.Quad5)
        Me.Controls.Add(Me.Quad4)
        Me.Controls.Add(Me.Quad3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Quad2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Quad1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexMAC"
        Me.Size = New System.Drawing.Size(162, 21)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Quad4 As System.Windows.Forms.TextBox
    Friend WithEvents Quad3 As System.Windows.Forms.TextBox
    Friend WithEvents Quad2 As System.Windows.Forms.TextBox
    Friend WithEvents Quad1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Quad5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Quad6 As System.Windows.Forms.TextBox

End Class
