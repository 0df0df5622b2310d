Partial Class valrevexGbeLatency
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlLatency As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FarthestUnitL As System.Windows.Forms.Label
    Friend WithEvents HopsSeenL As System.Windows.Forms.Label
    Friend WithEvents LatencyPeakRL As System.Windows.Forms.Label
    Friend WithEvents LatencyNowRL As System.Windows.Forms.Label
    Friend WithEvents FarthestUnitR As System.Windows.Forms.Label
    Friend WithEvents HopsSeenR As System.Windows.Forms.Label
    Friend WithEvents LatencyPeakLR As System.Windows.Forms.Label
    Friend WithEvents LatencyNowLR As System.Windows.Forms.Label
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents FarMacL As System.Windows.Forms.Label
    Friend WithEvents FarMacR As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlLatency = New System.Windows.Forms.Panel()
        Me.FarMacL = New System.Windows.Forms.Label()
        Me.FarMacR = New System.Windows.Forms.Label()
        Me.FarthestUnitL = New System.Windows.Forms.Label()
        Me.HopsSeenL = New System.Windows.Forms.Label()
        Me.LatencyPeakRL = New System.Windows.Forms.Label()
        Me.LatencyNowRL = New System.Windows.Forms.Label()
        Me.FarthestUnitR = New System.Windows.Forms.Label()
        Me.HopsSeenR = New System.Windows.Forms.Label()
        Me.LatencyPeakLR = New System.Windows.Forms.Label()
        Me.LatencyNowLR = New System.Windows.Forms.Label()
        Me.lblRight = New System.Windows.Forms.Label()
        Me.lblLeft = New System.Windows.Forms.Label()
        Me.pnlLatency.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLatency
        '
        Me.pnlLatency.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlLatency.Controls.Add(Me.FarMacL)
        Me.pnlLatency.Controls.Add(Me.FarMacR)
        Me.pnlLatency.Controls.Add(Me.FarthestUnitL)
        Me.pnlLatency.Controls.Add(Me.HopsSeenL)
        Me.pnlLatency.Controls.Add(Me.LatencyPeakRL)
        Me.pnlLatency.Controls.Add(Me.LatencyNowRL)
        Me.pnlLatency.Controls.Add(Me.FarthestUnitR)
        Me.pnlLatency.Controls.Add(Me.HopsSeenR)
        Me.pnlLatency.Controls.Add(Me.LatencyPeakLR)
        Me.pnlLatency.Controls.Add(Me.LatencyNowLR)
        Me.pnlLatency.Controls.Add(Me.lblRight)
        Me.pnlLatency.Controls.Add(Me.lblLeft)
        Me.pnlLatency.Location = New System.Drawing.Point(0, 0)
        Me.pnlLatency.Name = "pnlLatency"
        Me.pnlLatency.Size = New System.Drawing.Size(130, 102)
        Me.pnlLatency.TabIndex = 1
        '
        'FarMacL
        '
        Me.FarMacL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarMacL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarMacL.Location = New System.Drawing.Point(2, 80)
        Me.FarMacL.Name = "FarMacL"
        Me.FarMacL.Size = New System.Drawing.Size(63, 15)
        Me.FarMacL.TabIndex = 9
        Me.FarMacL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarMacR
        '
        Me.FarMacR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarMacR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarMacR.Location = New System.Drawing.Point(65, 80)
        Me.FarMacR.Name = "FarMacR"
        Me.FarMacR.Size = New System.Drawing.Size(63, 15)
        Me.FarMacR.TabIndex = 10
        Me.FarMacR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarthestUnitL
        '
        Me.FarthestUnitL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarthestUnitL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarthestUnitL.Location = New System.Drawing.Point(2, 65)
        Me.FarthestUnitL.Name = "FarthestUnitL"
        Me.FarthestUnitL.Size = New System.Drawing.Size(63, 15)
        Me.FarthestUnitL.TabIndex = 7
        Me.FarthestUnitL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HopsSeenL
        '
        Me.HopsSeenL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopsSeenL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopsSeenL.Location = New System.Drawing.Point(2, 50)
        Me.HopsSeenL.Name = "HopsSeenL"
        Me.HopsSeenL.Size = New System.Drawing.Size(63, 15)
        Me.HopsSeenL.TabIndex = 5
        Me.HopsSeenL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LatencyPeakRL
        '
        Me.LatencyPeakRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LatencyPeakRL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatencyPeakRL.Location = New System.Drawing.Point(2, 35)
        Me.LatencyPeakRL.Name = "LatencyPeakRL"
        Me.LatencyPeakRL.Size = New System.Drawing.Size(63, 15)
        Me.LatencyPeakRL.TabIndex = 3
        Me.LatencyPeakRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LatencyNowRL
        '
        Me.LatencyNowRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LatencyNowRL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatencyNowRL.Location = New System.Drawing.Point(2, 20)
        Me.LatencyNowRL.Name = "LatencyNowRL"
        Me.LatencyNowRL.Size = New System.Drawing.Size(63, 15)
        Me.LatencyNowRL.TabIndex = 1
        Me.LatencyNowRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FarthestUnitR
        '
        Me.FarthestUnitR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarthestUnitR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarthestUnitR.Location = New System.Drawing.Point(65, 65)
        Me.FarthestUnitR.Name = "FarthestUnitR"
        Me.FarthestUnitR.Size = New System.Drawing.Size(63, 15)
        Me.FarthestUnitR.TabIndex = 8
        Me.FarthestUnitR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HopsSeenR
        '
        Me.HopsSeenR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopsSeenR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopsSeenR.Location = New System.Drawing.Point(65, 50)
        Me.HopsSeenR.Name = "HopsSeenR"
        Me.HopsSeenR.Size = New System.Drawing.Size(63, 15)
        Me.HopsSeenR.TabIndex = 6
        Me.HopsSeenR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LatencyPeakLR
        '
        Me.LatencyPeakLR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LatencyPeakLR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatencyPeakLR.Location = New System.Drawing.Point(65, 35)
        Me.LatencyPeakLR.Name = "LatencyPeakLR"
        Me.LatencyPeakLR.Size = New System.Drawing.Size(63, 15)
        Me.LatencyPeakLR.TabIndex = 4
        Me.LatencyPeakLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LatencyNowLR
        '
        Me.LatencyNowLR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LatencyNowLR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatencyNowLR.Location = New System.Drawing.Point(65, 20)
        Me.LatencyNowLR.Name = "LatencyNowLR"
        Me.LatencyNowLR.Size = New System.Drawing.Size(63, 15)
        Me.LatencyNowLR.TabIndex = 2
        Me.LatencyNowLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRight
        '
        Me.lblRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRight.Location = New System.Drawing.Point(65, 5)
        Me.lblRight.Name = "lblRight"
        Me.lblRight.Size = New System.Drawing.Size(63, 15)
        Me.lblRight.TabIndex = 21
        Me.lblRight.Text = "Right"
        Me.lblRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLeft
        '
        Me.lblLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeft.Location = New System.Drawing.Point(2, 5)
        Me.lblLeft.Name = "lblLeft"
        Me.lblLeft.Size = New System.Drawing.Size(63, 15)
        Me.lblLeft.TabIndex = 20
        Me.lblLeft.Text = "Left"
        Me.lblLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeLatency
        '
        Me.Controls.Add(Me.pnlLatency)
        Me.Name = "valrevexGbeLatency"
        Me.Size = New System.Drawing.Size(130, 102)
        Me.pnlLatency.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
