Option Strict On
Option Explicit On


Imports VALREVEX.Service.Data

#Region "ValrevexControlsSet Class"
''' <summary>
''' Holds header controls, datapoint controls and the zero-based group indices those controls use;
''' Initialize runs once until Reset.
''' </summary>
Public Class ValrevexControlsSet

    Public Headers As New Collection
    Public Controls As New Collection()
    Public GroupIndices As New ArrayList() ' List of all Controls Group indices hold in this set
    Private m_Enabled As Boolean = True
    Private m_Initialized As Boolean = False

#Region "Properties"

    Public ReadOnly Property Initialized() As Boolean
        Get
            Return m_Initialized
        End Get
    End Property

    Public Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal value As Boolean)
            m_Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Get a Control by it's position in the Controls' collection
    ''' <returns>DatapointCustomControl</returns>
    ''' </summary>
    <CLSCompliant(False)> _
    Default Public ReadOnly Property ControlAt(ByVal Pos As Integer) As DatapointCustomControl
        Get
            Try
                ' The Collection is one-based, so Pos 1 is the first control; a bad position or a
                ' control of another type gives Nothing.
                Return DirectCast(Controls(Pos), DatapointCustomControl)
            Catch 'If the Position is invalid
            End Try
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' Get if a Control has been edited
    ''' <returns>Boolean</returns>
    ''' </summary>
    Public ReadOnly Property Edited() As Boolean
        Get
            Try
                ' A control that throws counts as not edited, and the scan stops at the first
                ' edited control.
                For Each Ctrl As DatapointCustomControl In Controls
                    Try
                        Application.DoEvents()
                        If Ctrl.IsEdited Then
                            Return True
                        End If
                    Catch
                    End Try
                Next
            Catch
            End Try
            Return False
        End Get
    End Property

#End Region

#Region "Functions"


    ''' <summary>
    ''' Initialize all controls in the Set after checking the CheckAccess methode of their callback function
    ''' </summary>
    ''' <param name="Unit">IUnit Unit</param>
    ''' <param name="GroupsData">Array[] GroupsData to check if a group is already provided</param>
    ''' <param name="FailedGroups">Optional ref Boolean[] FailedGroups To indicate Groups that need reload</param>
    ''' <remarks>All Controls Groups will be verified if it is shared by other Set, And add their Group Indices to the GroupIndices list</remarks>
    <CLSCompliant(False)> _
    Public Sub Initialize(ByVal Unit As IUnit, ByVal GroupsData() As System.Array, Optional ByRef FailedGroups() As Boolean = Nothing)
        Try
            'Do not Initialize a 2nd time
            If m_Initialized Then
                ' A repeat call leaves GroupsData and FailedGroups untouched.
                Exit Sub
            End If
            ' Initialize Headers
            For Each Ctrl As valrevexCustomControl In Headers
                Ctrl.Init(Unit, Nothing)
            Next
            ' Initialize Controls
            Dim FailuresCounts(GroupsData.Length - 1) As Integer
            For Each Ctrl As DatapointCustomControl In Controls
                ' Without a unit the set stays uninitialized, so a later call runs again.
                If Unit Is Nothing Then Exit Sub
                ' GroupIndex is one-based, so GroupIndex 3 uses GroupsData(2) and
                ' Unit.Groups()(2).
                Dim cGroupIndex As Integer = Ctrl.GroupIndex - 1
                Try
                    'protect context value
                    If cGroupIndex >= GroupsData.GetLowerBound(0) AndAlso cGroupIndex <= GroupsData.GetUpperBound(0) Then
                        'Set the group index 
                        If Not (GroupIndices.Contains(cGroupIndex)) Then
                            'If the index is new, add it to the GroupsList
                            GroupIndices.Add(cGroupIndex)
                        End If
                        'Get the Data
                        Try
                            ' A slot already filled, also by another set sharing GroupsData, is
                            ' reused. A group is fetched at most twice per call: once the count
                            ' reaches 2, later controls get Nothing.
                            If GroupsData(cGroupIndex) Is Nothing AndAlso FailuresCounts(cGroupIndex) < 2 Then
                                GroupsData(cGroupIndex) = Unit.Groups()(cGroupIndex).DatapointsValues()
                            End If
                        Catch
                            ' Error getting group data, could not subscribe doing the 2nd library Init call.
                            GroupsData(cGroupIndex) = Nothing
                        End Try
                        'Count the failure if credentials are invalid to view the group
                        If GroupsData(cGroupIndex) Is Nothing Then
                            ' Every control left without data adds one, so any count above zero
                            ' marks the group failed.
                            FailuresCounts(cGroupIndex) += 1
                        End If
                        ' The control is initialized even when its group data is Nothing.
                        CType(Ctrl, valrevexCustomControl).Init(Unit, GroupsData(cGroupIndex))
                    Else
                        'Invalid Pos Do nothing
                    End If
                Catch ex As Exception
                    ' Error getting group data, could not subscribe doing the 2nd library Init call.
                End Try
            Next
            ' Set even when groups failed, so this set does not reload them until Reset.
            m_Initialized = True
            ' Report the groups that failed to load
            If FailedGroups IsNot Nothing Then
                ' FailedGroups needs at least as many entries as GroupsData; a shorter array ends
                ' in the outer Catch, leaving later entries unset.
                For loop1 As Integer = 0 To FailuresCounts.Length - 1
                    FailedGroups(loop1) = FailuresCounts(loop1) > 0
                Next
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reset all controls contained in the Set and the Set itself
    ''' </summary>
    ''' <param name="ResetControls">Boolean To reconstrain the Set to any controls (closing the shared control usually)</param>
    ''' <param name="ResetDataOnly">Boolean To reset the DATA only, without reinitialize the show tree</param>
    ''' <remarks>ResetDataOnly apply only on Datapoints Controls</remarks>
    Public Sub Reset(Optional ByVal ResetControls As Boolean = True, Optional ByVal ResetDataOnly As Boolean = False)
        Try
            ' Reset the Set
            m_Enabled = True
            ' Cleared whatever ResetControls is, so the next Initialize runs again.
            m_Initialized = False
            GroupIndices.Clear()
            ' Reset All contained Controls
            If ResetControls Then
                For Each Ctrl As DatapointCustomControl In Controls
                    Try
                        ' Reset and ResetData are not part of the datapoint-control contract (not
                        ' every control has them): called by name, a control without them throws.
                        If ResetDataOnly Then
                            CallByName(Ctrl, "ResetData", CallType.Method)
                        Else
                            CallByName(Ctrl, "Reset", CallType.Method)
                        End If
                    Catch
                    End Try
                Next
                ' A data-only reset leaves the headers as they are.
                If Not (ResetDataOnly) Then
                    For Each Ctrl As valrevexCustomControl In Headers
                        Try
                            CallByName(Ctrl, "Reset", CallType.Method)
                        Catch
                        End Try
                    Next
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Cancel any edited content in All child controls
    ''' </summary>
    Public Sub Cancel()
        Try
            For Each Ctrl As DatapointCustomControl In Controls
                Try
                    ' Each control is cancelled on its own, so one failure does not stop the rest.
                    Ctrl.Cancel()
                Catch
                End Try
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Configure ALL datapoints to the Unit configuration
    ''' </summary>
    <CLSCompliant(False)> _
    Public Sub ConfigureDone(ByVal result As ConfigureResult)
        Try
            For Each Ctrl As DatapointCustomControl In Controls
                Try
                    ' Lets pending window messages run between controls.
                    Application.DoEvents()
                    Ctrl.ConfigureDone(result)
                Catch
                End Try
            Next
        Catch
        End Try
    End Sub
#End Region

End Class

#End Region
