Imports ValrevexControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NMSProto
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UnitBaseControl2 = New UnitBaseControl
        Me.Loopback = New ValrevexControls.valrevexComboBox
        Me.LabelResults = New ValrevexControls.valrevexLabel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.LinkMode = New ValrevexControls.valrevexComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.ValrevexLabel1 = New ValrevexControls.valrevexLabel
        Me.Channel = New ValrevexControls.valrevexComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.UnitTemperature = New ValrevexControls.valrevexLabel
        Me.MainTabControl1 = New System.Windows.Forms.TabControl
        Me.TabLoopback = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.FwareVersion = New ValrevexControls.valrevexLabel
        Me.TabChannel = New System.Windows.Forms.TabPage
        Me.ValrevexLabel2 = New ValrevexControls.valrevexLabel
        Me.ValrevexLabel3 = New ValrevexControls.valrevexLabel
        Me.FullLevelBar1 = New FullLevelBar
        Me.MainTabControl1.SuspendLayout()
        Me.TabLoopback.SuspendLayout()
        Me.TabChannel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(633, 26)
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 456)
        Me.lblHelp.Size = New System.Drawing.Size(600, 51)
        '
        'UnitBaseControl2
        '
        Me.UnitBaseControl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitBaseControl2.Location = New System.Drawing.Point(334, 324)
        Me.UnitBaseControl2.Name = "UnitBaseControl2"
        Me.UnitBaseControl2.Size = New System.Drawing.Size(12, 11)
        Me.UnitBaseControl2.TabIndex = 1
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Loopback.Location = New System.Drawing.Point(138, 43)
        Me.Loopback.MaxDropDownItems = 15
        Me.Loopback.Name = strLoopback
        Me.Loopback.Size = New System.Drawing.Size(214, 22)
        Me.Loopback.TabIndex = 46
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = "0"
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = strLoopback
        Me.Loopback.valrevexGrpIndex = 1
        '
        'LabelResults
        '
        Me.LabelResults.AutoSize = True
        Me.LabelResults.BackColor = System.Drawing.SystemColors.Control
        Me.LabelResults.ForeColor = System.Drawing.Color.Black
        Me.LabelResults.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LabelResults.Location = New System.Drawing.Point(313, 275)
        Me.LabelResults.Name = "LabelResults"
        Me.LabelResults.Size = New System.Drawing.Size(0, 14)
        Me.LabelResults.TabIndex = 3
        Me.LabelResults.valrevexDisableBackColor = False
        Me.LabelResults.valrevexDisableText = False
        Me.LabelResults.valrevexDpName = Nothing
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(356, 343)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(222, 52)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = ""
        '
        'LinkMode
        '
        Me.LinkMode.BackColor = System.Drawing.SystemColors.Window
        Me.LinkMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LinkMode.ForeColor = System.Drawing.Color.Black
        Me.LinkMode.FormattingEnabled = True
        Me.LinkMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LinkMode.Location = New System.Drawing.Point(151, 43)
        Me.LinkMode.Name = "LinkMode"
        Me.LinkMode.Size = New System.Drawing.Size(214, 21)
        Me.LinkMode.TabIndex = 47
        Me.LinkMode.valrevexDisableText = False
        Me.LinkMode.valrevexDpAdditionalValue = "-"
        Me.LinkMode.valrevexDpMax = 0
        Me.LinkMode.valrevexDpMin = 0
        Me.LinkMode.valrevexDpName = "LinkMode"
        Me.LinkMode.valrevexGrpIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(-15, -15)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 22)
        Me.ComboBox1.TabIndex = 48
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(-15, -15)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 22)
        Me.ComboBox2.TabIndex = 49
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(0, 0)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 22)
        Me.ComboBox3.TabIndex = 50
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(368, 401)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(164, 32)
        Me.RichTextBox2.TabIndex = 51
        Me.RichTextBox2.Text = ""
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(0, 0)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ValrevexLabel1.TabIndex = 62
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = Nothing
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormattingEnabled = True
        Me.Channel.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Channel.Location = New System.Drawing.Point(174, 81)
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(111, 24)
        Me.Channel.TabIndex = 54
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = "-"
        Me.Channel.valrevexDpFillType = 1
        Me.Channel.valrevexDpMax = 24
        Me.Channel.valrevexDpMin = 1
        Me.Channel.valrevexDpName = "Channel"
        Me.Channel.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 14)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Channel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 14)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = strLoopback
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(70, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 14)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "LinkMode"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(0, 0)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(100, 23)
        Me.UnitTemperature.TabIndex = 63
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = Nothing
        '
        'MainTabControl1
        '
        Me.MainTabControl1.Controls.Add(Me.TabLoopback)
        Me.MainTabControl1.Controls.Add(Me.TabChannel)
        Me.MainTabControl1.Location = New System.Drawing.Point(56, 162)
        Me.MainTabControl1.Name = "MainTabControl1"
        Me.MainTabControl1.SelectedIndex = 0
        Me.MainTabControl1.Size = New System.Drawing.Size(503, 156)
        Me.MainTabControl1.TabIndex = 59
        '
        'TabLoopback
        '
        Me.TabLoopback.Controls.Add(Me.Label2)
        Me.TabLoopback.Controls.Add(Me.Loopback)
        Me.TabLoopback.Controls.Add(Me.Label4)
        Me.TabLoopback.Controls.Add(Me.FwareVersion)
        Me.TabLoopback.Location = New System.Drawing.Point(4, 23)
        Me.TabLoopback.Name = "TabLoopback"
        Me.TabLoopback.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLoopback.Size = New System.Drawing.Size(495, 129)
        Me.TabLoopback.TabIndex = 0
        Me.TabLoopback.Text = strLoopback
        Me.TabLoopback.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(33, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 14)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Firmware Version"
        '
        'FwareVersion
        '
        Me.FwareVersion.BackColor = System.Drawing.SystemColors.Control
        Me.FwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwareVersion.ForeColor = System.Drawing.Color.Black
        Me.FwareVersion.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FwareVersion.Location = New System.Drawing.Point(152, 16)
        Me.FwareVersion.Name = "FwareVersion"
        Me.FwareVersion.Size = New System.Drawing.Size(114, 15)
        Me.FwareVersion.TabIndex = 64
        Me.FwareVersion.valrevexDisableBackColor = False
        Me.FwareVersion.valrevexDisableText = False
        Me.FwareVersion.valrevexDpName = "FwareVersion"
        Me.FwareVersion.valrevexGrpIndex = 1
        Me.FwareVersion.valrevexUpdateToDefaultColor = True
        '
        'TabChannel
        '
        Me.TabChannel.Controls.Add(Me.LinkMode)
        Me.TabChannel.Controls.Add(Me.Channel)
        Me.TabChannel.Controls.Add(Me.Label3)
        Me.TabChannel.Controls.Add(Me.Label1)
        Me.TabChannel.Location = New System.Drawing.Point(4, 23)
        Me.TabChannel.Name = "TabChannel"
        Me.TabChannel.Padding = New System.Windows.Forms.Padding(3)
        Me.TabChannel.Size = New System.Drawing.Size(495, 129)
        Me.TabChannel.TabIndex = 1
        Me.TabChannel.Text = "Channel"
        Me.TabChannel.UseVisualStyleBackColor = True
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(106, 62)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(0, 14)
        Me.ValrevexLabel2.TabIndex = 58
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "UnitTemperature"
        Me.ValrevexLabel2.valrevexGrpIndex = 1
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(411, 125)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(144, 20)
        Me.ValrevexLabel3.TabIndex = 61
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "UnitTemperature"
        Me.ValrevexLabel3.valrevexGrpIndex = 1
        '
        'FullLevelBar1
        '
        Me.FullLevelBar1.FillColor = System.Drawing.Color.Green
        Me.FullLevelBar1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.FullLevelBar1.Location = New System.Drawing.Point(209, 13)
        Me.FullLevelBar1.Name = "FullLevelBar1"
        Me.FullLevelBar1.Percent = 66
        Me.FullLevelBar1.Scaling = FullLevelBar.BarScale.Scale_25
        Me.FullLevelBar1.Size = New System.Drawing.Size(104, 166)
        Me.FullLevelBar1.TabIndex = 64
        Me.FullLevelBar1.valrevexDisableText = False
        Me.FullLevelBar1.valrevexDpArrayIndex = 0
        Me.FullLevelBar1.valrevexDpName = Nothing
        Me.FullLevelBar1.valrevexGrpIndex = 0
        Me.FullLevelBar1.valrevexSpareGroupIndex = 0
        '
        'NMSProto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.FullLevelBar1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.UnitBaseControl2)
        Me.Controls.Add(Me.ValrevexLabel3)
        Me.Controls.Add(Me.ValrevexLabel2)
        Me.Controls.Add(Me.LabelResults)
        Me.Controls.Add(Me.ValrevexLabel1)
        Me.Controls.Add(Me.UnitTemperature)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.MainTabControl1)
        Me.Name = "NMSProto"
        Me.Size = New System.Drawing.Size(633, 515)
        Me.Controls.SetChildIndex(Me.MainTabControl1, 0)
        Me.Controls.SetChildIndex(Me.RichTextBox2, 0)
        Me.Controls.SetChildIndex(Me.RichTextBox1, 0)
        Me.Controls.SetChildIndex(Me.UnitTemperature, 0)
        Me.Controls.SetChildIndex(Me.ValrevexLabel1, 0)
        Me.Controls.SetChildIndex(Me.LabelResults, 0)
        Me.Controls.SetChildIndex(Me.ValrevexLabel2, 0)
        Me.Controls.SetChildIndex(Me.ValrevexLabel3, 0)
        Me.Controls.SetChildIndex(Me.UnitBaseControl2, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.FullLevelBar1, 0)
        Me.Controls.SetChildIndex(Me.ComboBox2, 0)
        Me.Controls.SetChildIndex(Me.ComboBox3, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl1.ResumeLayout(False)
        Me.TabLoopback.ResumeLayout(False)
        Me.TabLoopback.PerformLayout()
        Me.TabChannel.ResumeLayout(False)
        Me.TabChannel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UnitBaseControl2 As UnitBaseControl
    Friend WithEvents Loopback As ValrevexControls.valrevexComboBox
    Friend WithEvents LabelResults As ValrevexControls.valrevexLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LinkMode As ValrevexControls.valrevexComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ValrevexLabel1 As ValrevexControls.valrevexLabel
    Friend WithEvents Channel As ValrevexControls.valrevexComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents MainTabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabLoopback As System.Windows.Forms.TabPage
    Friend WithEvents TabChannel As System.Windows.Forms.TabPage
    Friend WithEvents ValrevexLabel2 As ValrevexControls.valrevexLabel
    Friend WithEvents ValrevexLabel3 As ValrevexControls.valrevexLabel
    Friend WithEvents FwareVersion As ValrevexControls.valrevexLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullLevelBar1 As FullLevelBar

End Class
