Partial Public Class T1E1
    Inherits UnitBaseControl

#Region "Line Code Selection by GBE Type"
    ''' <summary>
    ''' Rebuilt on every dropdown so the choices follow the host's current product description;
    ''' LineCode3 and LineCode4 share this handler.
    ''' </summary>
    Private Sub LineCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineCode4.DropDown, LineCode3.DropDown
        Try
            Dim TemporaryList As New List(Of valrevexTree.valrevexTreeNode)
            ' If only VT100GE can access T1E1 units we will restrict this to ELECTRICAL ports
            ' If the user selects T1E1 ports on a VT100GPX, they must be electrical. Currently LOPT allow only 24 (not GBE24X)
            ' WHich were the first GBE
            If BmcCommPort.UnitDataObject.PRODUCT_DESC.ToUpper.StartsWith("VT100GE") OrElse BmcCommPort.UnitDataObject.PRODUCT_DESC.ToUpper.StartsWith("VT100GPX") Then

                TemporaryList.Add(New valrevexTree.valrevexTreeNode(AddCVI("T7204M:MODE_B8ZS", LinkBusFrame.GetGbeB8zsChoice)))
                TemporaryList.Add(New valrevexTree.valrevexTreeNode(AddCVI("T7204M:MODE_B3ZS", LinkBusFrame.GetGbeB3zsChoice)))
                CType(sender, valrevexComboBox).Nodes = TemporaryList
            Else
                ' Any other host product gets a single NONE entry, so no real line code can be
                ' picked.
                Dim unitNodes As List(Of valrevexTree.valrevexTreeNode) = New List(Of valrevexTree.valrevexTreeNode)
                unitNodes.Add(New valrevexTree.valrevexTreeNode(Translate("NONE")))
                CType(sender, valrevexComboBox).Nodes = unitNodes
            End If

        Catch exc As Exception
            ' A failure is shown to the user rather than escaping the dropdown event.
            ShowErrorMessage(exc.Message)
        End Try
    End Sub

#End Region
End Class
