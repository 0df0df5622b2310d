' A configuration screen for a unit, built on UnitBaseControl. Assigning a unit records whether it
' is local and its firmware version; both decide whether the ring cadence and ring time fields can
' be edited, which is re-evaluated each time the signalling mode text changes. Opening either
' test-signal drop-down refills it from the datapoint's allowed values, keeping only entries that
' match the current signalling mode. Before configuring, a confirmation prompt guards edits to the
' physical location.
Imports System.Windows.Forms

Imports VALREVEX.COL
Imports VALREVEX.Defs
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Partial Public Class FXS
    Inherits UnitBaseControl

#Region " EVENTS "

#End Region

#Region " MEMBERS "

    ''' <summary>
    ''' Minimum unit version at which ringer fields may be enabled; compared against
    ''' m_UnitMicroVersion.
    ''' </summary>
    Private Const m_ver205 As Integer = 37
    Private m_Local As Boolean = True
    ''' <summary>
    ''' -1 means the version is unknown, which always fails the threshold check.
    ''' </summary>
    Private m_UnitMicroVersion As Integer = -1

#End Region

#Region " PROPERTIES "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            ' The loading text is set before the null check, so it is shown even when no unit is
            ' assigned. On Nothing, the previous locality and version are kept.
            Try
                Me.lblUnitName.Text = "Unit loading..."
                MyBase.Unit = value
                If value Is Nothing Then Return
                m_Local = value.IsLocal
                ' If reading the version throws, -1 is used, which disables the ringer fields
                ' instead of aborting the whole assignment.
                Try
                    m_UnitMicroVersion = value.Version
                Catch
                    m_UnitMicroVersion = -1
                End Try

                UpdateRingerInfo()
            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

#End Region

#Region " CONSTRUCTOR "

    Sub New()
        InitializeComponent()
        ' Only controls exactly two levels down are passed to AddDpControl, all with group 0;
        ' direct children and deeper descendants are not.
        For Each outerControl As Control In Me.Controls
            For Each innerControl As Control In outerControl.Controls
                AddDpControl(innerControl, 0)
            Next
        Next
    End Sub

#End Region

#Region " PUBLIC "

#End Region

#Region " PROTECTED "

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' Because And binds tighter than OrElse, this prompts when Rack is edited on a
            ' non-local unit, or whenever Shelf or Slot is edited.
            If Me.UnitIsLocal = False And Me.Rack.IsEdited OrElse _
                Me.Shelf.IsEdited OrElse Me.Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"

                Dim result As MsgBoxResult = MsgBox(msg, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot")
                If result = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If anything throws, configuration proceeds without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

#Region " PRIVATE "

    Private Sub SignallingMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignallingMode.TextChanged
        If Me.SignallingMode.Text = "" Then Return
        UpdateRingerInfo()
    End Sub

    ''' <summary>
    ''' Example: a local unit at version 40 with a mode whose tag is 1 enables both fields. Any
    ''' other tag disables them. A non-local unit, or version -1, also disables them. Errors are
    ''' swallowed.
    ''' </summary>
    Private Sub UpdateRingerInfo()
        Try
            Dim m_ver205Support As Boolean = False
            If m_Local Then m_ver205Support = Me.m_UnitMicroVersion >= m_ver205

            If m_ver205Support Then
                ' With version support but an empty mode, the fields keep their current state.
                If Me.SignallingMode.Text <> "" Then
                    Dim entry As Integer = Me.SignallingMode.ValueTag(Me.SignallingMode.Text)
                    If entry = 1 Then
                        Me.RingCadence.valrevexDisableText = False
                        Me.RingTime.valrevexDisableText = False
                    Else
                        Me.RingCadence.valrevexDisableText = True
                        Me.RingTime.valrevexDisableText = True
                    End If
                End If
            Else
                Me.RingCadence.valrevexDisableText = Not m_ver205Support
                Me.RingTime.valrevexDisableText = Not m_ver205Support
            End If
        Catch

        End Try
    End Sub

    Private Sub XmtTestSig_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtTestSig.DropDown
        Try
            PopulateTestSignalling(Me.XmtTestSig, Me.SignallingMode)
        Catch ex As Exception
            TransferError(ex, Name & "XmtTestSig_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSig_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestSig.DropDown
        Try
            PopulateTestSignalling(Me.RcvTestSig, Me.SignallingMode)
        Catch ex As Exception
            TransferError(ex, Name & "RcvTestSig_DropDown")
        End Try
    End Sub

    Private Sub PopulateTestSignalling(ByVal TestSigCombo As valrevexComboBox, ByVal SignalingMode As valrevexComboBox)

        Try
            If Unit Is Nothing Then Return
            ' The group index on the combo is 1-based, and 0 means no datapoint. One is subtracted
            ' before the lookup.
            If TestSigCombo.valrevexGrpIndex <= 0 Then Return
            If SignalingMode.Text = "" Then Return


            Dim currentMode As String = Trim(SignalingMode.Text)
            Dim dp As IDatapoint = Unit.DatapointByName(TestSigCombo.valrevexGrpIndex - 1, TestSigCombo.valrevexDpName)
            If dp Is Nothing Then Return

            ' Do the signaling settings.
            Dim allowedValues As System.Array = dp.AllowedValues
            ' The early returns happen before Clear, so the previous items stay if the datapoint
            ' or its values are missing.
            If allowedValues Is Nothing Then Return

            TestSigCombo.Items.Clear()
            For i As Integer = 0 To allowedValues.Length - 1
                Dim item As Object = allowedValues.GetValue(i)
                If item Is Nothing Then Continue For
                Dim itemText As String = item.ToString
                ' Keeps values that start with the trimmed mode, plus the "-" entry. For example,
                ' mode "AB" keeps "AB1" and "-" but drops "CD1".
                If itemText.StartsWith(currentMode) OrElse itemText = "-" Then
                    TestSigCombo.Items.Add(itemText)
                End If
            Next

        Catch ex As Exception
            TransferError(ex, Name & "PopulateTestSignalling")
        End Try

    End Sub
#End Region

End Class
