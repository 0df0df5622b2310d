' Shows or hides the eight rate, eight distance and eight mode controls of Eth100 together, driven
' by a single flag.
Imports VALREVEX
Imports VALREVEX.Code
Imports System.Math
Imports VScrollBarEx
Partial Public Class Eth100


#Region "Private Mac and Lan Functions MOVE FUnCTIONS TO FORM LATER  "
#End Region
#Region "RATE DISTANCE MODES"
    ''' <summary>
    ''' Shows or Hides the Rates and Rates controls
    ''' </summary>
    ''' <param name="visible"></param>
    ''' <remarks></remarks>
    Private Sub ShowRatesDistModes(ByVal visible As Boolean)

        ' VB names are case-insensitive, so Visible here is the visible parameter, which shadows
        ' the class's own Visible property; each rate control takes the flag's value.
        LanRate1.Visible = Visible
        LanRate2.Visible = Visible
        LanRate3.Visible = Visible
        LanRate4.Visible = Visible
        LanRate5.Visible = Visible
        LanRate6.Visible = Visible
        LanRate7.Visible = Visible
        LanRate8.Visible = Visible

        ' The distance controls follow the same flag, so these groups are shown or hidden as one
        ' set.
        LanDist1.Visible = Visible
        LanDist2.Visible = Visible
        LanDist3.Visible = Visible
        LanDist4.Visible = Visible
        LanDist5.Visible = Visible
        LanDist6.Visible = Visible
        LanDist7.Visible = Visible
        LanDist8.Visible = Visible

        ' The mode controls finish the set: passing False hides all 24 controls, and True shows
        ' them.
        LanMode1.Visible = Visible
        LanMode2.Visible = Visible
        LanMode3.Visible = Visible
        LanMode4.Visible = Visible
        LanMode5.Visible = Visible
        LanMode6.Visible = Visible
        LanMode7.Visible = Visible
        LanMode8.Visible = Visible

    End Sub

#Region "MOUSE EVENTS"

#End Region
#End Region
#Region "Monitor Mode Code"
#End Region
End Class
