Imports System.Threading
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX.VALREVEX

Namespace UnitScreens

    ''' <summary>
    ''' The unit screen host (UnitBaseControl) with its first screen, Sync, on the stand-in unit
    ''' R1N2-SYNC-L of the service stand-in (companion R1N2-SYNC-R). The screen is driven through
    ''' its contract, IUnitCustomControl, as the client's unit window drives it.
    ''' </summary>
    Public Class SyncScreenTests
        Implements IDisposable

        Private Const SyncLeft As Integer = 1019
        Private Const SyncRight As Integer = 1020
        Private ReadOnly m_Server As IServer
        Private ReadOnly m_Screen As Sync
        Private ReadOnly m_Host As IUnitCustomControl

        Public Sub New()
            m_Server = New Global.VALREVEX.Service.Data.COM.Server(New Global.VALREVEX.TextLogProvider(Nothing))
            For i As Integer = 1 To 200
                If m_Server.Root IsNot Nothing Then Exit For
                Thread.Sleep(50)
            Next
            m_Screen = New Sync()
            m_Host = m_Screen
            m_Host.H7System = m_Server
            m_Host.Unit = SyncUnit(SyncLeft)
            m_Host.Awake()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Host.Sleep()
            m_Screen.Dispose()
            m_Server.Dispose()
        End Sub

        Private Function SyncUnit(id As Integer) As IUnit
            Return CType(m_Server.GetEntityByID(id), IUnit)
        End Function

        Private Function Find(Of T As Control)(name As String) As T
            Return CType(m_Screen.Controls.Find(name, True).Single(), T)
        End Function

        Private Function ModeIndex() As Integer
            Return SyncUnit(SyncLeft).Groups()(0).DatapointIndexByName("Mode")
        End Function

        ''' <summary>The configure request of the screen's edits as rows of (unit, group, datapoint, item, value).</summary>
        Private Function ConfigureRows(bothSides As Boolean) As List(Of Object())
            Dim indices As Array = Nothing, values As Array = Nothing
            m_Host.Configure(bothSides, indices, values)
            Dim rows As New List(Of Object())
            If indices Is Nothing Then Return rows
            For i As Integer = 0 To values.Length - 1
                rows.Add(New Object() {CULng(indices.GetValue(i, 0)), CInt(indices.GetValue(i, 1)), CInt(indices.GetValue(i, 2)), CInt(indices.GetValue(i, 3)), CStr(values.GetValue(i))})
            Next
            Return rows
        End Function

        <Fact>
        Public Sub Sync_ShowsTheUnitsValues_AndAChangeIsWrittenAndReadBack()
            Dim mode = Find(Of ComboBox)("Mode")
            Assert.Equal("Bits", mode.Text)
            Assert.Equal("Locked", Find(Of Control)("FLock").Text.Trim())

            mode.SelectedIndex = mode.Items.IndexOf("Internal")
            Assert.True(m_Host.CanConfigure)
            Dim rows = ConfigureRows(False)

            Assert.Equal(1, rows.Count)
            Assert.Equal(New Object() {CULng(SyncLeft), 0, ModeIndex(), 0, "Internal"}, rows(0))
            Dim session As Integer = m_Server.CreateConfigSessionOld("admin", Global.VALREVEX.Static.GetPsw("admin"), 600)
            Try
                m_Server.SetDatapointValue(CULng(rows(0)(0)), CUInt(rows(0)(1)), CUInt(rows(0)(2)), CUInt(rows(0)(3)), session, CStr(rows(0)(4)))
                Assert.Equal("Internal", SyncUnit(SyncLeft).Groups()(0).Datapoints(ModeIndex()).Value(0))
            Finally
                m_Server.SetDatapointValue(CULng(SyncLeft), 0, CUInt(ModeIndex()), 0, session, "Bits")
                m_Server.KillConfigSession()
            End Try
        End Sub

        <Fact>
        Public Sub ConfigureBothSides_AddsTheCompanionsRow_OnlyWithAMatchingCompanion()
            Dim mode = Find(Of ComboBox)("Mode")
            mode.SelectedIndex = mode.Items.IndexOf("Line")
            Assert.Equal(1, ConfigureRows(True).Count)      ' no companion: this side only
            m_Host.ConfigureDone(ConfigureResult.Failed)

            m_Host.UnitCompanion = SyncUnit(SyncRight)
            mode.SelectedIndex = mode.Items.IndexOf("Internal")
            Dim rows = ConfigureRows(True)

            Assert.Equal(2, rows.Count)
            Assert.Equal(New Object() {CULng(SyncLeft), 0, ModeIndex(), 0, "Internal"}, rows(0))
            Assert.Equal(New Object() {CULng(SyncRight), 0, ModeIndex(), 0, "Internal"}, rows(1))
        End Sub

        <Theory>
        <InlineData(ConfigureResult.Success)>
        <InlineData(ConfigureResult.Failed)>
        Public Sub ConfigureDone_SuccessOrFailed_KeepsTheUndoEntryAndEndsTheEdit(result As ConfigureResult)
            Dim mode = Find(Of ComboBox)("Mode")
            mode.SelectedIndex = mode.Items.IndexOf("Internal")
            ConfigureRows(False)
            m_Host.ConfigureDone(result)
            Assert.True(m_Host.CanUndo)
            Assert.False(m_Host.CanConfigure)

            Dim indices As Array = Nothing, values As Array = Nothing
            m_Host.Undo(indices, values)
            Assert.Equal("Bits", CStr(values.GetValue(0)))
            Assert.False(m_Host.CanUndo)
        End Sub

        <Fact>
        Public Sub Paste_SetsTheControlsWhoseGroupAndDatapointNamesMatch()
            Dim dp As Integer = ModeIndex()
            Dim items As New List(Of Global.VALREVEX.InventoryItem) From {
                New Global.VALREVEX.InventoryItem With {.GroupIndex = 0, .GroupName = "Other", .DatapointIndex = dp, .DatapointName = "Mode", .ArrayIndex = 0, .Value = "Line"},
                New Global.VALREVEX.InventoryItem With {.GroupIndex = 0, .GroupName = "Sync", .DatapointIndex = dp, .DatapointName = "Mode", .ArrayIndex = 0, .Value = "Internal"}}

            m_Host.Paste(8, 0, items)

            Assert.Equal("Internal", Find(Of ComboBox)("Mode").Text)
            Assert.True(m_Host.CanConfigure)
            Assert.Equal("Internal", CStr(ConfigureRows(False)(0)(4)))
        End Sub

        <Fact>
        Public Sub Copy_TakesTheReadWriteDatapointsOnly()
            Dim data As IList(Of Global.VALREVEX.InventoryItem) = Nothing
            m_Host.Copy(data)

            Assert.Contains(data, Function(i) i.DatapointName = "Mode" AndAlso i.Value = "Bits")
            Assert.Equal(2, data.Where(Function(i) i.DatapointName = "Framing").Count())
            Assert.DoesNotContain(data, Function(i) i.DatapointName = "FreqLock")
        End Sub

        <Fact>
        Public Sub Mode_Line_GreysTheBitsTieAndOffsetColumns()
            Dim mode = Find(Of ComboBox)("Mode")
            Assert.False(Find(Of valrevexLabel)("TieA").valrevexDisableText)
            mode.SelectedIndex = mode.Items.IndexOf("Line")
            Assert.True(Find(Of valrevexLabel)("TieA").valrevexDisableText)
            Assert.True(Find(Of valrevexLabel)("FofsB").valrevexDisableText)
            mode.SelectedIndex = mode.Items.IndexOf("Internal")
            Assert.False(Find(Of valrevexLabel)("mTieA").valrevexDisableText)
        End Sub

    End Class

End Namespace
