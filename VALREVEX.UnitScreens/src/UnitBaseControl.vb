' Hosts the datapoint controls of one unit screen. It binds a unit, keeps the controls in numbered
' collections, refreshes the selected collection from the unit on a one-second timer, and turns
' edits into configure, undo, copy and paste batches. Setting Unit resets everything through Reset
' and Sleep, rebuilds the per-group state, and calls Awake again if the screen was active. Awake
' and InitSelectedCollection subscribe the selected collection's groups and start the timer. Each
' tick starts a BackgroundWorker that refreshes the unit's subscriptions off the UI thread, and
' its completion handler copies fresh group values into unedited controls. Configure records the
' controls it sent on two parallel undo stacks, which ConfigureDone keeps or pops and Undo later
' replays.
Imports VALREVEX.Service.Data
Imports System.Collections.Generic
Imports System.Linq
Imports System.Runtime.InteropServices
Imports VALREVEX.Service.Extensions
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports VALREVEX.Service.Communication
Imports System.Windows.Forms
Imports System.Linq.Expressions

Public Partial Class UnitBaseControl
    Inherits UserControl
    Implements IUnitCustomControl

    ''' <summary>
    ''' Starts with one empty control collection and one group slot, so CollectionAt(0) and
    ''' m_Groups(0) exist before any unit is set. The timer is created stopped with a 1000 ms
    ''' period, and only Awake starts it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        m_ValrevexCollections = New ArrayList(1)
        m_ValrevexCollections.Add(New ValrevexControlsSet)

        m_Groups(0) = New DataGroup
        m_UndoIndicesCollection = New Collection
        m_UndoBothSidesCollection = New Collection
        m_TickTimer = New Timer
        m_TickTimer.Enabled = False
        m_TickTimer.Interval = 1000
        ' Date.MaxValue marks that no run of missing group data is being timed; RunWorkerCompleted
        ' compares against it.
        m_NoDataTime = Date.MaxValue
    End Sub

    ''' <summary>
    ''' The three events are private, but they reach the host through the IUnitCustomControl event
    ''' members they implement. firePassError, fireValueChanged and Toss let derived screens raise
    ''' them.
    ''' </summary>
    <CLSCompliant(False)>
    Private Event ValueChanged As ValueChangeHandler Implements IUnitCustomControl.OnValueChanged
    <CLSCompliant(False)>
    Private Event PassError As PassErrorHandler Implements IUnitCustomControl.OnError
    <CLSCompliant(False)>
    Private Event Navigate As NavigateHandler Implements IUnitCustomControl.OnNavigate

    Protected Overridable Property H7System() As Service.Data.IServer Implements IUnitCustomControl.H7System
        Get
            Return Me.m_H7System
        End Get
        Set(ByVal value As Service.Data.IServer)
            Me.m_H7System = value
        End Set
    End Property

    Protected Overridable Property Unit() As Service.Data.IUnit Implements IUnitCustomControl.Unit
        Set(ByVal Value As Service.Data.IUnit)
            ' Everything in the setter is guarded. A failure leaves the screen unable to configure
            ' and is reported through PassError, and the Finally clears the help label even after
            ' the early Exit Property.
            Try
                GUIDebug.AddMessage(Function() Me.m_Active, "CDAXv3", Nothing)

                ' The active state is read before Reset because Reset calls Sleep, which clears
                ' m_Active; this saved value decides whether Awake runs at the end.
                Dim wasActive As Boolean = Me.m_Active
                Reset()
                Me.m_Unit = Value

                ' A Nothing unit leaves the screen reset and asleep, and it is not woken again.
                If Me.m_Unit Is Nothing Then
                    Exit Property
                End If

                ' The configure rows address the unit as the server does: by its physical ID
                ' (IServer.SetDatapointValue looks the unit up with GetEntityByID).
                m_UnitId = CULng(Me.m_Unit.PhysicalID)
                m_UnitOption = Me.m_Unit.Option
                m_UnitType = m_Unit.ModelName

                m_Local = m_Unit.IsLocal
                ' Slot marks from ClearPathElement belong to the previous unit and are dropped.
                ' Local units carry no path, so PathElement returns 255 for them.
                m_ClearedPathElements = Nothing
                If m_Local Then
                    m_PathElements = Nothing
                Else
                    ' If reading the path throws, m_PathElements stays Nothing as Reset left it,
                    ' and PathElement and the group-disable check below treat that as no path.
                    Try
                        m_PathElements = m_Unit.PathElements
                    Catch
                    End Try
                End If

                ' Cleared before the group work so that SubscribeGroup and the refresh handler
                ' accept the new unit.
                m_ResetState = False

                Dim NumOfGrps As Integer = m_Unit.Groups.Count
                ' ReDim without Preserve drops all existing DataGroup objects, so every slot is
                ' recreated. When the count is unchanged, the old objects stay, already cleared by
                ' Reset.
                If NumOfGrps <> Me.m_Groups.Length Then
                    ReDim Me.m_Groups(NumOfGrps - 1)
                    For i As Integer = 0 To Me.m_Groups.Length - 1
                        If Me.m_Groups(i) Is Nothing Then
                            Me.m_Groups(i) = New DataGroup
                        End If
                    Next
                End If

                ' For a remote unit, a group that depends on a path element is disabled when that
                ' element is zero. For example, DependsOnPath 2 with path {3, 1, 0} disables the
                ' group, while a negative DependsOnPath or a position past the path keeps it
                ' enabled. Disabled groups are never subscribed or refreshed.
                If Not m_Local Then
                    m_Unit.DeleteGroupData()
                    For i As Integer = 0 To Me.m_Groups.Length - 1
                        Dim grp As IGroup = m_Unit.Groups(i)
                        Dim pathEl As Short = grp.DependsOnPath
                        If pathEl >= 0 AndAlso m_PathElements IsNot Nothing AndAlso pathEl < Me.m_PathElements.Length AndAlso CInt(m_PathElements.GetValue(pathEl)) = 0 Then
                            ' Disabled
                            Me.m_Groups(i).Disabled = True
                        End If
                    Next
                End If

                ' Doubling each ampersand stops the label from reading it as a mnemonic prefix.
                Me.lblUnitName.Text = Me.Unit.Description.Replace("&", "&&")

                If wasActive Then
                    Awake()
                End If
            Catch ex As Exception
                Me.m_CanConfig = False
                RaiseEvent PassError(ex, "Unit set")
            Finally
                Me.lblHelp.Text = ""
            End Try
        End Set

        Get
            Return Me.m_Unit
        End Get
    End Property

    ''' <summary>
    ''' True while edits wait to be sent. Value changes set it, Paste and Undo recompute it, and
    ''' Cancel, Reset, a Configure with nothing to send, and a successful or failed ConfigureDone
    ''' clear it.
    ''' </summary>
    Protected Overridable ReadOnly Property CanConfigure() As Boolean Implements IUnitCustomControl.CanConfigure
        Get
            Return Me.m_CanConfig
        End Get
    End Property

    ''' <summary>The last Configure changes Rack/Shelf/Slot, confirmed in ConfigureValidate: the view reloads after it.</summary>
    Protected ReadOnly Property UpdatePhysLocation() As Boolean Implements IUnitCustomControl.UpdatePhysLocation
        Get
            Return Me.m_UpdatePhysLocation
        End Get
    End Property

    ''' <summary>
    ''' Undo is available while the stack pushed by Configure holds at least one entry.
    ''' </summary>
    Protected Overridable ReadOnly Property CanUndo() As Boolean Implements IUnitCustomControl.CanUndo
        Get
            Return Me.m_UndoIndicesCollection.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Both-sides configuring needs a bound unit and a companion with a nonzero ID whose Option and
    ''' Version equal the unit's. Any exception while reading them counts as not possible.
    ''' </summary>
    Protected Overridable ReadOnly Property CanConfigureBothSides() As Boolean Implements IUnitCustomControl.CanConfigureBothSides
        Get
            Try
                If Me.m_Unit Is Nothing Then
                    Return False
                End If
                If Me.m_UnitCompanion Is Nothing Then
                    Return False
                End If
                If Me.m_UnitCompanion.ID = 0 Then
                    Return False
                End If
                If Me.m_Unit.Option <> Me.m_UnitCompanion.Option Then
                    Return False
                End If
                If Me.m_Unit.Version <> Me.m_UnitCompanion.Version Then
                    Return False
                End If

            Catch
                Return False
            End Try
            Return True
        End Get
    End Property


    ''' <summary>
    ''' Delegates to the unit; having no unit, or an exception from the unit, answers False.
    ''' </summary>
    Protected Overridable Function CanPaste(ByVal UnitType As Byte, ByVal UnitOption As Byte) As Boolean Implements IUnitCustomControl.CanPaste
        Dim Can As Boolean = False
        If Me.m_Unit Is Nothing Then
            Can = False
        Else
            Try
                Can = Me.m_Unit.CanPaste(UnitType, UnitOption)
            Catch
                Can = False
            End Try
        End If

        Return Can
    End Function

    ''' <summary>
    ''' A SessionID of -1 means no session, so only a real ID is passed to IsAdminSession. Without a
    ''' server the answer is False.
    ''' </summary>
    Protected ReadOnly Property HasAdminSession() As Boolean
        Get
            If Me.m_H7System IsNot Nothing Then
                Dim id As Integer = m_H7System.SessionID
                If id = -1 Then
                    Return False
                Else
                    Return Me.m_H7System.IsAdminSession(id)
                End If
            End If

            Return False
        End Get
    End Property


    ''' <summary>
    ''' The three AddDebugProcMsg overloads are empty hooks that Reset and Awake call. The
    ''' expression forms hand over an uncompiled lambda, so an override decides whether to compile
    ''' and evaluate it.
    ''' </summary>
    Protected Overridable Sub AddDebugProcMsg(Optional ByVal text As String = "")
        ' does nothing, subclasses override this mostly
    End Sub


    Protected Overridable Sub AddDebugProcMsg(ByVal Expr As Expression(Of Func(Of Object())))
        ' does nothing, subclasses override this mostly
    End Sub

    Protected Overridable Sub AddDebugProcMsg(ByVal Expr As Expression(Of Func(Of Object)))
        ' does nothing, subclasses override this mostly
    End Sub

    ''' <summary>
    ''' The base reports no text for any category; GetDebugInfoCategories lists the category names
    ''' an override can answer.
    ''' </summary>
    Public Overridable Function GetDebugInfo(category As String) As String Implements IUnitCustomControl.GetDebugInfo
        Return ""
    End Function


    Public Overridable Function GetDebugInfoCategories() As IList(Of String) Implements IUnitCustomControl.GetDebugInfoCategories
        Dim categories as New List(Of String)
        categories.Add("default")
        categories.Add("vcicollections")
        categories.Add("unit.groups")
        Return categories
    End Function


    ''' <summary>
    ''' Renders rows of objects as aligned text. Null cells print as (null), and short rows are
    ''' padded with empty cells to the widest row. Each column is as wide as its longest cell but at
    ''' most 25 characters; longer cells are cut and shorter ones right-aligned. For example, a
    ''' column holding "ab" and "abcdef" gets width 6, so "ab" gets four leading spaces. At least
    ''' one row is needed, since Max throws on an empty sequence.
    ''' </summary>
    Protected Function FormatDebugTextTable(cells As List(Of List(Of Object))) As String
        Dim s = cells.Select(Function(row) row.Select(Function(cell) If(cell Is Nothing, "(null)", cell.ToString()) ).ToList()).ToList()
        Dim maxCell = s.Select(Function(r) r.Count).Max()
        For Each r In s
            For i = r.Count + 1 To maxCell
                r.Add("")
            Next
        Next
        Dim columnWidth = New List(Of Integer)()
        ' truncate at 25 chars
        For i = 0 To maxCell - 1
            columnWidth.Add(Math.Min(25, s.Select(Function(row) row(i).Length).Max()))
        Next

        ' The index passed to the inner Select is the column position, which picks that column's
        ' width.
        s = s.Select(Function(row) row.Select(Function(cell, i) If(cell.Length > columnWidth(i), cell.Substring(0, columnWidth(i)), If(cell.Length < columnWidth(i), cell.PadLeft(columnWidth(i)), cell))).ToList()).ToList()
        ' Cells are joined by one space and rows by CRLF.
        Return String.Join(vbCrLf, s.Select(Function(row) String.Join(" ", row)))
    End Function


    ' Implementation of the IUnitCustomControl interface

    Protected Overridable Sub RefreshGroup() Implements IUnitCustomControl.RefreshGroup

    End Sub
    ''' <summary>
    ''' Local units keep their enabled state. Remote ones follow the session, so the screen is
    ''' disabled while the session is inactive.
    ''' </summary>
    Public Sub SessionActivityChanged(ByVal Changed As Boolean, ByVal IsActive As Boolean)
        If Not Unit.IsLocal Then
            ' we need the control to become disabled in offline
            If IsActive Then
                Me.Enabled = True
            Else
                Me.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Decides which datapoints Copy collects. On a remote unit only groups flagged NMS qualify,
    ''' and the datapoint must have the CanRead bit plus at least one other access bit. For example,
    ''' an access with only CanRead set gives cr True and cw False, so that datapoint is skipped.
    ''' </summary>
    Private Shared Function CanReadAndWrite(ByVal Unit As Service.Data.IUnit, ByVal Group As Service.Data.IGroup, ByVal Datapoint As Service.Data.IDatapoint) As Boolean
        ' booleans for better reading/more concise
        ' a direct booleanization instead of comparison is used. Just saves one '<>0' operation.
        If Not Unit.IsLocal AndAlso Not Group.NMS Then
            Return False
        End If
        Dim cr As Boolean = CBool(Datapoint.Access And ValrevexAccess.CanRead)
        Dim cw As Boolean = CBool(Datapoint.Access And Not ValrevexAccess.CanRead)
        Return (cr And cw)
    End Function


    ''' <summary>
    ''' Produces a flat snapshot for pasting. Every item of every qualifying datapoint becomes one
    ''' InventoryItem with 0-based group, datapoint and array positions plus the names, so Paste can
    ''' match by position and fall back to names. For example, a datapoint holding three items
    ''' yields three entries with ArrayIndex 0, 1 and 2.
    ''' </summary>
    Protected Overridable Sub Copy(ByRef Data As IList(Of InventoryItem)) Implements IUnitCustomControl.Copy
        Try
            Data = Nothing
            If Me.m_Unit IsNot Nothing Then
                Me.m_Unit.CreateAllData(False)
                ' ToArray runs the query here, inside the Try, so a failure reading any value is
                ' caught and reported rather than surfacing later at the caller.
                Data = (From datagroup In Me.m_Unit.Groups.Select(Function(value, index) New With {value, index})
                        From datapoint In datagroup.value.Datapoints.Select(Function(value, index) New With {value, index})
                        Where CanReadAndWrite(Me.m_Unit, datagroup.value, datapoint.value)
                        From i In Enumerable.Range(0, datapoint.value.NumberOfItems)
                        Select New InventoryItem() With
                        {
                            .GroupIndex = datagroup.index, .DatapointIndex = datapoint.index,
                            .ArrayIndex = i, .GroupName = datagroup.value.Name,
                            .DatapointName = datapoint.value.Name,
                            .Value = datapoint.value.Value(i)}
                        ).ToArray()
            End If

            lblHelp.Text = ""
        Catch ex As Exception
            ' On failure the caller gets Nothing, and the reason is shown in the help label.
            Data = Nothing
            lblHelp.Text = "Could not Retrieve All Data from Unit: " & ex.Message
        End Try

    End Sub


    ''' <summary>
    ''' Writes copied items back into the matching controls. An item is applied only when its group
    ''' position exists here under the same group name. The datapoint is then located by
    ''' CheckDpName, first by position and otherwise by name, so a copy from a unit with a different
    ''' datapoint order still lands on the right datapoint.
    ''' </summary>
    Protected Overridable Sub Paste(ByVal IdByte As Integer, ByVal Opt As Integer, ByVal Data As IList(Of InventoryItem)) Implements IUnitCustomControl.Paste
        If Data Is Nothing Then
            Exit Sub
        End If
        If Me.m_Unit Is Nothing Then
            Exit Sub
        End If
        ' The refresh timer is paused for the whole paste so refresh results cannot overwrite
        ' values being pasted.
        Dim ticktimerenb As Boolean = Me.m_TickTimer.Enabled
        Try
            Me.m_TickTimer.Enabled = False
            m_Unit.CreateAllData(False)
            ' Collections not yet initialized are initialized first, with an array of empty group
            ' slots, so every enabled collection has controls ready to take values.
            Dim arr() As System.Array = New System.Array(Me.m_Groups.Length - 1) {}
            For Each c As ValrevexControlsSet In Me.m_ValrevexCollections
                If c.Enabled AndAlso Not c.Initialized Then
                    c.Initialize(m_Unit, arr)
                End If
            Next
            ' The group names are needed for the name check below.
            PopulateGroupsNames()

            Dim indx As Integer

            For indx = 0 To Data.Count - 1
                Dim ArrInd As Integer
                Dim grpI As Integer = Data(indx).GroupIndex
                Dim grpN As String = Data(indx).GroupName

                ' Items from a different group layout are skipped, whether the group index is out
                ' of range or the name differs.
                If grpI <= Me.m_Groups.GetUpperBound(0) AndAlso
                    Me.m_Groups(grpI).Name IsNot Nothing AndAlso Me.m_Groups(grpI).Name = grpN Then
                    Dim dpInd As Integer = Data(indx).DatapointIndex
                    Dim dpN As String = Data(indx).DatapointName
                    ' CheckDpName returns -1 when the name cannot be found, so after adding 1 a
                    ' zero means skip. A found position p becomes p + 1, the form compared with
                    ' column 0 of DatapointAndArrayIndices.
                    dpInd = Me.CheckDpName(grpI, dpInd, dpN) + 1
                    If dpInd > 0 Then
                        ' Controls number their groups from 1, while m_Groups and the copied items
                        ' count from 0, so the index is shifted before it is compared with
                        ' dp.GroupIndex.
                        grpI += 1
                        ArrInd = Data(indx).ArrayIndex
                        Dim dpVal As String = Data(indx).Value
                        Dim fnd As Boolean = False
                        ' Every enabled collection is searched, and fnd is cleared after each one,
                        ' so the same item is applied once in every collection that shows it.
                        For Each dic As ValrevexControlsSet In Me.m_ValrevexCollections
                            If dic.Enabled Then
                                For Each dp As DatapointCustomControl In dic.Controls
                                    ' DoEvents keeps the UI responsive during a long paste.
                                    ' Because it can run other handlers, including one that clears
                                    ' the unit, the unit is checked again right after.
                                    System.Windows.Forms.Application.DoEvents()

                                    If Me.m_Unit Is Nothing Then
                                        Exit Sub
                                    End If
                                    If dp.GroupIndex = grpI Then
                                        ' Look for a match
                                        Dim indic As Array = dp.DatapointAndArrayIndices
                                        If indic IsNot Nothing Then
                                            For i As Integer = 0 To indic.GetUpperBound(0)
                                                ' Each row of the control's indices holds a
                                                ' datapoint index in column 0 and an array index in
                                                ' column 1, and both must equal the item's.
                                                If CInt(indic.GetValue(i, 0)) = dpInd Then
                                                    If CInt(indic.GetValue(i, 1)) = ArrInd Then
                                                        ' Match
                                                        fnd = True
                                                        Try
                                                            ' A value the control rejects is skipped, and the
                                                            ' paste continues with the next match.
                                                            ' SetValue is not part of the datapoint-control contract: about half the
                                                            ' controls have it, some as a private member (once the contract's
                                                            ' implementation). A control without it throws here.
                                                            dp.GetType().GetMethod("SetValue", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(dp, New Object() {CShort(dpInd), CShort(ArrInd), dpVal})
                                                        Catch
                                                        End Try
                                                        ' The first matching row ends the search in this
                                                        ' control and, through fnd, in this collection.
                                                        Exit For
                                                    End If
                                                End If

                                                If fnd Then
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    End If

                                    If fnd Then
                                        Exit For
                                    End If
                                Next
                            End If
                            fnd = False
                        Next
                    End If
                End If
            Next


            ' Configure becomes possible only if some collection now reports an edit, so a paste
            ' that matched nothing leaves it off.
            Me.m_CanConfig = Me.IsAnyEdited

        Catch ex As Exception
            Data = Nothing
            ' The failure reaches the host only through PassError; ValueChanged is still raised
            ' from the Finally.
            RaiseEvent PassError(ex, Me.Name & ".Paste")
        Finally
            If Not Me.m_TickTimer.Enabled Then
                ' The timer comes back on only if it was running at entry and a unit is still
                ' bound; otherwise it stays off until Awake.
                Me.m_TickTimer.Enabled = If(ticktimerenb AndAlso Me.m_Unit IsNot Nothing, 1, 0)
            End If
            Me.lblHelp.Text = ""
            ' ValueChanged always fires so the host can reread CanConfigure.
            RaiseEvent ValueChanged()
        End Try

    End Sub


    ''' <summary>
    ''' Each collection cancels its pending edits, and the path-element marks collected by
    ''' ClearPathElement are dropped with them. Errors are swallowed, and the Finally leaves
    ''' Configure off either way.
    ''' </summary>
    Protected Overridable Sub Cancel() Implements IUnitCustomControl.Cancel
        Dim ticktimerenb As Boolean = Me.m_TickTimer.Enabled
        Try
            Me.m_CanConfig = False
            Me.m_TickTimer.Enabled = False
            For Each dic As ValrevexControlsSet In Me.m_ValrevexCollections
                dic.Cancel()
            Next

            Me.m_ClearedPathElements = Nothing

        Catch
        Finally
            Me.m_CanConfig = False
            Me.lblHelp.Text = ""
            If Not Me.m_TickTimer.Enabled Then
                Me.m_TickTimer.Enabled = If(ticktimerenb AndAlso Me.m_Unit IsNot Nothing, 1, 0)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Builds one configure batch from every edited control in every enabled collection.
    ''' IndicesArray gets one row per value with four columns: target unit ID, 0-based group,
    ''' datapoint index and array index. ValuesArray holds the matching values. The set of controls
    ''' sent is pushed on the undo stacks, and m_Configuring blocks refreshes until ConfigureDone.
    ''' </summary>
    Protected Overridable Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array) Implements IUnitCustomControl.Configure
        Dim ticktimerenb As Boolean = Me.m_TickTimer.Enabled
        Try
            Me.m_TickTimer.Enabled = False
            ' The screen may refuse the request (e.g. a Rack/Shelf/Slot change not confirmed):
            ' then nothing is sent, as when nothing is edited.
            Dim cancelConfigure As Boolean = False
            Me.m_UpdatePhysLocation = False
            ' ConfigureValidate runs first so a derived screen can refuse the request or flag a
            ' physical location change. The flag is reset beforehand so that a refused or plain
            ' configure never reports an old change.
            ConfigureValidate(cancelConfigure, Me.m_UpdatePhysLocation)
            If cancelConfigure Then
                Exit Sub
            End If
            ' A first pass only counts: cfgNum sums ConfigureCount over the edited controls and
            ' Edited counts those controls, so the arrays can be sized exactly.
            Dim Edited As Integer = 0, cfgNum As Integer = 0
            For Each dic As ValrevexControlsSet In Me.m_ValrevexCollections
                If dic.Enabled Then
                    For Each dp As DatapointCustomControl In dic.Controls
                        If dp.IsEdited Then
                            Edited += 1
                            cfgNum += dp.ConfigureCount(BothSides)
                        End If
                    Next
                End If
            Next
            ' With no rows there is nothing to send. Configure is turned off, both out arrays are
            ' left as passed in, and no undo entry is pushed.
            If cfgNum = 0 Then
                Me.m_CanConfig = False
                Exit Sub
            End If
            ' A both-sides request falls back to one side when CanConfigureBothSides rejects the
            ' companion; otherwise every row gets a twin. For example, edited controls with counts
            ' 2 and 1 give 3 rows, or 6 on both sides.
            If BothSides Then
                BothSides = Me.CanConfigureBothSides
            End If
            If BothSides Then
                cfgNum = cfgNum * 2
            End If
            IndicesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), cfgNum, 4)
            ValuesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), cfgNum)
            ' There is one undo row per edited control. Column 0 is the control's 1-based position
            ' in its collection's Controls, and column 1 is the collection index. Undo finds the
            ' control again through CollectionAt and ControlAt.
            Dim undoFol As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), Edited, 2)
            Edited = 0
            cfgNum = 0
            ' grpedtd counts every control, edited or not, and restarts at 1 for each collection,
            ' so it is a position within the collection, not a group number.
            Dim collIndex As Integer = 0, grpedtd As Integer = 1
            For Each dic As ValrevexControlsSet In Me.m_ValrevexCollections
                If dic.Enabled Then
                    For Each dp As DatapointCustomControl In dic.Controls

                        If dp.IsEdited Then
                            Dim ConfValsArr As Array = Nothing, ConfIndicArr As Array = Nothing
                            ' The control returns the values in ConfIndicArr and the (datapoint,
                            ' array index) pairs in ConfValsArr, and they are read that way below.
                            ' The loop runs over ConfIndicArr.Length, which has to agree with the
                            ' control's ConfigureCount. Extra rows overflow the arrays, and the
                            ' exception then clears both outputs and raises PassError.
                            dp.Configure(BothSides, ConfIndicArr, ConfValsArr)
                            For i As Integer = 0 To ConfIndicArr.Length - 1
                                Dim grp As Integer = dp.GroupIndex - 1
                                Dim dpIndex As Integer = CInt(ConfValsArr.GetValue(i, 0))
                                Dim ArInd As Integer = CInt(ConfValsArr.GetValue(i, 1))

                                ' The source row is written first, addressed by the unit's
                                ' physical ID.
                                IndicesArray.SetValue(Me.m_UnitId, cfgNum, 0)
                                IndicesArray.SetValue(grp, cfgNum, 1)
                                IndicesArray.SetValue(dpIndex, cfgNum, 2)
                                IndicesArray.SetValue(ArInd, cfgNum, 3)
                                ValuesArray.SetValue(ConfIndicArr.GetValue(i), cfgNum)
                                ' On both sides, each source row is followed by its twin. A
                                ' control with the Update access bit sends the twin to unit 0,
                                ' group ValrevexIDs.UpdateGroup, datapoint 1, array index 0. Any
                                ' other control repeats the same group, datapoint and array index
                                ' on the companion's physical ID.
                                If BothSides Then
                                    cfgNum += 1
                                    If CBool(dp.Access And ValrevexAccess.Update) Then
                                        IndicesArray.SetValue(CULng(0), cfgNum, 0)
                                        IndicesArray.SetValue(ValrevexIDs.UpdateGroup, cfgNum, 1)
                                        IndicesArray.SetValue(1, cfgNum, 2)
                                        IndicesArray.SetValue(0, cfgNum, 3)
                                    Else
                                        IndicesArray.SetValue(IIf(Me.m_UnitCompanion Is Nothing, ValrevexIDs.NoUnit, CULng(Me.m_UnitCompanion.PhysicalID)), cfgNum, 0)
                                        IndicesArray.SetValue(grp, cfgNum, 1)
                                        IndicesArray.SetValue(dpIndex, cfgNum, 2)
                                        IndicesArray.SetValue(ArInd, cfgNum, 3)
                                    End If
                                    ValuesArray.SetValue(ConfIndicArr.GetValue(i), cfgNum)
                                End If
                                cfgNum += 1
                            Next
                            undoFol.SetValue(grpedtd, Edited, 0)
                            undoFol.SetValue(collIndex, Edited, 1)
                            Edited += 1
                        End If
                        grpedtd += 1
                    Next
                End If
                collIndex += 1
                grpedtd = 1
            Next
            ' The two collections are parallel stacks. Each successful Configure pushes one entry
            ' to each, and Undo or a cancelled ConfigureDone removes them together.
            Me.m_UndoIndicesCollection.Add(undoFol)
            Me.m_UndoBothSidesCollection.Add(BothSides)

            ' Until ConfigureDone clears this flag, RunWorkerCompleted skips refreshing so values
            ' being sent are not overwritten by data read from the unit.
            Me.m_Configuring = True

        Catch ex As Exception
            IndicesArray = Nothing : ValuesArray = Nothing
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        Finally
            If Not Me.m_TickTimer.Enabled Then
                Me.m_TickTimer.Enabled = If(ticktimerenb AndAlso Me.m_Unit IsNot Nothing, 1, 0)
            End If
            Me.lblHelp.Text = ""
        End Try
    End Sub


    ''' <summary>
    ''' Pops the latest Configure entry and asks each listed control for its undo rows, in the same
    ''' four-column layout Configure uses. The first pass sums UndoCount to size the arrays, and the
    ''' second fills them from each control's Undo output.
    ''' </summary>
    Protected Overridable Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array) Implements IUnitCustomControl.Undo

        Dim ticktimerenb As Boolean = Me.m_TickTimer.Enabled
        Try
            ' With nothing to undo, both outputs are Nothing; Exit Try still runs the Finally.
            If Me.m_UndoIndicesCollection.Count = 0 Then
                IndicesArray = Nothing : ValuesArray = Nothing
                Exit Try
            End If

            Me.m_TickTimer.Enabled = False

            ' VB Collection is 1-based, so Item(Count) is the most recent entry.
            Dim IndicesFol As System.Array = CType(Me.m_UndoIndicesCollection.Item(Me.m_UndoIndicesCollection.Count), System.Array)
            Me.m_UndoIndicesCollection.Remove(Me.m_UndoIndicesCollection.Count)
            Dim bothSides As Boolean = CBool(Me.m_UndoBothSidesCollection.Item(Me.m_UndoBothSidesCollection.Count))
            Me.m_UndoBothSidesCollection.Remove(Me.m_UndoBothSidesCollection.Count)

            Dim NumOfUnds As Integer = 0, maxInd As Integer = IndicesFol.GetUpperBound(0)
            For fl As Integer = 0 To maxInd
                Dim collIndex As Integer = CInt(IndicesFol.GetValue(fl, 1))
                Dim grpIndex As Integer = CInt(IndicesFol.GetValue(fl, 0))
                Dim dpCol As ValrevexControlsSet = Me.CollectionAt(collIndex)
                If dpCol IsNot Nothing AndAlso dpCol.Enabled Then
                    Dim dpCtrl As DatapointCustomControl = dpCol.ControlAt(grpIndex)
                    If dpCtrl IsNot Nothing AndAlso dpCtrl.UndoCount > 0 Then
                        NumOfUnds += dpCtrl.UndoCount
                    End If
                End If
            Next

            ' Both-sides replay is dropped when the companion has gone or has ID 0, so every undo
            ' row then targets only this unit.
            If Me.m_UnitCompanion Is Nothing OrElse Me.m_UnitCompanion.Id = 0 Then
                bothSides = False
            End If

            If bothSides Then
                NumOfUnds = NumOfUnds * 2
            End If
            If NumOfUnds > 0 Then
                IndicesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), NumOfUnds, 4)
                ValuesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), NumOfUnds)
                NumOfUnds = 0

                For fl As Integer = 0 To maxInd
                    Dim collIndex As Integer = CInt(IndicesFol.GetValue(fl, 1))
                    Dim grpIndex As Integer = CInt(IndicesFol.GetValue(fl, 0))
                    Dim dpCol As ValrevexControlsSet = Me.CollectionAt(collIndex)
                    If dpCol IsNot Nothing AndAlso dpCol.Enabled Then
                        Dim dpCtrl As DatapointCustomControl = dpCol.ControlAt(grpIndex)
                        Dim indices As Array = Nothing
                        Dim values As Array = Nothing
                        ' Here the control returns the values first and the indices second; a
                        ' control that returns Nothing for either adds no rows.
                        dpCtrl.Undo(values, indices)
                        If values IsNot Nothing AndAlso indices IsNot Nothing Then
                            For i As Integer = 0 To values.Length - 1
                                Dim grp As Integer = dpCtrl.GroupIndex - 1
                                Dim dpIndex As Integer = CInt(indices.GetValue(i, 0))
                                Dim ArInd As Integer = CInt(indices.GetValue(i, 1))

                                IndicesArray.SetValue(m_UnitId, NumOfUnds, 0)
                                IndicesArray.SetValue(grp, NumOfUnds, 1)
                                IndicesArray.SetValue(dpIndex, NumOfUnds, 2)
                                IndicesArray.SetValue(ArInd, NumOfUnds, 3)
                                ValuesArray.SetValue(values.GetValue(i), NumOfUnds)
                                If bothSides Then
                                    NumOfUnds += 1
                                    If CBool(dpCtrl.Access And ValrevexAccess.Update) Then
                                        IndicesArray.SetValue(CULng(0), NumOfUnds, 0)
                                        IndicesArray.SetValue(ValrevexIDs.UpdateGroup, NumOfUnds, 1)
                                        IndicesArray.SetValue(1, NumOfUnds, 2)
                                        IndicesArray.SetValue(0, NumOfUnds, 3)
                                    Else
                                        ' This branch runs only with a companion set, since
                                        ' bothSides was cleared above otherwise.
                                        IndicesArray.SetValue(IIf(Me.m_UnitCompanion Is Nothing, CULng(0), CULng(Me.m_UnitCompanion.PhysicalID)), NumOfUnds, 0)
                                        IndicesArray.SetValue(grp, NumOfUnds, 1)
                                        IndicesArray.SetValue(dpIndex, NumOfUnds, 2)
                                        IndicesArray.SetValue(ArInd, NumOfUnds, 3)
                                    End If
                                    ValuesArray.SetValue(values.GetValue(i), NumOfUnds)
                                End If
                                NumOfUnds += 1
                            Next
                        End If
                    End If
                Next
            End If

            ' Configure stays possible only while some collection still holds edits.
            Me.m_CanConfig = Me.IsAnyEdited

        Catch ex As Exception
            IndicesArray = Nothing : ValuesArray = Nothing
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        Finally
            If Not Me.m_TickTimer.Enabled Then
                Me.m_TickTimer.Enabled = If(ticktimerenb AndAlso Me.m_Unit IsNot Nothing, 1, 0)
            End If
            Me.lblHelp.Text = ""

            ' ValueChanged is raised only when the last undo entry has been taken, so the host can
            ' turn Undo off.
            If Me.m_UndoIndicesCollection.Count = 0 Then
                RaiseEvent ValueChanged()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Puts the screen to rest by disabling and repainting it. If it was active, it also stops the
    ''' timer, detaches and cancels the background worker, and marks every group unsubscribed. A
    ''' second call finds m_Active False and only ensures the control is disabled.
    ''' </summary>
    Protected Overridable Sub Sleep() Implements IUnitCustomControl.Sleep
        Try
            If Me.Enabled Then
                Me.Enabled = False
                Me.Refresh()
            End If
            If Me.m_Active Then
                Me.m_TickTimer.Enabled = False
                Me.m_Active = False

                If Me.m_BackgroundWorker IsNot Nothing Then
                    ' Clearing the WithEvents field before CancelAsync removes the Handles
                    ' handlers from that worker. RunWorkerCompleted also ignores any sender that
                    ' is not the current field.
                    Dim bw As BackgroundWorker = Me.m_BackgroundWorker
                    m_BackgroundWorker = Nothing ' disconnects the event handlers, which is important as the cancel may
                    ' generate a runworkercompleted-event during this code
                    bw.CancelAsync()
                End If

                Me.UnsubscribeAllGroups()
            End If
        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Sleep")
        End Try
    End Sub


    ''' <summary>
    ''' Reverses Sleep by enabling the screen. On the first call after Sleep it also marks the
    ''' screen active, initializes or resubscribes the selected collection, and starts the refresh
    ''' timer. On an already active screen it only enables the control.
    ''' </summary>
    Protected Overridable Sub Awake() Implements IUnitCustomControl.Awake
        Try
            Me.AddDebugProcMsg(Function() New Object() {Me.Enabled, Me.m_Active})

            If Not Me.Enabled Then
                Me.Enabled = True
                Me.Refresh()
            End If
            If Not Me.m_Active Then
                Me.m_Active = True
                InitSelectedCollection()
                Me.m_TickTimer.Enabled = True
            End If


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Awake")
        End Try
    End Sub


    ''' <summary>
    ''' Empty in the base, so Configure always proceeds. A derived screen can set Cancel to stop the
    ''' send, or UpdatePhysLocation to ask for a reload afterwards.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overridable Sub ConfigureValidate(ByRef Cancel As Boolean,
                                                 ByRef UpdatePhysLocation As Boolean)

    End Sub

    ''' <summary>
    ''' Ends the state opened by Configure. A PasswordLimit result leaves the controls and both undo
    ''' stacks untouched; any other result is first passed to each enabled collection.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overridable Sub ConfigureDone(ByVal result As ConfigureResult) Implements IUnitCustomControl.ConfigureDone
        Try
            Me.m_Configuring = False
            If result <> ConfigureResult.PasswordLimit Then

                For Each dic As ValrevexControlsSet In Me.m_ValrevexCollections
                    If dic.Enabled Then
                        dic.ConfigureDone(result)
                    End If
                Next

                Select Case result
                    Case ConfigureResult.Failed, ConfigureResult.Success
                        ' A send that went through (or failed part way) keeps the entry Configure
                        ' pushed, so Undo writes the old values back; nothing is left to configure.
                        Me.m_CanConfig = False
                    Case ConfigureResult.Cancelled
                        ' A cancelled send wrote nothing (the controls took their values back): the
                        ' entry Configure pushed is removed, from both stacks.
                        Me.m_UndoIndicesCollection.Remove(Me.m_UndoIndicesCollection.Count)
                        Me.m_UndoBothSidesCollection.Remove(Me.m_UndoBothSidesCollection.Count)
                End Select
            End If

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        Finally
            Me.lblHelp.Text = ""
            ' ValueChanged is raised for every result so the host rereads CanConfigure and
            ' CanUndo.
            RaiseEvent ValueChanged()
        End Try
    End Sub


    ''' <summary>
    ''' Prints a snapshot of the screen. The dialog, document, pen, string format and header font
    ''' are created on the first call and reused, so PrintPage is attached only once and later calls
    ''' keep the printer chosen before.
    ''' </summary>
    Protected Overridable Sub Print() Implements IUnitCustomControl.Print
        Try
            If Me.Unit Is Nothing Then Exit Try
            If Me.Controls.Count = 0 Then Exit Try

            If Me.m_PrintDialog Is Nothing Then
                Me.m_PrintDialog = New Windows.Forms.PrintDialog
                Me.m_PrintDialog.Document = New PrintDocument
                Me.m_PrintDialog.Document.DefaultPageSettings.Landscape = True
                ' StandardPrintController prints without the progress dialog that PrintDocument
                ' shows by default.
                Me.m_PrintDialog.Document.PrintController = New StandardPrintController
                AddHandler m_PrintDialog.Document.PrintPage, AddressOf PrintPage
                m_PrintPen = New Drawing.Pen(Color.Black, 0.5)
                m_PrintSf = New Drawing.StringFormat
                m_HeaderFont = New Font("Tahoma", 9.0!)
            End If

            If m_PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The control is repainted after the dialog closes and before printing, so the
                ' captured pixels show the control rather than what the dialog covered.
                Me.Refresh()
                Me.m_PrintDialog.Document.Print()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Print")
        End Try

    End Sub

    Protected Property UnitCompanion() As Service.Data.IUnit Implements IUnitCustomControl.UnitCompanion
        Get
            Return Me.m_UnitCompanion
        End Get
        Set(ByVal value As Service.Data.IUnit)
            Me.m_UnitCompanion = value
        End Set
    End Property

    ''' <summary>
    ''' Nested calls are counted. Only the outermost SuspendDrawing sends WM_SETREDRAW with 0 to
    ''' stop repainting, and only the matching last ResumeDrawing turns it back on and refreshes.
    ''' For example, Suspend, Suspend, Resume leaves drawing off, and the second Resume redraws.
    ''' </summary>
    Public Sub SuspendDrawing()

        If Me.SuspendCounter = 0 Then
            Try
                SendMessage(CInt(Me.Handle), WM_SETREDRAW, 0, 0)
            Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
                ' No user32 here: drawing is not suspended, the final Refresh repaints.
            End Try
        End If
        Me.SuspendCounter += 1

    End Sub

    Public Sub ResumeDrawing()

        Me.SuspendCounter -= 1

        If Me.SuspendCounter = 0 Then
            Try
                ' Any nonzero wParam turns redrawing back on, and Refresh then repaints what
                ' changed while it was off.
                SendMessage(CInt(Me.Handle), WM_SETREDRAW, -1, 0)
            Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            End Try
            Me.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Grows the collection list to the requested count and never shrinks it. A request above 50 is
    ''' ignored, and CollectionAt then returns Nothing for indices past the end.
    ''' </summary>
    Protected Sub SetCollectionsNumber(ByVal CollectionsNum As Integer)
        Try
            If Not CollectionsNum > 50 Then
                While CollectionsNum > Me.m_ValrevexCollections.Count
                    Me.m_ValrevexCollections.Add(New ValrevexControlsSet)
                End While
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Registers a control in collection CollectionIndex, creating that collection if needed.
    ''' Header controls go only into Headers. Datapoint controls go into Controls, whose order
    ''' defines the positions Configure records for Undo, and their value changes enable Configure.
    ''' Objects of other types are ignored, and a control added after a unit is set is initialized
    ''' with it at once.
    ''' </summary>
    Protected Sub AddDpControl(ByVal control As Object, Optional ByVal CollectionIndex As Integer = 0)
        Try

            If TypeOf control Is valrevexCustomControl Then
                Dim ValrevexCtrl As valrevexCustomControl = CType(control, valrevexCustomControl)
                AddHandler ValrevexCtrl.OnHelpDescriptionChange, AddressOf valrevexHelpChange
                AddHandler ValrevexCtrl.OnError, AddressOf TransferError

                SetCollectionsNumber(CollectionIndex + 1)
                If ValrevexCtrl.ControlType = DatapointCustomControlTypes.HeaderControl Then
                    Dim dC As ValrevexControlsSet = CollectionAt(CollectionIndex)
                    If dC IsNot Nothing Then
                        dC.Headers.Add(ValrevexCtrl)
                    End If
                Else
                    Dim dpCtrl As DatapointCustomControl = CType(ValrevexCtrl, DatapointCustomControl)
                    Dim dC As ValrevexControlsSet = CollectionAt(CollectionIndex)
                    If dC IsNot Nothing Then
                        dC.Controls.Add(dpCtrl)
                    End If
                    AddHandler dpCtrl.OnValueChanged, AddressOf valrevexValueChange
                End If

                If Me.m_Unit IsNot Nothing Then
                    ValrevexCtrl.Init(Me.m_Unit, Nothing)
                End If

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Changing the index on an active screen goes through Sleep and Awake, so the old collection's
    ''' groups are unsubscribed and the new one's are subscribed and refreshed. Setting the current
    ''' value does nothing.
    ''' </summary>
    Protected Property SelectedCollectionIndex() As Integer
        Get
            Return Me.m_SelectedCollectionIndex
        End Get
        Set(ByVal value As Integer)
            Me.InSelectedCollectionIndex = True

            If Me.m_SelectedCollectionIndex <> value Then
                Dim actv As Boolean = Me.m_Active
                If Me.m_Active Then
                    sleep()
                End If
                Me.m_SelectedCollectionIndex = value
                If actv Then
                    Awake()
                End If
            End If

            Me.InSelectedCollectionIndex = False
        End Set
    End Property

    ''' <summary>
    ''' Resets one collection. When it is the visible collection of an active screen, it is
    ''' initialized again at once so it does not stay blank until the next tick.
    ''' </summary>
    Protected Sub ResetCollection(ByVal CollectionIndex As Integer, Optional ByVal ResetControls As Boolean = True)
        Try

            Dim collection As ValrevexControlsSet = CollectionAt(CollectionIndex)
            If collection IsNot Nothing Then
                collection.Reset(ResetControls)
            End If
            If Me.m_Active AndAlso CollectionIndex = Me.m_SelectedCollectionIndex Then
                InitSelectedCollection()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' evType 0 raises PassError, 1 raises ValueChanged, and any other value is ignored.
    ''' </summary>
    Protected Sub Toss(ByVal evType As Integer, ByVal ex As System.Exception, ByVal msg As String)

        Select Case evType
            Case 0 ' OnError
                RaiseEvent PassError(ex, msg)
            Case 1
                RaiseEvent ValueChanged()
            Case Else
        End Select

    End Sub

    ' Path
    Protected Default ReadOnly Property PathElement(ByVal Pos As Integer) As Byte
        Get
            ' Returns 255 when there is no path (a local unit, or no path read), 0 for a position
            ' outside the path, and otherwise the element as a byte; a stored value above 255
            ' makes CByte throw.
            If Me.m_Local Then
                Return 255
            Else
                If Me.m_PathElements Is Nothing Then
                    Return 255
                Else
                    If Pos < 0 Then Return 0
                    If Pos >= Me.m_PathElements.Length Then Return 0

                    Return CByte(Me.m_PathElements.GetValue(Pos))
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Approves clearing the path element at Pos for an edited control only if at least one other
    ''' nonzero element remains uncleared. For example, with path {4, 0, 7}, clearing position 0 is
    ''' allowed because 7 remains, and the mark is stored. Clearing position 2 next finds nothing
    ''' left, so it is refused, the control's edit is cancelled and a message is shown. A local
    ''' unit, a missing path, an out-of-range position or an unedited control returns False
    ''' silently.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Function ClearPathElement(ByVal Ctrl As DatapointCustomControl, ByVal Pos As Integer) As Boolean

        Dim ret As Boolean = False
        Try
            If Me.m_Local Then
            ElseIf Me.m_PathElements Is Nothing Then
            ElseIf Pos < Me.m_PathElements.GetLowerBound(0) OrElse Pos > Me.m_PathElements.GetUpperBound(0) Then
            ElseIf Ctrl Is Nothing Then
            ElseIf Not Ctrl.IsEdited Then
            Else
                Dim Temp As Boolean()
                Try
                    If Me.m_ClearedPathElements Is Nothing Then
                        ReDim Temp(Me.m_PathElements.GetUpperBound(0))
                    Else
                        ' The work is done on a copy so a refused clear leaves the stored marks as
                        ' they were; Cancel and a new unit drop the marks.
                        Temp = CType(Me.m_ClearedPathElements.Clone(), Boolean())
                    End If

                    Dim I As Integer
                    Temp(Pos) = True
                    For I = 0 To Me.m_PathElements.GetUpperBound(0)
                        If Me.m_PathElements(I) > 0 And Not Temp(I) Then
                            ret = True
                            Me.m_ClearedPathElements = Temp
                            Exit For
                        End If
                    Next I
                Catch ex As Exception
                    RaiseEvent PassError(ex, Me.Name & ".ClearPathElement")
                End Try

                If Not ret Then
                    Ctrl.Cancel()
                    MsgBox("The last slot cannot be changed or unassigned. Rediscover the node if you want to change this slot.", CType((MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), MsgBoxStyle), "Last available slot")
                End If
            End If

        Catch
        End Try
        Return ret

    End Function

    Protected ReadOnly Property UnitIsLocal() As Boolean
        Get
            Return Me.m_Local
        End Get
    End Property

    ''' <summary>
    ''' UnitOption is -1 until a unit is set.
    ''' </summary>
    Protected ReadOnly Property UnitOption() As Integer
        Get
            Return Me.m_UnitOption
        End Get
    End Property

    ''' <summary>
    ''' Disabled collections are skipped by Configure, Paste, Undo, ConfigureDone and the refresh.
    ''' </summary>
    Protected Sub SetCollectionEnblState(ByVal CollectionIndex As Integer, ByVal state As Boolean)
        Try

            Dim collection As ValrevexControlsSet = CollectionAt(CollectionIndex)
            If collection IsNot Nothing Then
                collection.Enabled = state
            End If

        Catch
        End Try
    End Sub
    Protected Sub firePassError(ByVal ex As System.Exception, ByVal Comment As String)
        RaiseEvent PassError(ex, Comment)
    End Sub
    Protected Sub fireValueChanged()
        RaiseEvent ValueChanged()
    End Sub


#Region " Private's "
    ''' <summary>
    ''' The timer and worker are WithEvents, so their Handles clauses attach to whatever object the
    ''' field holds, and assigning Nothing detaches them.
    ''' </summary>
    Protected WithEvents m_TickTimer As Timer
    Protected WithEvents m_BackgroundWorker As BackgroundWorker
    Private m_PrintDialog As Windows.Forms.PrintDialog = Nothing
    Private m_PrintPen As Drawing.Pen = Nothing
    Private m_PrintSf As Drawing.StringFormat = Nothing
    Private m_HeaderFont As Font = Nothing
    ''' <summary>
    ''' The unit's physical ID, which fills column 0 of every configure and undo row.
    ''' </summary>
    Protected m_UnitId As ULong = 0
    Protected m_UnitOption As Integer = -1
    ''' <summary>
    ''' True after Reset has cleared the unit; it is cleared again when a unit is bound or a
    ''' collection initialized. While it is True, SubscribeGroup and the refresh do nothing, and
    ''' Reset skips its clearing.
    ''' </summary>
    Private m_ResetState As Boolean = True
    Private m_Unit As Service.Data.IUnit = Nothing
    Private m_UnitCompanion As Service.Data.IUnit = Nothing
    Private m_H7System As Service.Data.IServer = Nothing
    Private m_UnitType As String = Nothing
    Protected m_Local As Boolean = False
    ''' <summary>
    ''' Path elements of a remote unit; a zero element disables the groups that depend on it.
    ''' m_ClearedPathElements marks, per position, the elements that pending edits clear.
    ''' </summary>
    Private m_PathElements As Integer() = Nothing
    Private m_ClearedPathElements As Boolean() = Nothing
    Protected m_ValrevexCollections As ArrayList
    Private m_SelectedCollectionIndex As Integer = 0
    Private m_Active As Boolean = False
    Protected m_CanConfig As Boolean = False
    Protected m_Configuring As Boolean = False
    Private m_UpdatePhysLocation As Boolean = False
    ''' <summary>
    ''' Set while InitSelectedCollection or RunWorkerCompleted push values into controls; a
    ''' completion arriving during that time is dropped.
    ''' </summary>
    Private m_Refreshing As Boolean = False
    ''' <summary>
    ''' Parallel 1-based Collections used as stacks. Each entry of the first is a control list built
    ''' by Configure, and the matching entry of the second says whether that batch went to both
    ''' sides.
    ''' </summary>
    Protected m_UndoIndicesCollection As Collection
    Protected m_UndoBothSidesCollection As Collection
    ''' <summary>
    ''' The time the refresh first found a group without values; it returns to MaxValue whenever
    ''' values arrive.
    ''' </summary>
    Private m_NoDataTime As Date = Date.MaxValue

    ' Windows DLLs: CaptureImage copies the screen with BitBlt, Suspend/ResumeDrawing send
    ' WM_SETREDRAW. Where they are missing (no user32/gdi32), the callers fall back.
    Private Declare Function BitBlt Lib "gdi32" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Const WM_SETREDRAW As Integer = &HB

    ''' <summary>
    ''' The collection at m_SelectedCollectionIndex, or Nothing for a negative or out-of-range
    ''' index.
    ''' </summary>
    Private ReadOnly Property SelectedCollection() As ValrevexControlsSet
        Get
            Try
                If Me.m_SelectedCollectionIndex >= 0 Then
                    Return CollectionAt(Me.m_SelectedCollectionIndex)
                End If
            Catch
            End Try
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Checks bounds first, so callers get Nothing rather than an exception for a missing
    ''' collection.
    ''' </summary>
    Protected ReadOnly Property CollectionAt(ByVal Pos As Integer) As ValrevexControlsSet
        Get
            Try
                If Pos >= 0 AndAlso Me.m_ValrevexCollections IsNot Nothing AndAlso Me.m_ValrevexCollections.Count > 0 AndAlso Pos < Me.m_ValrevexCollections.Count Then
                    Dim RetColl As ValrevexControlsSet = CType(Me.m_ValrevexCollections.Item(Pos), ValrevexControlsSet)
                    Return RetColl
                Else
                    Return Nothing
                End If
            Catch

            End Try
            Return Nothing
        End Get
    End Property

    Private Function AsString() As String
        If Unit Is Nothing Then
            Return Nothing
        End If
        Return String.Concat(Unit.ModelName, " at ", Unit.Address)
    End Function

    ''' <summary>
    ''' Copies the control's current pixels into a new bitmap of its size with BitBlt between the
    ''' two device contexts. If gdi32 is unavailable, the control draws itself instead. The caller
    ''' owns and disposes the returned image; both Graphics objects are disposed here.
    ''' </summary>
    Private Function CaptureImage() As Drawing.Image

        Dim OldG As Graphics = Nothing, NewG As Graphics = Nothing, retImage As Drawing.Image = Nothing
        Try
            OldG = Me.CreateGraphics
            retImage = New Bitmap(Me.Width, Me.Height, OldG)
            NewG = Graphics.FromImage(retImage)

            Dim srcHDC As IntPtr = OldG.GetHdc()
            Dim trgtHDC As IntPtr = NewG.GetHdc()
            Dim copied As Boolean = False
            Try
                copied = BitBlt(trgtHDC, 0, 0, Me.Width, Me.Height, srcHDC, 0, 0, 13369376)
            Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            End Try
            ' Both HDCs are released whether or not the copy worked.
            OldG.ReleaseHdc(srcHDC)
            NewG.ReleaseHdc(trgtHDC)
            If Not copied Then
                ' No gdi32 here: the control draws itself into the bitmap.
                Me.DrawToBitmap(CType(retImage, Bitmap), New Rectangle(0, 0, Me.Width, Me.Height))
            End If
        Finally
            If OldG IsNot Nothing Then
                OldG.Dispose()
            End If
            If NewG IsNot Nothing Then
                NewG.Dispose()
            End If
        End Try

        Return retImage
    End Function
    ''' <summary>
    ''' Per-group state (subscribed, disabled, name) in the unit's 0-based order. Datapoint controls
    ''' number groups from 1, hence the GroupIndex - 1 seen throughout.
    ''' </summary>
    Private m_Groups(0) As DataGroup
    Private SuspendCounter As Integer = 0
    Private InSelectedCollectionIndex As Boolean = False
    ''' <summary>
    ''' Returns the screen to its unbound state. It always calls Sleep, but clears the unit,
    ''' companion, undo stacks and path and resets every collection and group only once per binding,
    ''' guarded by m_ResetState.
    ''' </summary>
    Private Sub Reset()
        Try
            AddDebugProcMsg()

            Me.Sleep()
            If Not Me.m_ResetState Then
                Me.m_CanConfig = False
                Me.m_UndoIndicesCollection = New Collection
                Me.m_UndoBothSidesCollection = New Collection
                Me.m_PathElements = Nothing
                Me.m_UnitType = Nothing
                Me.m_Unit = Nothing
                Me.m_UnitCompanion = Nothing
                Me.m_UnitId = 0

                For Each DpCollect As ValrevexControlsSet In Me.m_ValrevexCollections
                    DpCollect.Reset()
                Next
                For Each Group As DataGroup In Me.m_Groups
                    Group.Reset()
                Next

                Me.m_ResetState = True
                Me.m_CanConfig = False
            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Brings the selected collection online. An initialized collection only has its groups
    ''' resubscribed. Otherwise each control's group is subscribed when it is in range and not
    ''' disabled, and the collection is initialized with empty per-group arrays. The worker is
    ''' created once, and a refresh is started after the Finally in every case.
    ''' </summary>
    Private Sub InitSelectedCollection()

        Try

            If Me.m_Unit Is Nothing Then Exit Try
            If SelectedCollection Is Nothing Then Exit Try
            Me.m_ResetState = False

            ' A worker completion that arrives during initialization returns without touching the
            ' controls.
            Me.m_Refreshing = True
            ' Take care of condition when awake is being called
            ' from end of RunWorkerCompleted event
            Dim sc As ValrevexControlsSet = SelectedCollection
            If sc.Enabled Then

                If sc.Initialized Then
                    ' This case can happpen when the collection is already initialized, typically when having view 3 and 4 (selection 2). 
                    ' Then, when moving home and back to selection 2, Sleep followed by Awake are called. 
                    For Each dp As Integer In SelectedCollection.GroupIndices
                        If dp < 0 Then
                            Continue For
                        End If
                        SubscribeGroup(dp)
                    Next
                Else

                    For Each ctrl As DatapointCustomControl In SelectedCollection.Controls
                        Dim ix As Integer = ctrl.GroupIndex - 1
                        Try
                            If ix >= Me.m_Groups.GetLowerBound(0) AndAlso ix <= Me.m_Groups.GetUpperBound(0) AndAlso Not Me.m_Groups(ix).Disabled Then
                                SubscribeGroup(ix)
                            End If
                        Catch
                        End Try
                    Next

                    Dim maxIx As Integer = Me.m_Groups.Length - 1
                    Dim arr(maxIx) As System.Array, edtd(maxIx) As Boolean

                    ' for initialization of all dps
                    SelectedCollection.Initialize(Me.m_Unit, arr, edtd)
                End If
            End If

            If Me.m_BackgroundWorker Is Nothing Then
                Me.m_BackgroundWorker = New BackgroundWorker
                Me.m_BackgroundWorker.WorkerSupportsCancellation = True
            End If

        Catch ex As Exception

        Finally
            Me.m_Refreshing = False
        End Try
        StartBackgroundWorker()
    End Sub

    ''' <summary>
    ''' Only marks the group subscribed. It does nothing while reset, inactive or without a unit,
    ''' and never touches a disabled group; the unit's subscriptions are refreshed by the background
    ''' worker.
    ''' </summary>
    Private Sub SubscribeGroup(ByVal GroupIndex As Integer)
        Try

            If Me.m_ResetState Then Exit Try

            If Not Me.m_Active Then Exit Try
            If Me.m_Unit Is Nothing Then Exit Try

            If GroupIndex >= 0 AndAlso Not Me.m_Groups(GroupIndex).Disabled AndAlso Not Me.m_Groups(GroupIndex).Subscribed Then
                Me.m_Groups(GroupIndex).Subscribed = True
            End If

        Catch
            Me.m_Groups(GroupIndex).Subscribed = False
        End Try
    End Sub

    ''' <summary>
    ''' The mark is cleared only while a unit is bound; an exception restores it.
    ''' </summary>
    Private Sub UnsubscribeGroup(ByVal GroupIndex As Integer)
        Try

            If GroupIndex >= 0 AndAlso Me.m_Groups(GroupIndex).Subscribed Then
                If Me.m_Unit IsNot Nothing Then
                    Me.m_Groups(GroupIndex).Subscribed = False
                End If
            End If

        Catch
            Me.m_Groups(GroupIndex).Subscribed = True
        End Try
    End Sub

    Private Sub UnsubscribeAllGroups()
        Try

            For i As Integer = 0 To Me.m_Groups.Length - 1
                Me.UnsubscribeGroup(i)
            Next

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Names are copied from the unit only while the first group has none, so later calls keep the
    ''' names already set.
    ''' </summary>
    Protected Sub PopulateGroupsNames()

        Try
            If Me.m_Groups(0).Name Is Nothing Then
                For i As Integer = 0 To Me.m_Groups.Length - 1
                    Me.m_Groups(i).Name = Me.m_Unit.Groups(i).Name
                Next
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' True as soon as any collection reports Edited; an exception counts as no edits.
    ''' </summary>
    Protected Function IsAnyEdited() As Boolean
        Try
            For Each valrevexCtrlSet As ValrevexControlsSet In Me.m_ValrevexCollections
                If valrevexCtrlSet.Edited Then
                    Return True
                End If
            Next
        Catch
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns the datapoint's index in group grpIndexRcvd. That is the given index when the
    ''' datapoint there has the expected name, otherwise the unit's lookup by name, and -1 when a
    ''' call throws.
    ''' </summary>
    Protected Function CheckDpName(ByVal grpIndexRcvd As Integer, ByVal dpIndexRcvd As Integer, ByVal dpNameRcvd As String) As Integer
        Dim currentIndex As Integer = -1

        Try
            Dim dp As IDatapoint = m_Unit.Datapoint(grpIndexRcvd, dpIndexRcvd)
            If dp IsNot Nothing AndAlso dp.Name = dpNameRcvd Then
                currentIndex = dpIndexRcvd
            Else
                currentIndex = m_Unit.DatapointIndexByName(grpIndexRcvd, dpNameRcvd)
            End If
        Catch
        End Try
        Return currentIndex
    End Function

#End Region

#Region " Private(with handle) memebers "

    ''' <summary>
    ''' Runs every 1000 ms while active. A collection not yet initialized is initialized on a tick;
    ''' otherwise the tick only starts a background refresh.
    ''' </summary>
    Private Sub m_TickTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TickTimer.Tick
        If Not Me.SelectedCollection.Initialized Then
            ' this happens when the selected collection changes, for example from 3 to 4. Then they
            ' should be pulled of one by one during the tick intervals
            Me.InitSelectedCollection()
        Else
            StartBackgroundWorker()
        End If
    End Sub

    Private Sub StartBackgroundWorker()
        Try
            Dim bw = m_BackgroundWorker
            Dim u = m_Unit
            If bw Is Nothing OrElse u Is Nothing Then
                Return
            End If

            If Not bw.IsBusy Then
                ' The worker gets the unit and a copy of the group indices so it never reads the
                ' control's fields from its thread. IsBusy prevents overlapping runs, so ticks
                ' that arrive during a slow refresh are skipped.
                bw.RunWorkerAsync(Tuple.Create(u, Enumerable.Cast(Of Integer)(SelectedCollection.GroupIndices).ToList()))
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It refreshes each requested group's subscription on the given unit,
    ''' stops early on cancel, and returns the same unit as Result so the completion handler can
    ''' tell whether the unit changed meanwhile.
    ''' </summary>
    Private Sub m_BackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles m_BackgroundWorker.DoWork
        ' Do not access the form's BackgroundWorker reference directly. 
        ' Instead, use the reference provided by the sender parameter.
        If Not Me.Enabled Then
            Exit Sub
        End If

        Dim args = CType(e.Argument, Tuple(Of IUnit, List(Of Integer)))
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)

        ' Refresh the subset of groups we are interested in.
        For Each groupIndex As Integer In args.Item2
            If worker.CancellationPending Then
                ' Cancel received. The code reading here doesn't handle cancel, so ignore.
                Exit For
            End If
            args.Item1.RefreshSubscription(groupIndex)
        Next

        e.Result = args.Item1
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a refresh. A chain of guards drops stale or unwelcome results:
    ''' from a replaced worker, cancelled, for another unit, failed, after a reset or sleep, while
    ''' configuring, disabled, or during another refresh. Otherwise each unedited control of the
    ''' selected collection in an enabled group is refreshed from its group's values.
    ''' </summary>
    Private Sub m_BackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles m_BackgroundWorker.RunWorkerCompleted

        Try

            Dim bw As BackgroundWorker = CType(sender, BackgroundWorker)
            If bw IsNot Me.m_BackgroundWorker Then
                Return
            End If

            If e.Cancelled Then
                ' The BackgroundWorker may have been cancelled. Space, the final frontier. These are the
                ' voyages of the BackgroundWorker. It's 5 year mission: to explore strange
                ' new latches, to seek out new data and new groups, to boldly cancel where no worker
                ' has gone before.
                Return
            End If

            If Me.m_Unit Is Nothing Then
                Return
            End If

            If Me.m_Unit IsNot e.Result Then
                Return
            End If

            If e.Error IsNot Nothing Then
                Return
            End If

            If Me.m_ResetState Then
                Return
            End If

            If Not Me.m_Active Then
                Return
            End If

            ' expect this property to have the same time as the one reflecting Enabled, but just to make it more clear
            ' as Enabled is dependent on things just otherwise
            If Not Me.m_TickTimer.Enabled Then
                Return
            End If

            If Me.m_Configuring Then
                Return
            End If

            If Not Me.Enabled Then
                Return
            End If

            If Me.SelectedCollection Is Nothing Then
                Return
            End If

            If Not Me.SelectedCollection.Enabled Then
                Return
            End If

            If m_Refreshing Then
                Return
            End If

            Dim maxInd As Integer = Me.m_Groups.Length - 1
            Dim arr(maxInd) As System.Array, NC(maxInd) As Boolean

            Dim Edtd(maxInd) As Boolean

            ' If we get here then we must have received all groups...
            m_Refreshing = True

            For Each Ctrl As DatapointCustomControl In SelectedCollection.Controls
                m_Refreshing = True

                ' Sleep or a unit change during the loop stops it before the next control.
                If Me.m_Unit Is Nothing Then
                    Exit Sub
                End If
                If Not Me.m_Active Then
                    Exit Sub
                End If
                If Not Me.m_TickTimer.Enabled Then
                    Exit Sub
                End If
                Dim grpInd As Integer = Ctrl.GroupIndex - 1

                Try
                    If grpInd >= arr.GetLowerBound(0) AndAlso grpInd <= arr.GetUpperBound(0) AndAlso grpInd < Me.m_Groups.Length AndAlso Not Me.m_Groups(grpInd).Disabled AndAlso Not Ctrl.IsEdited Then
                        Edtd(grpInd) = True

                        ' arr caches each group's values, so controls sharing a group read
                        ' DatapointsValues only once per completion.
                        If arr(grpInd) Is Nothing Then
                            Try
                                arr(grpInd) = m_Unit.Groups(grpInd).DatapointsValues()
                            Catch
                            End Try
                        End If
                        ' A group without values starts the no-data clock if it is not running;
                        ' any control refreshed with values stops it.
                        If arr(grpInd) Is Nothing Then
                            NC(grpInd) = True
                            If Me.m_NoDataTime = Date.MaxValue Then
                                Me.m_NoDataTime = Date.Now
                            End If
                        Else
                            If Not Me.m_TickTimer.Enabled Then
                                Exit Try
                            End If

                            Ctrl.RefreshFromArray(arr(grpInd))

                            Me.m_NoDataTime = Date.MaxValue

                        End If
                    End If

                Catch


                End Try
            Next

            ' After more than 20 s without values, the selected collection is reset. For example,
            ' a clock started at t resets at the first completion after t + 20 s, and the clock
            ' returns to MaxValue.
            If Me.m_NoDataTime < Date.Now.AddSeconds(-20) Then
                Me.m_NoDataTime = Date.MaxValue
                Me.SelectedCollection.Reset(True, True)
            End If
        Catch ex As Exception

        Finally
            Me.m_Refreshing = False
        End Try
    End Sub


    ''' <summary>
    ''' Shows the help text sent by a child control; ClearHelp empties it when the pointer or focus
    ''' enters the screen itself.
    ''' </summary>
    Private Sub valrevexHelpChange(ByVal HelpDesc As String)
        Me.lblHelp.Text = HelpDesc
    End Sub

    ''' <summary>
    ''' Any value change from a datapoint control enables Configure and notifies the host.
    ''' </summary>
    Protected Sub valrevexValueChange()
        Try
            Me.m_CanConfig = True
            RaiseEvent ValueChanged()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the unit name or the screen background asks the host to navigate.
    ''' </summary>
    Private Sub lblUnitName_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUnitName.DoubleClick, Me.DoubleClick
        Try

            RaiseEvent Navigate()

        Catch

        End Try
    End Sub

    Protected Sub TransferError(ByVal ex As System.Exception, ByVal Comment As String)
        ' Scared. Events are not accepted
    End Sub

    Protected Sub ClearHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, Me.Enter
        Me.lblHelp.Text = ""
    End Sub


    ''' <summary>
    ''' Draws a single page. The unit's model and address go at the top left, the current time
    ''' right-aligned on the same line, and a rule beneath. The screen image is placed one header
    ''' height below the rule. An error prints its text instead, and HasMorePages is always False.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim LeftMargin As Single = ev.MarginBounds.Left
            Dim RightMargin As Single = ev.MarginBounds.Right
            m_PrintSf.Alignment = StringAlignment.Near
            ' AsString returns Nothing without a unit, but Print checks the unit first, so the
            ' header always names one.
            ev.Graphics.DrawString("VistaNET: " & Me.AsString(), m_HeaderFont, Brushes.Black, LeftMargin, CType(ev.MarginBounds.Top, Single), m_PrintSf)
            Dim headerRect As New RectangleF(LeftMargin, CType(ev.MarginBounds.Top, Single), RightMargin - LeftMargin, m_HeaderFont.GetHeight(ev.Graphics))
            m_PrintSf.Alignment = StringAlignment.Far
            ev.Graphics.DrawString(Now.ToString("G"), m_HeaderFont, Brushes.Black, headerRect, m_PrintSf)
            ev.Graphics.DrawLine(m_PrintPen, LeftMargin, headerRect.Bottom, RightMargin, headerRect.Bottom)

            Using capturedImage As Drawing.Image = Me.CaptureImage()
                ev.Graphics.DrawImage(capturedImage, LeftMargin, headerRect.Bottom + headerRect.Height)
            End Using

        Catch ex As Exception
            ev.Graphics.DrawString(ex.ToString(), m_HeaderFont, Brushes.Black, ev.MarginBounds.Left, CType((ev.MarginBounds.Top + 20), Single))
        Finally
            ev.HasMorePages = False
        End Try
    End Sub

#End Region

End Class
