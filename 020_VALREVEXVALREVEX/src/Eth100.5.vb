Imports VALREVEX
Imports VALREVEX.Code
Imports System.Math
Imports VScrollBarEx
Partial Public Class Eth100

    Public Sub New()
        InitializeComponent()
        ' MouseEnter handlers are attached here rather than by Handles clauses. If a Handles
        ' clause were also added for one of these, that handler would run twice per event.
        AddHandler LanMode8.MouseEnter, AddressOf LanMode8_MouseEnter
        AddHandler LanMode7.MouseEnter, AddressOf LanMode7_MouseEnter
        AddHandler LanMode6.MouseEnter, AddressOf LanMode6_MouseEnter
        AddHandler LanMode5.MouseEnter, AddressOf LanMode5_MouseEnter
        AddHandler LanMode4.MouseEnter, AddressOf LanMode4_MouseEnter
        AddHandler LanMode3.MouseEnter, AddressOf LanMode3_MouseEnter
        AddHandler LanMode2.MouseEnter, AddressOf LanMode2_MouseEnter
        AddHandler LanMode1.MouseEnter, AddressOf LanMode1_MouseEnter
        AddHandler LanDist2.MouseEnter, AddressOf LanDist2_MouseEnter
        AddHandler LanDist3.MouseEnter, AddressOf LanDist3_MouseEnter
        AddHandler LanDist4.MouseEnter, AddressOf LanDist4_MouseEnter
        AddHandler LanDist5.MouseEnter, AddressOf LanDist5_MouseEnter
        AddHandler LanDist6.MouseEnter, AddressOf LanDist6_MouseEnter
        AddHandler LanDist7.MouseEnter, AddressOf LanDist7_MouseEnter
        AddHandler LanDist8.MouseEnter, AddressOf LanDist8_MouseEnter
        AddHandler LanDist1.MouseEnter, AddressOf LanDist1_MouseEnter
        AddHandler LanRate8.MouseEnter, AddressOf LanRate8_MouseEnter
        AddHandler LanRate7.MouseEnter, AddressOf LanRate7_MouseEnter
        AddHandler LanRate6.MouseEnter, AddressOf LanRate6_MouseEnter
        AddHandler LanRate5.MouseEnter, AddressOf LanRate5_MouseEnter
        AddHandler LanRate4.MouseEnter, AddressOf LanRate4_MouseEnter
        AddHandler LanRate3.MouseEnter, AddressOf LanRate3_MouseEnter
        AddHandler LanRate2.MouseEnter, AddressOf LanRate2_MouseEnter
        AddHandler LanRate1.MouseEnter, AddressOf LanRate1_MouseEnter
    End Sub

#Region "Private Mac and Lan Functions MOVE FUnCTIONS TO FORM LATER  "
    ''' <summary>
    ''' Every change to either neighbouring MAC label reruns InitApp, so updating both labels
    ''' runs it twice.
    ''' </summary>
    Private Sub MacAdr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MacLeft.TextChanged, MacRight.TextChanged

        InitApp()

    End Sub

    Private Sub Topology1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Topology1.TextChanged


    End Sub

#End Region
#Region "RATE DISTANCE MODES"
    ''' <summary>
    ''' Shows or Hides the Rates and Rates controls
    ''' </summary>
    ''' <param name="visible"></param>
    ''' <remarks></remarks>
    Private Sub ShowRatesDistModes(ByVal visible As Boolean)

        ' VB names ignore case, so Visible here is the visible parameter, not this control's
        ' own Visible property.
        LanRate1.Visible = Visible
        LanRate2.Visible = Visible
        LanRate3.Visible = Visible
        LanRate4.Visible = Visible
        LanRate5.Visible = Visible
        LanRate6.Visible = Visible
        LanRate7.Visible = Visible
        LanRate8.Visible = Visible

        LanDist1.Visible = Visible
        LanDist2.Visible = Visible
        LanDist3.Visible = Visible
        LanDist4.Visible = Visible
        LanDist5.Visible = Visible
        LanDist6.Visible = Visible
        LanDist7.Visible = Visible
        LanDist8.Visible = Visible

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

    ''' <summary>
    ''' Leaving any one rate label makes all 24 rate, distance and mode labels visible again,
    ''' whichever label was entered.
    ''' </summary>
    Private Sub LanRate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanRate8.MouseLeave, LanRate7.MouseLeave, LanRate6.MouseLeave, LanRate5.MouseLeave, LanRate4.MouseLeave, LanRate3.MouseLeave, LanRate2.MouseLeave, LanRate1.MouseLeave
        ShowRatesDistModes(True)
    End Sub
    Private Sub LanDist_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanDist2.MouseLeave, LanDist3.MouseLeave, LanDist4.MouseLeave, LanDist5.MouseLeave, LanDist6.MouseLeave, LanDist7.MouseLeave, LanDist8.MouseLeave, LanDist1.MouseLeave
        ShowRatesDistModes(True)
    End Sub
    Private Sub LanMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanMode7.MouseLeave, LanMode6.MouseLeave, LanMode5.MouseLeave, LanMode5.MouseLeave, LanMode4.MouseLeave, LanMode3.MouseLeave, LanMode2.MouseLeave, LanMode1.MouseLeave
        ShowRatesDistModes(True)
    End Sub
#End Region
#End Region
#Region "Monitor Mode Code"
    ''' <summary>
    ''' The mask is rebuilt from zero on every change, so clearing a box drops its flag. With
    ''' boxes 1 and 3 checked the result is MonitorMode1 Or MonitorMode3. The property is
    ''' written up to four times per click, with 0 as the first value.
    ''' </summary>
    Private Sub MonitorMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorMode3.CheckedChanged, MonitorMode2.CheckedChanged, MonitorMode1.CheckedChanged
        ' Set the acive monitor modes based on the states of each of the checkboxes.
        ValrevexEt100EthPortLine1.ActiveMonitorModes = 0
        If MonitorMode1.Checked Then ValrevexEt100EthPortLine1.ActiveMonitorModes = ValrevexEt100EthPortLine1.ActiveMonitorModes Or valrevexBaseCollection.MonitorMode1
        If MonitorMode2.Checked Then ValrevexEt100EthPortLine1.ActiveMonitorModes = ValrevexEt100EthPortLine1.ActiveMonitorModes Or valrevexBaseCollection.MonitorMode2
        If MonitorMode3.Checked Then ValrevexEt100EthPortLine1.ActiveMonitorModes = ValrevexEt100EthPortLine1.ActiveMonitorModes Or valrevexBaseCollection.MonitorMode3
    End Sub
#End Region
End Class
