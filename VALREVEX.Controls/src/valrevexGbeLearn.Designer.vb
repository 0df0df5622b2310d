Partial Class valrevexGbeLearn
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblP8 As System.Windows.Forms.Label
    Friend WithEvents lblP7 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents lblMaxCount As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblPortMode As System.Windows.Forms.Label
    Friend WithEvents lblMacEntries As System.Windows.Forms.Label
    Friend WithEvents lblOffOnDisconn As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblIntrusion As System.Windows.Forms.Label
    Friend WithEvents lblIntruder As System.Windows.Forms.Label
    Friend WithEvents lblAuthentication As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblP8 = New System.Windows.Forms.Label
        Me.lblP7 = New System.Windows.Forms.Label
        Me.lblP6 = New System.Windows.Forms.Label
        Me.lblP5 = New System.Windows.Forms.Label
        Me.lblP4 = New System.Windows.Forms.Label
        Me.lblP3 = New System.Windows.Forms.Label
        Me.lblP2 = New System.Windows.Forms.Label
        Me.lblP1 = New System.Windows.Forms.Label
        Me.lblPortMode = New System.Windows.Forms.Label
        Me.lblMaxCount = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblMacEntries = New System.Windows.Forms.Label
        Me.lblOffOnDisconn = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblIntrusion = New System.Windows.Forms.Label
        Me.lblAuthentication = New System.Windows.Forms.Label
        Me.lblIntruder = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblP8
        '
        Me.lblP8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP8.Location = New System.Drawing.Point(2, 181)
        Me.lblP8.Name = "lblP8"
        Me.lblP8.Size = New System.Drawing.Size(28, 21)
        Me.lblP8.TabIndex = 116
        Me.lblP8.Text = "G2"
        Me.lblP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP7
        '
        Me.lblP7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP7.Location = New System.Drawing.Point(2, 160)
        Me.lblP7.Name = "lblP7"
        Me.lblP7.Size = New System.Drawing.Size(28, 21)
        Me.lblP7.TabIndex = 115
        Me.lblP7.Text = "G1"
        Me.lblP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP6
        '
        Me.lblP6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP6.Location = New System.Drawing.Point(2, 139)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(28, 21)
        Me.lblP6.TabIndex = 114
        Me.lblP6.Text = "6"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP5
        '
        Me.lblP5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5.Location = New System.Drawing.Point(2, 118)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(28, 21)
        Me.lblP5.TabIndex = 113
        Me.lblP5.Text = "5"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP4
        '
        Me.lblP4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4.Location = New System.Drawing.Point(2, 97)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(28, 21)
        Me.lblP4.TabIndex = 112
        Me.lblP4.Text = "4"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP3
        '
        Me.lblP3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3.Location = New System.Drawing.Point(2, 76)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(28, 21)
        Me.lblP3.TabIndex = 111
        Me.lblP3.Text = "3"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP2
        '
        Me.lblP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2.Location = New System.Drawing.Point(2, 55)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(28, 21)
        Me.lblP2.TabIndex = 110
        Me.lblP2.Text = "2"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblP1
        '
        Me.lblP1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblP1.Location = New System.Drawing.Point(2, 34)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(28, 21)
        Me.lblP1.TabIndex = 109
        Me.lblP1.Text = "1"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(358, 16)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(92, 16)
        Me.lblPortMode.TabIndex = 105
        Me.lblPortMode.Text = "MAC Security"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxCount
        '
        Me.lblMaxCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxCount.Location = New System.Drawing.Point(450, 16)
        Me.lblMaxCount.Name = "lblMaxCount"
        Me.lblMaxCount.Size = New System.Drawing.Size(66, 16)
        Me.lblMaxCount.TabIndex = 106
        Me.lblMaxCount.Text = "Limit"
        Me.lblMaxCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCount
        '
        Me.lblCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(514, 16)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(76, 16)
        Me.lblCount.TabIndex = 107
        Me.lblCount.Text = "Count"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMacEntries
        '
        Me.lblMacEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacEntries.Location = New System.Drawing.Point(450, 2)
        Me.lblMacEntries.Name = "lblMacEntries"
        Me.lblMacEntries.Size = New System.Drawing.Size(142, 16)
        Me.lblMacEntries.TabIndex = 108
        Me.lblMacEntries.Text = "MAC Learning"
        Me.lblMacEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOffOnDisconn
        '
        Me.lblOffOnDisconn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffOnDisconn.Location = New System.Drawing.Point(22, 2)
        Me.lblOffOnDisconn.Name = "lblOffOnDisconn"
        Me.lblOffOnDisconn.Size = New System.Drawing.Size(52, 32)
        Me.lblOffOnDisconn.TabIndex = 101
        Me.lblOffOnDisconn.Text = "Off on Disconn"
        Me.lblOffOnDisconn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(118, 2)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(66, 32)
        Me.lblStatus.TabIndex = 102
        Me.lblStatus.Text = "Security Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntrusion
        '
        Me.lblIntrusion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntrusion.Location = New System.Drawing.Point(186, 2)
        Me.lblIntrusion.Name = "lblIntrusion"
        Me.lblIntrusion.Size = New System.Drawing.Size(56, 32)
        Me.lblIntrusion.TabIndex = 103
        Me.lblIntrusion.Text = "Intrusion Detect"
        Me.lblIntrusion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAuthentication
        '
        Me.lblAuthentication.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuthentication.Location = New System.Drawing.Point(70, 2)
        Me.lblAuthentication.Name = "lblAuthentication"
        Me.lblAuthentication.Size = New System.Drawing.Size(48, 32)
        Me.lblAuthentication.TabIndex = 104
        Me.lblAuthentication.Text = "802.1X AuthN"
        Me.lblAuthentication.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntruder
        '
        Me.lblIntruder.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntruder.Location = New System.Drawing.Point(242, 16)
        Me.lblIntruder.Name = "lblIntruder"
        Me.lblIntruder.Size = New System.Drawing.Size(114, 16)
        Me.lblIntruder.TabIndex = 118
        Me.lblIntruder.Text = "Intruder MAC"
        Me.lblIntruder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeLearn
        '
        Me.Controls.Add(Me.lblIntruder)
        Me.Controls.Add(Me.lblIntrusion)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblOffOnDisconn)
        Me.Controls.Add(Me.lblMacEntries)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblP8)
        Me.Controls.Add(Me.lblP7)
        Me.Controls.Add(Me.lblP6)
        Me.Controls.Add(Me.lblP5)
        Me.Controls.Add(Me.lblP4)
        Me.Controls.Add(Me.lblP3)
        Me.Controls.Add(Me.lblP1)
        Me.Controls.Add(Me.lblP2)
        Me.Controls.Add(Me.lblMaxCount)
        Me.Controls.Add(Me.lblAuthentication)
        Me.Controls.Add(Me.lblPortMode)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeLearn"
        Me.Size = New System.Drawing.Size(602, 229)
        Me.ResumeLayout(False)

    End Sub

End Class
