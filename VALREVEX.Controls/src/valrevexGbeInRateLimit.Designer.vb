Partial Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblBucket3 As System.Windows.Forms.Label
    Friend WithEvents lblBucket2 As System.Windows.Forms.Label
    Friend WithEvents lblBucket1 As System.Windows.Forms.Label
    Friend WithEvents Sep1 As System.Windows.Forms.Label
    Friend WithEvents sep2 As System.Windows.Forms.Label
    Friend WithEvents sep3 As System.Windows.Forms.Label
    Friend WithEvents sep4 As System.Windows.Forms.Label
    Friend WithEvents sep5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents brk1a As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Brk1b As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PQ0_1 As CheckboxClr
    Friend WithEvents PQ1_1 As CheckboxClr
    Friend WithEvents PQ2_1 As CheckboxClr
    Friend WithEvents PQ3_1 As CheckboxClr
    Friend WithEvents PQ0_2 As CheckboxClr
    Friend WithEvents PQ1_2 As CheckboxClr
    Friend WithEvents PQ2_2 As CheckboxClr
    Friend WithEvents PQ3_2 As CheckboxClr
    Friend WithEvents PQ0_3 As CheckboxClr
    Friend WithEvents PQ1_3 As CheckboxClr
    Friend WithEvents PQ2_3 As CheckboxClr
    Friend WithEvents PQ3_3 As CheckboxClr
    Friend WithEvents Unicast1 As CheckboxClr
    Friend WithEvents Unicast2 As CheckboxClr
    Friend WithEvents Unicast3 As CheckboxClr
    Friend WithEvents Multicast1 As CheckboxClr
    Friend WithEvents Multicast2 As CheckboxClr
    Friend WithEvents Multicast3 As CheckboxClr
    Friend WithEvents Broadcast1 As CheckboxClr
    Friend WithEvents Broadcast2 As CheckboxClr
    Friend WithEvents lblUnicast1 As System.Windows.Forms.Label
    Friend WithEvents lblUnicast2 As System.Windows.Forms.Label
    Friend WithEvents lblUnicast3 As System.Windows.Forms.Label
    Friend WithEvents lblMulticast1 As System.Windows.Forms.Label
    Friend WithEvents lblMulticast2 As System.Windows.Forms.Label
    Friend WithEvents lblMulticast3 As System.Windows.Forms.Label
    Friend WithEvents lblBroadcast1 As System.Windows.Forms.Label
    Friend WithEvents lblBroadcast2 As System.Windows.Forms.Label
    Friend WithEvents lblBroadcast3 As System.Windows.Forms.Label
    Friend WithEvents Broadcast3 As CheckboxClr
End Class
