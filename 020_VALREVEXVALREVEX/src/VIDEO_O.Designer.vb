Partial Class VIDEO_O
    Inherits UnitBaseControl

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tpAudio As System.Windows.Forms.TabPage
    Friend WithEvents grbAudioStatus As System.Windows.Forms.GroupBox
    Friend WithEvents AudioBitRate As ValrevexControls.valrevexLabel
    Friend WithEvents lblAudioBitRate As ValrevexControls.valrevexHeader
    Friend WithEvents lblWanted As System.Windows.Forms.Label
    Friend WithEvents lblQuantizing As ValrevexControls.valrevexHeader
    Friend WithEvents lblFarEnd As System.Windows.Forms.Label
    Friend WithEvents lblBoot As System.Windows.Forms.Label
    Friend WithEvents GainBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents StereoBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents QuantizationBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents FrequencyResponseBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents GainFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents StereoFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents AudioFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents QuantizationFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents FrequencyResponseFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents AudioMargin As ValrevexControls.valrevexLabel
    Friend WithEvents lblAudioMargin As ValrevexControls.valrevexHeader
    Friend WithEvents lblLocalTest As ValrevexControls.valrevexHeader
    Friend WithEvents AudioAlert As ValrevexControls.valrevexCheckBox
    Friend WithEvents LocalTest As ValrevexControls.valrevexComboBox
    Friend WithEvents CurrentGain As ValrevexControls.valrevexLabel
    Friend WithEvents lblCurrentGain As ValrevexControls.valrevexHeader
    Friend WithEvents SamplingRateBoot As ValrevexControls.valrevexLabel
    Friend WithEvents AudioTestBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents AudioTestFar As ValrevexControls.valrevexLabel
    Friend WithEvents lblAudioTestBoot As ValrevexControls.valrevexHeader
    Friend WithEvents lblGainBoot As ValrevexControls.valrevexHeader
    Friend WithEvents SamplingRateFarEnd As ValrevexControls.valrevexLabel
    Friend WithEvents lblFrequencyResponseBoot As ValrevexControls.valrevexHeader
    Friend WithEvents lblSamplingRateBoot As ValrevexControls.valrevexHeader
    Friend WithEvents lblAudioBootEnabled As ValrevexControls.valrevexHeader
    Friend WithEvents lblStereoBoot As ValrevexControls.valrevexHeader
    Friend WithEvents cvCount As ValrevexControls.valrevexLabel
    Friend WithEvents BufferStatus As ValrevexControls.valrevexLabel
    Friend WithEvents AudioMode As ValrevexControls.valrevexLabel
    Friend WithEvents lblAudioMode As ValrevexControls.valrevexHeader
    Friend WithEvents lblcvCount As ValrevexControls.valrevexHeader
    Friend WithEvents lblBufferStatus As ValrevexControls.valrevexHeader
    Friend WithEvents AudioTestWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents GainWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents StereoWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents QuantizationWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents FrequencyResponseWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents SamplingRateWanted As ValrevexControls.valrevexLabel
    Friend WithEvents grbUnitID As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Shelf As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Rack As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblSlot As ValrevexControls.valrevexHeader
    Friend WithEvents lblShelf As ValrevexControls.valrevexHeader
    Friend WithEvents lblRack As ValrevexControls.valrevexHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grbVideoSource As System.Windows.Forms.GroupBox
    Friend WithEvents VideoSourceBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents lblVideoSourceWanted As ValrevexControls.valrevexHeader
    Friend WithEvents lblVideoSourceBoot As ValrevexControls.valrevexHeader
    Friend WithEvents CC1 As ValrevexControls.valrevexLabel
    Friend WithEvents CC2 As ValrevexControls.valrevexLabel
    Friend WithEvents lblVideoInputAlert As ValrevexControls.valrevexHeader
    Friend WithEvents VideoSourceWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents VideoSourceRemote As ValrevexControls.valrevexLabel
    Friend WithEvents lblVideoSourceRemote As ValrevexControls.valrevexHeader
    Friend WithEvents InterlacedWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents BitRateWanted As ValrevexControls.valrevexComboBox
    Friend WithEvents FrameRateRemote As ValrevexControls.valrevexLabel
    Friend WithEvents BitRateRemote As ValrevexControls.valrevexLabel
    Friend WithEvents InterlacedRemote As ValrevexControls.valrevexLabel
    Friend WithEvents lblFrameRateBoot As ValrevexControls.valrevexHeader
    Friend WithEvents lblBitRateBoot As ValrevexControls.valrevexHeader
    Friend WithEvents lblInterlacedBoot As ValrevexControls.valrevexHeader
    Friend WithEvents BitRateBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents InterlacedBoot As ValrevexControls.valrevexComboBox
    Friend WithEvents grbVideoQuality As System.Windows.Forms.GroupBox
    Friend WithEvents tpMain1 As System.Windows.Forms.TabPage
    Friend WithEvents tpMain2 As System.Windows.Forms.TabPage
    Friend WithEvents grbAudioQuality As System.Windows.Forms.GroupBox
    Friend WithEvents AudioWantedEnabled As ValrevexControls.valrevexComboBox
    Friend WithEvents AudioBootEnabled As ValrevexControls.valrevexComboBox
    Friend WithEvents grbFarendAgsStatus As System.Windows.Forms.GroupBox
    Friend WithEvents grbRcvAudioPackets As System.Windows.Forms.GroupBox
    Friend WithEvents cvRate As ValrevexControls.valrevexLabel
    Friend WithEvents grpAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbVideoAlarms As System.Windows.Forms.GroupBox
End Class
