' Recolours whichever of the seven slot-status labels raised TextChanged, choosing the colour from
' that label's NumericValue: lime when in sync, yellow when out of sync, the standard control
' colour when not installed, and red otherwise.
Imports valrevexObjects
Imports VALREVEX.Defs.Belneren.CDAXold
Imports VALREVEX.Defs.Belneren.CDAXold.HwDefs
Imports VALREVEX.Defs.Belneren.CDAXold.HwDefsQcx

Partial Public Class CDAXold

    Private Sub SlotStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        SlotStatus1.TextChanged, _
        SlotStatus2.TextChanged, _
        SlotStatus3.TextChanged, _
        SlotStatus4.TextChanged, _
        SlotStatus5.TextChanged, _
        SlotStatus6.TextChanged, _
        SlotStatus7.TextChanged

        Select Case CType(sender, valrevexLabel).NumericValue
            Case valrevexLabel.valrevexLabelStates.In_Sync
                CType(sender, valrevexLabel).BackColor = Color.Lime
            Case valrevexLabel.valrevexLabelStates.Out_of_Sync
                CType(sender, valrevexLabel).BackColor = Color.Yellow
            Case valrevexLabel.valrevexLabelStates.Not_Installed
                CType(sender, valrevexLabel).BackColor = SystemColors.Control
            ' Any NumericValue other than the three named states shows red.
            Case Else
                CType(sender, valrevexLabel).BackColor = Color.Red
        End Select

    End Sub

End Class
