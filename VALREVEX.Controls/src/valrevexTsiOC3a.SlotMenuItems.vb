' Declares sixteen menu items of this user control as Friend WithEvents fields, so code in the
' same assembly can reach them, and any handlers attached with Handles follow whichever MenuItem
' is assigned.
Partial Class valrevexTsiOC3a
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each field starts as Nothing, so its handlers fire only after a MenuItem is assigned;
    ''' assigning a new item moves them to it.
    ''' </summary>
    Friend WithEvents SlotB3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotB4 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotSpeA As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotSpeB As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortA As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortB As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwA As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortSlot1A As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortSlot2A As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortSlot3A As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortSlot4A As System.Windows.Forms.MenuItem
    Friend WithEvents CbwSlotPortA As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotA4 As System.Windows.Forms.MenuItem

End Class
