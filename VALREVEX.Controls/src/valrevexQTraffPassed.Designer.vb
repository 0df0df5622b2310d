<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valrevexQTraffPassed
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblB0p As System.Windows.Forms.Label
    Friend WithEvents lblB1m As System.Windows.Forms.Label
    Friend WithEvents lblB1p As System.Windows.Forms.Label
    Friend WithEvents lblB2m As System.Windows.Forms.Label
    Friend WithEvents lblB2p As System.Windows.Forms.Label
    Friend WithEvents lblB3m As System.Windows.Forms.Label
    Friend WithEvents lblB3p As System.Windows.Forms.Label
    Friend WithEvents lblB4m As System.Windows.Forms.Label
    Friend WithEvents lblB4p As System.Windows.Forms.Label
    Friend WithEvents lblB5m As System.Windows.Forms.Label
    Friend WithEvents lblB5p As System.Windows.Forms.Label
    Friend WithEvents lblB6m As System.Windows.Forms.Label
    Friend WithEvents lblB6p As System.Windows.Forms.Label
    Friend WithEvents lblB7m As System.Windows.Forms.Label
    Friend WithEvents lblB7p As System.Windows.Forms.Label
    Friend WithEvents lblB0m As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblByteCountLineL As System.Windows.Forms.Label
    Friend WithEvents lblByteCountLineR As System.Windows.Forms.Label
    Friend WithEvents lblByteCountLine As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblQueue As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblQueue = New System.Windows.Forms.Label
        Me.lblB0p = New System.Windows.Forms.Label
        Me.lblB1m = New System.Windows.Forms.Label
        Me.lblB1p = New System.Windows.Forms.Label
        Me.lblB2m = New System.Windows.Forms.Label
        Me.lblB2p = New System.Windows.Forms.Label
        Me.lblB3m = New System.Windows.Forms.Label
        Me.lblB3p = New System.Windows.Forms.Label
        Me.lblB4m = New System.Windows.Forms.Label
        Me.lblB4p = New System.Windows.Forms.Label
        Me.lblB5m = New System.Windows.Forms.Label
        Me.lblB5p = New System.Windows.Forms.Label
        Me.lblB6m = New System.Windows.Forms.Label
        Me.lblB6p = New System.Windows.Forms.Label
        Me.lblB7m = New System.Windows.Forms.Label
        Me.lblB7p = New System.Windows.Forms.Label
        Me.lblB0m = New System.Windows.Forms.Label
        Me.lblByteCountLineL = New System.Windows.Forms.Label
        Me.lblByteCountLineR = New System.Windows.Forms.Label
        Me.lblByteCountLine = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(98, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(348, 15)
        Me.lblTitle.TabIndex = 50
        Me.lblTitle.Text = "Byte counts for egress queues"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQueue
        '
        Me.lblQueue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQueue.Location = New System.Drawing.Point(2, 17)
        Me.lblQueue.Name = "lblQueue"
        Me.lblQueue.Size = New System.Drawing.Size(84, 15)
        Me.lblQueue.TabIndex = 51
        Me.lblQueue.Text = "Priority Queue"
        Me.lblQueue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB0p
        '
        Me.lblB0p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB0p.Location = New System.Drawing.Point(2, 257)
        Me.lblB0p.Name = "lblB0p"
        Me.lblB0p.Size = New System.Drawing.Size(76, 15)
        Me.lblB0p.TabIndex = 74
        Me.lblB0p.Text = "0+"
        Me.lblB0p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB1m
        '
        Me.lblB1m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1m.Location = New System.Drawing.Point(2, 242)
        Me.lblB1m.Name = "lblB1m"
        Me.lblB1m.Size = New System.Drawing.Size(76, 15)
        Me.lblB1m.TabIndex = 73
        Me.lblB1m.Text = "1-"
        Me.lblB1m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB1p
        '
        Me.lblB1p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1p.Location = New System.Drawing.Point(2, 227)
        Me.lblB1p.Name = "lblB1p"
        Me.lblB1p.Size = New System.Drawing.Size(76, 15)
        Me.lblB1p.TabIndex = 72
        Me.lblB1p.Text = "1+"
        Me.lblB1p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB2m
        '
        Me.lblB2m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB2m.Location = New System.Drawing.Point(2, 212)
        Me.lblB2m.Name = "lblB2m"
        Me.lblB2m.Size = New System.Drawing.Size(76, 15)
        Me.lblB2m.TabIndex = 71
        Me.lblB2m.Text = "2-"
        Me.lblB2m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB2p
        '
        Me.lblB2p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB2p.Location = New System.Drawing.Point(2, 197)
        Me.lblB2p.Name = "lblB2p"
        Me.lblB2p.Size = New System.Drawing.Size(76, 15)
        Me.lblB2p.TabIndex = 70
        Me.lblB2p.Text = "2+"
        Me.lblB2p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB3m
        '
        Me.lblB3m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3m.Location = New System.Drawing.Point(2, 182)
        Me.lblB3m.Name = "lblB3m"
        Me.lblB3m.Size = New System.Drawing.Size(76, 15)
        Me.lblB3m.TabIndex = 69
        Me.lblB3m.Text = "3-"
        Me.lblB3m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB3p
        '
        Me.lblB3p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3p.Location = New System.Drawing.Point(2, 167)
        Me.lblB3p.Name = "lblB3p"
        Me.lblB3p.Size = New System.Drawing.Size(76, 15)
        Me.lblB3p.TabIndex = 68
        Me.lblB3p.Text = "3+"
        Me.lblB3p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB4m
        '
        Me.lblB4m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB4m.Location = New System.Drawing.Point(2, 152)
        Me.lblB4m.Name = "lblB4m"
        Me.lblB4m.Size = New System.Drawing.Size(76, 15)
        Me.lblB4m.TabIndex = 67
        Me.lblB4m.Text = "4-"
        Me.lblB4m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB4p
        '
        Me.lblB4p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB4p.Location = New System.Drawing.Point(2, 137)
        Me.lblB4p.Name = "lblB4p"
        Me.lblB4p.Size = New System.Drawing.Size(76, 15)
        Me.lblB4p.TabIndex = 66
        Me.lblB4p.Text = "4+"
        Me.lblB4p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB5m
        '
        Me.lblB5m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB5m.Location = New System.Drawing.Point(2, 122)
        Me.lblB5m.Name = "lblB5m"
        Me.lblB5m.Size = New System.Drawing.Size(76, 15)
        Me.lblB5m.TabIndex = 65
        Me.lblB5m.Text = "5-"
        Me.lblB5m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB5p
        '
        Me.lblB5p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB5p.Location = New System.Drawing.Point(2, 107)
        Me.lblB5p.Name = "lblB5p"
        Me.lblB5p.Size = New System.Drawing.Size(76, 15)
        Me.lblB5p.TabIndex = 64
        Me.lblB5p.Text = "5+"
        Me.lblB5p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB6m
        '
        Me.lblB6m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB6m.Location = New System.Drawing.Point(2, 92)
        Me.lblB6m.Name = "lblB6m"
        Me.lblB6m.Size = New System.Drawing.Size(76, 15)
        Me.lblB6m.TabIndex = 63
        Me.lblB6m.Text = "6-"
        Me.lblB6m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB6p
        '
        Me.lblB6p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB6p.Location = New System.Drawing.Point(2, 77)
        Me.lblB6p.Name = "lblB6p"
        Me.lblB6p.Size = New System.Drawing.Size(76, 15)
        Me.lblB6p.TabIndex = 62
        Me.lblB6p.Text = "6+"
        Me.lblB6p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB7m
        '
        Me.lblB7m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB7m.Location = New System.Drawing.Point(2, 62)
        Me.lblB7m.Name = "lblB7m"
        Me.lblB7m.Size = New System.Drawing.Size(76, 15)
        Me.lblB7m.TabIndex = 61
        Me.lblB7m.Text = "7-"
        Me.lblB7m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB7p
        '
        Me.lblB7p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB7p.Location = New System.Drawing.Point(2, 47)
        Me.lblB7p.Name = "lblB7p"
        Me.lblB7p.Size = New System.Drawing.Size(76, 15)
        Me.lblB7p.TabIndex = 60
        Me.lblB7p.Text = "7+ (Highest)"
        Me.lblB7p.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB0m
        '
        Me.lblB0m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB0m.Location = New System.Drawing.Point(2, 272)
        Me.lblB0m.Name = "lblB0m"
        Me.lblB0m.Size = New System.Drawing.Size(76, 15)
        Me.lblB0m.TabIndex = 75
        Me.lblB0m.Text = "0- (Lowest)"
        Me.lblB0m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblByteCountLineL
        '
        Me.lblByteCountLineL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByteCountLineL.Location = New System.Drawing.Point(86, 17)
        Me.lblByteCountLineL.Name = "lblByteCountLineL"
        Me.lblByteCountLineL.Size = New System.Drawing.Size(132, 15)
        Me.lblByteCountLineL.TabIndex = 52
        Me.lblByteCountLineL.Text = "Left Line Port"
        Me.lblByteCountLineL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblByteCountLineR
        '
        Me.lblByteCountLineR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByteCountLineR.Location = New System.Drawing.Point(218, 17)
        Me.lblByteCountLineR.Name = "lblByteCountLineR"
        Me.lblByteCountLineR.Size = New System.Drawing.Size(132, 15)
        Me.lblByteCountLineR.TabIndex = 53
        Me.lblByteCountLineR.Text = "Right Line Port"
        Me.lblByteCountLineR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblByteCountLine
        '
        Me.lblByteCountLine.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByteCountLine.Location = New System.Drawing.Point(350, 17)
        Me.lblByteCountLine.Name = "lblByteCountLine"
        Me.lblByteCountLine.Size = New System.Drawing.Size(132, 15)
        Me.lblByteCountLine.TabIndex = 54
        Me.lblByteCountLine.Text = "FPGA Drop Port"
        Me.lblByteCountLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 15)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Outputted"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(218, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 15)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Outputted"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(350, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 15)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Outputted"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexQTraffPassed
        '
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblByteCountLine)
        Me.Controls.Add(Me.lblByteCountLineR)
        Me.Controls.Add(Me.lblByteCountLineL)
        Me.Controls.Add(Me.lblB0p)
        Me.Controls.Add(Me.lblB1m)
        Me.Controls.Add(Me.lblB1p)
        Me.Controls.Add(Me.lblB2m)
        Me.Controls.Add(Me.lblB2p)
        Me.Controls.Add(Me.lblB3m)
        Me.Controls.Add(Me.lblB3p)
        Me.Controls.Add(Me.lblB4m)
        Me.Controls.Add(Me.lblB4p)
        Me.Controls.Add(Me.lblB5m)
        Me.Controls.Add(Me.lblB5p)
        Me.Controls.Add(Me.lblB6m)
        Me.Controls.Add(Me.lblB6p)
        Me.Controls.Add(Me.lblB7m)
        Me.Controls.Add(Me.lblB7p)
        Me.Controls.Add(Me.lblQueue)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblB0m)
        Me.Name = "valrevexQTraffPassed"
        Me.Size = New System.Drawing.Size(485, 289)
        Me.ResumeLayout(False)

    End Sub

End Class
