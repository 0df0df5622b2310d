Partial Class Stm16
    Inherits UnitBaseControl

    'ClientStart Unit Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

            RemoveHandler TsiMain.PassError, AddressOf TransferError
            RemoveHandler TsiMain.CommittedChange, AddressOf OnTSIEdited

            MyBase.Unit = Nothing
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
