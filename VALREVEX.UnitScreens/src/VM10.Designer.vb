Partial Class VM10

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (cmUsage Is Nothing) Then
                cmUsage.Dispose()
                cmUsage = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents TabVmStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents grbJifport As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblJpTestOut As valrevexHeader
    Friend WithEvents lblUsageOut As valrevexHeader
    Friend WithEvents lblJpUsageIn As valrevexHeader
    Friend WithEvents lblJpCount As valrevexHeader
    Friend WithEvents lblJpBer As valrevexHeader
    Friend WithEvents lblJpStatus As valrevexHeader
    Friend WithEvents lblJpVna As valrevexHeader
    Friend WithEvents lblJpTestIn As valrevexHeader
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grbVport As System.Windows.Forms.GroupBox
    Friend WithEvents lblVpVna As valrevexHeader
    Friend WithEvents vp4UsageOut As valrevexLabel
    Friend WithEvents vp4Cnt As valrevexLabel
    Friend WithEvents vp4UsageIn As valrevexLabel
    Friend WithEvents vp4Ber As valrevexLabel
    Friend WithEvents vp4Status As valrevexLabel
    Friend WithEvents vp4Vna As valrevexLabel
    Friend WithEvents vp3UsageOut As valrevexLabel
    Friend WithEvents vp3Cnt As valrevexLabel
    Friend WithEvents vp3UsageIn As valrevexLabel
    Friend WithEvents vp3Ber As valrevexLabel
    Friend WithEvents vp3Status As valrevexLabel
    Friend WithEvents vp3Vna As valrevexLabel
    Friend WithEvents vp2UsageOut As valrevexLabel
    Friend WithEvents vp2Cnt As valrevexLabel
    Friend WithEvents vp2UsageIn As valrevexLabel
    Friend WithEvents vp2Ber As valrevexLabel
    Friend WithEvents vp2Status As valrevexLabel
    Friend WithEvents vp2Vna As valrevexLabel
    Friend WithEvents vp1UsageOut As valrevexLabel
    Friend WithEvents vp1Cnt As valrevexLabel
    Friend WithEvents vp1UsageIn As valrevexLabel
    Friend WithEvents vp1Ber As valrevexLabel
    Friend WithEvents vp1Status As valrevexLabel
    Friend WithEvents vp1Vna As valrevexLabel
    Friend WithEvents lblvpUsageOut As valrevexHeader
    Friend WithEvents lblVpCnt As valrevexHeader
    Friend WithEvents lblvpUsageIn As valrevexHeader
    Friend WithEvents lblVpBer As valrevexHeader
    Friend WithEvents lblvpStatus As valrevexHeader
    Friend WithEvents vpType As valrevexHeader
    Friend WithEvents vpPdlBrd As valrevexHeader
    Friend WithEvents vp1Type As valrevexLabel
    Friend WithEvents vp1Pdlbrd As valrevexLabel
    Friend WithEvents vp2Pdlbrd As valrevexLabel
    Friend WithEvents vp2Type As valrevexLabel
    Friend WithEvents vp3Pdlbrd As valrevexLabel
    Friend WithEvents vp3Type As valrevexLabel
    Friend WithEvents vp4Pdlbrd As valrevexLabel
    Friend WithEvents vp4Type As valrevexLabel
    Friend WithEvents grbsetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblVna As valrevexHeader
    Friend WithEvents lblVmType As valrevexHeader
    Friend WithEvents lblBerThresh As valrevexHeader
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents lblPll As valrevexHeader
    Friend WithEvents pllVoltage As valrevexLabel
    Friend WithEvents JifXmtTestL As valrevexComboBox
    Friend WithEvents JifUsageInL As valrevexLabel
    Friend WithEvents JifUsageOutL As valrevexLabel
    Friend WithEvents JifCntL As valrevexLabel
    Friend WithEvents JifBerL As valrevexLabel
    Friend WithEvents JifStatusL As valrevexLabel
    Friend WithEvents JifVnaL As valrevexLabel
    Friend WithEvents JifXmtTestR As valrevexComboBox
    Friend WithEvents JifUsageInR As valrevexLabel
    Friend WithEvents JifUsageOutR As valrevexLabel
    Friend WithEvents JifCntR As valrevexLabel
    Friend WithEvents JifBerR As valrevexLabel
End Class
