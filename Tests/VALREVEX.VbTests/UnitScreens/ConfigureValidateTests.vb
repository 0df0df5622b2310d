Namespace UnitScreens

    ''' <summary>
    ''' The refusal of the unit screens that override ConfigureValidate with the Rack/Shelf/Slot
    ''' prompt, in the client's unit window on the service stand-in (one row per screen: each
    ''' override is its own code).
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class ConfigureValidateTests

        ''' <summary>
        ''' A Slot change asks first; Cancel refuses the configure: the box shows its message,
        ''' nothing reaches the service and the edit stays on the screen.
        ''' </summary>
        <Theory>
        <InlineData("R2N1-DTT")>
        <InlineData("R2N1-FXO")>
        <InlineData("R2N1-2WVF")>
        <InlineData("R2N1-64K_G703")>
        <InlineData("R2N1-FXS")>
        <InlineData("R2N1-DTTX")>
        <InlineData("R2N1-HS")>
        <InlineData("R2N1-NX64")>
        <InlineData("R2N1-DTTR")>
        <InlineData("R2N1-NX64F")>
        <InlineData("R2N1-LS")>
        <InlineData("R2N1-4WVF08")>
        <InlineData("R2N1-FXS32")>
        <InlineData("R2N1-4WVF")>
        <InlineData("R2N1-FXO42")>
        <InlineData("R2N1-4WVF28")>
        <InlineData("R2N3-OCUDP")>
        <InlineData("R1N1-PTM")>
        <InlineData("R1N1-CDAX")>
        <InlineData("R2N3-VIDEO_O")>
        <InlineData("R1N1-CDAXold")>
        <InlineData("R2N3-VID4")>
        <InlineData("R1N1-CDAXv3")>
        <InlineData("R1N1-CIO")>
        <InlineData("R2N3-VIDEO_I")>
        <InlineData("R2N2-ET10")>
        <InlineData("R2N2-ETHR")>
        <InlineData("R1N2-DS3")>
        <InlineData("R1N2-LSSYNC")>
        <InlineData("R1N2-TSYNC")>
        <InlineData("R1N2-JSYNC")>
        <InlineData("R2N2-DS1Q")>
        <InlineData("R2N2-E1")>
        <InlineData("R2N2-JDS1")>
        <InlineData("R2N2-JFDM")>
        <InlineData("R2N2-JIF")>
        <InlineData("R2N2-JIFE1")>
        <InlineData("R2N2-JIFS")>
        <InlineData("R2N2-JIFTIE")>
        Public Sub SlotChangeNotConfirmed_IsNotConfigured(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim slot = Find(Of NumericUpDown)(screen, "Slot")
                Dim before As String = w.ServiceValue(0, "Slot")
                w.OpenSession()
                slot.Value = slot.Value + 1
                Application.DoEvents()
                Dim asked = AnswerBox("Configure Rack, Shelf, Slot", "Cancel")
                Assert.Equal(Global.VALREVEX.ConfigureResult.NoChange, w.Main.UnitView.Configure(False))
                Assert.StartsWith("You are attempting to change Rack, Shelf, and/or Slot", asked())
                Assert.Equal(before, w.ServiceValue(0, "Slot"))
                Assert.True(w.Main.UnitView.Screen.CanConfigure)
            End Using
        End Sub

    End Class

End Namespace
