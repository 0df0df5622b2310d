<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VM40
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
            If Not cmUsage Is Nothing Then
                cmUsage.Dispose()
                cmUsage = Nothing
            End If

        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ltestout As valrevexComboBox
    Friend WithEvents Lring As valrevexLabel
    Friend WithEvents Ltestin As valrevexLabel
    Friend WithEvents Lber As valrevexLabel
    Friend WithEvents Lcnt As valrevexLabel
    Friend WithEvents Lstat As valrevexLabel
    Friend WithEvents Lvna As valrevexLabel
    Friend WithEvents Ltype As valrevexLabel
    Friend WithEvents Lnode As valrevexLabel
    Friend WithEvents Rtestout As valrevexComboBox
    Friend WithEvents Rtype As valrevexLabel
    Friend WithEvents Rnode As valrevexLabel
    Friend WithEvents Rring As valrevexLabel
    Friend WithEvents Rtestin As valrevexLabel
    Friend WithEvents Rber As valrevexLabel
    Friend WithEvents Rcnt As valrevexLabel
    Friend WithEvents Rstat As valrevexLabel
    Friend WithEvents Rvna As valrevexLabel
    Friend WithEvents Vp4pb As valrevexLabel
    Friend WithEvents Vp3pb As valrevexLabel
    Friend WithEvents Vp2pb As valrevexLabel
    Friend WithEvents Vp1pb As valrevexLabel
    Friend WithEvents Vp4unit As valrevexLabel
    Friend WithEvents Vp4ber As valrevexLabel
    Friend WithEvents Vp4cnt As valrevexLabel
    Friend WithEvents Vp4stat As valrevexLabel
    Friend WithEvents Vp4vna As valrevexLabel
    Friend WithEvents Vp3unit As valrevexLabel
    Friend WithEvents Vp3ber As valrevexLabel
    Friend WithEvents Vp3cnt As valrevexLabel
    Friend WithEvents Vp3stat As valrevexLabel
    Friend WithEvents Vp3vna As valrevexLabel
    Friend WithEvents Vp2unit As valrevexLabel
    Friend WithEvents Vp2ber As valrevexLabel
    Friend WithEvents Vp2cnt As valrevexLabel
    Friend WithEvents Vp2stat As valrevexLabel
    Friend WithEvents Vp2vna As valrevexLabel
    Friend WithEvents Vp1unit As valrevexLabel
    Friend WithEvents Vp1ber As valrevexLabel
    Friend WithEvents Vp1cnt As valrevexLabel
    Friend WithEvents Vp1stat As valrevexLabel
    Friend WithEvents Vp1vna As valrevexLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents grbSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox7 As valrevexComboBox
    Friend WithEvents ValrevexHeader15 As valrevexHeader
    Friend WithEvents ValrevexCheckBox3 As valrevexCheckBox
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents Remote2 As valrevexLabel
    Friend WithEvents Remote1 As valrevexLabel
    Friend WithEvents lblRemote2 As valrevexHeader
    Friend WithEvents lblRemote1 As valrevexHeader
    Friend WithEvents PortSpeLeft As valrevexCheckBox
    Friend WithEvents PortSpeRight As valrevexCheckBox
    Friend WithEvents PortVp1 As valrevexCheckBox
    Friend WithEvents PortVp4 As valrevexCheckBox
    Friend WithEvents PortVp3 As valrevexCheckBox
    Friend WithEvents PortVp2 As valrevexCheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RingHealth As valrevexLabel
    Friend WithEvents lblRingHealth As valrevexHeader
    Friend WithEvents TotalVideoIO As valrevexLabel
    Friend WithEvents TotalVMapper As valrevexLabel
    Friend WithEvents lblTotalVMapper As valrevexHeader
    Friend WithEvents lblTotalVideoIO As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents SyncMode As valrevexComboBox
    Friend WithEvents lblSyncMode As valrevexHeader
    Friend WithEvents VNA As valrevexSpinBoxText
    Friend WithEvents FrameMode As valrevexComboBox
    Friend WithEvents lblFrameMode As valrevexHeader
    Friend WithEvents Vm40Type As valrevexComboBox
    Friend WithEvents lblVm40Type As valrevexHeader
    Friend WithEvents lblVNA As valrevexHeader

End Class
