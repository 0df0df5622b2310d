Partial Public Class CDAX
  Inherits UnitBaseControl

  Private Sub PortPChBCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Try
      Dim mn As System.Windows.Forms.MenuItem
      Dim xConnect, PChConn As valrevexCrossConnect
      Dim hp As Global.VALREVEX.HairPinMode
      Dim lTS As Global.VALREVEX.PortChannel
      Dim aTrunk As Integer

      mn = CType(sender, System.Windows.Forms.MenuItem)
      ' A failed cast lands in the Catch and is reported.
      xConnect = CType(mn.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
      ' Clicked row 1 maps to trunk channel index 0.
      aTrunk = xConnect.ClickedRow - 1
      PChConn = xConnectCols(3)
      lTS = xConnect.Port.Channel(aTrunk)
      ' see if the PChB has already been assigned to a PChA
      ClearHairpinnedChannel(lTS, xConnect.Port.PortNumber)
      hp = GetHairPinMode(xConnect, PChConn)

      ' make the connections in both columns
      xConnect.AssignPtmChannel(aTrunk, 3, mn.Index, hp, 1, True) 'side a
      ' The menu item position is the B-side channel, and each column records the other's column
      ' (3 or 0) and index.
      PChConn.AssignPtmChannel(mn.Index, 0, aTrunk, hp, 1, True) 'side z

    Catch ex As System.Exception
      TransferError(ex, Me.Name & ".PortPChBCh_Click")
    End Try
  End Sub

End Class
