Partial Class VIDEO_I
    Inherits UnitBaseControl

    'Contrôle remplaçant la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputStatus2 As valrevexLabel
    Friend WithEvents InputStatus1 As valrevexLabel
    Friend WithEvents lblCctMode As valrevexHeader
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents XmtStatus3 As valrevexLabel
    Friend WithEvents XmtStatus4 As valrevexLabel
    Friend WithEvents XmtStatus5 As valrevexLabel
    Friend WithEvents XmtStatus6 As valrevexLabel
    Friend WithEvents XmtStatus7 As valrevexLabel
    Friend WithEvents XmtStatus8 As valrevexLabel
    Friend WithEvents XmtStatus9 As valrevexLabel
    Friend WithEvents XmtStatus10 As valrevexLabel
    Friend WithEvents XmtStatus11 As valrevexLabel
    Friend WithEvents XmtStatus12 As valrevexLabel
    Friend WithEvents XmtStatus13 As valrevexLabel
    Friend WithEvents XmtStatus14 As valrevexLabel
    Friend WithEvents XmtStatus15 As valrevexLabel
    Friend WithEvents XmtStatus16 As valrevexLabel
    Friend WithEvents XmtStatus2 As valrevexLabel
    Friend WithEvents XmtStatus1 As valrevexLabel
    Friend WithEvents lblForeignAlarm As valrevexHeader
    Friend WithEvents CctForce16 As valrevexComboBox
    Friend WithEvents CctForce15 As valrevexComboBox
    Friend WithEvents CctForce14 As valrevexComboBox
    Friend WithEvents CctForce13 As valrevexComboBox
    Friend WithEvents CctForce12 As valrevexComboBox
    Friend WithEvents CctForce11 As valrevexComboBox
    Friend WithEvents CctForce10 As valrevexComboBox
    Friend WithEvents CctForce9 As valrevexComboBox
    Friend WithEvents CctForce8 As valrevexComboBox
    Friend WithEvents CctForce7 As valrevexComboBox
    Friend WithEvents CctForce6 As valrevexComboBox
    Friend WithEvents CctForce5 As valrevexComboBox
    Friend WithEvents CctForce4 As valrevexComboBox
    Friend WithEvents CctForce3 As valrevexComboBox
    Friend WithEvents CctForce2 As valrevexComboBox
    Friend WithEvents CctForce1 As valrevexComboBox
    Friend WithEvents lblCctForce As valrevexHeader
    Friend WithEvents ForeignAlarm3 As valrevexLabel
    Friend WithEvents ForeignAlarm4 As valrevexLabel
    Friend WithEvents ForeignAlarm5 As valrevexLabel
    Friend WithEvents ForeignAlarm6 As valrevexLabel
    Friend WithEvents ForeignAlarm7 As valrevexLabel
    Friend WithEvents ForeignAlarm8 As valrevexLabel
    Friend WithEvents ForeignAlarm9 As valrevexLabel
    Friend WithEvents ForeignAlarm10 As valrevexLabel
    Friend WithEvents ForeignAlarm11 As valrevexLabel
    Friend WithEvents ForeignAlarm12 As valrevexLabel
    Friend WithEvents ForeignAlarm13 As valrevexLabel
    Friend WithEvents ForeignAlarm14 As valrevexLabel
    Friend WithEvents ForeignAlarm15 As valrevexLabel
    Friend WithEvents ForeignAlarm16 As valrevexLabel
    Friend WithEvents ForeignAlarm2 As valrevexLabel
    Friend WithEvents ForeignAlarm1 As valrevexLabel
    Friend WithEvents ExtInput3 As valrevexLabel
    Friend WithEvents ExtInput4 As valrevexLabel
    Friend WithEvents ExtInput5 As valrevexLabel
    Friend WithEvents ExtInput6 As valrevexLabel
    Friend WithEvents ExtInput7 As valrevexLabel
    Friend WithEvents ExtInput8 As valrevexLabel
    Friend WithEvents ExtInput9 As valrevexLabel
    Friend WithEvents ExtInput10 As valrevexLabel
    Friend WithEvents ExtInput11 As valrevexLabel
    Friend WithEvents ExtInput12 As valrevexLabel
    Friend WithEvents ExtInput13 As valrevexLabel
    Friend WithEvents ExtInput14 As valrevexLabel
    Friend WithEvents ExtInput15 As valrevexLabel
    Friend WithEvents ExtInput16 As valrevexLabel
    Friend WithEvents ExtInput2 As valrevexLabel
    Friend WithEvents ExtInput1 As valrevexLabel
    Friend WithEvents lblExtInput As valrevexHeader
    Friend WithEvents lblInput2 As System.Windows.Forms.Label
    Friend WithEvents lblInput3 As System.Windows.Forms.Label
    Friend WithEvents lblInput4 As System.Windows.Forms.Label
    Friend WithEvents lblInput5 As System.Windows.Forms.Label
    Friend WithEvents lblInput6 As System.Windows.Forms.Label
    Friend WithEvents lblInput7 As System.Windows.Forms.Label
    Friend WithEvents lblInput8 As System.Windows.Forms.Label
    Friend WithEvents lblInput9 As System.Windows.Forms.Label
    Friend WithEvents lblInput10 As System.Windows.Forms.Label
    Friend WithEvents lblInput11 As System.Windows.Forms.Label
    Friend WithEvents lblInput12 As System.Windows.Forms.Label
    Friend WithEvents lblInput13 As System.Windows.Forms.Label
    Friend WithEvents lblInput14 As System.Windows.Forms.Label
    Friend WithEvents lblInput15 As System.Windows.Forms.Label
    Friend WithEvents lblInput16 As System.Windows.Forms.Label
    Friend WithEvents lblInput1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCctDelay As valrevexHeader
    Friend WithEvents tpAudio As System.Windows.Forms.TabPage

    Friend WithEvents lblInUse As System.Windows.Forms.Label
    Friend WithEvents lblWanted As System.Windows.Forms.Label
    Friend WithEvents lblForce As System.Windows.Forms.Label

    Friend WithEvents QuantizationNow As valrevexLabel
    Friend WithEvents FrequencyResponseNow As valrevexLabel
    Friend WithEvents QuantizationWanted As valrevexLabel
    Friend WithEvents FrequencyResponseWanted As valrevexLabel
End Class
