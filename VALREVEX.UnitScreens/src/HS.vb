' Registers every child control of each top-level container as a datapoint control, then adapts
' the panel to the unit it is given. Setting Unit reads the unit's display option, which gates the
' address and loopback controls. It then hands the unit to the base class, caches the RcvCtrlMode
' allowed values and tags, and applies the Addressable checkbox state. LinkMode and RcvCtrlMode
' share those cached arrays: when LinkMode's tag is 1, the RcvCtrlMode list drops items tagged 1,
' and a current selection tagged below 2 is switched to Loopback. Other handlers toggle PrbsReset
' and swap RcvdAddress for the AIS indicator at value 4096.
Imports System.ComponentModel
Imports Defs
Imports ValrevexLib.utils
Imports valrevexObjects
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

''' <summary>
''' Unit panel for the HS card. Every control names its datapoint through valrevexDpName, all in
''' group 1.
''' </summary>
Public Class HS

#Region "Initialize and Unit Layout"
    Sub New()
        'This call is required by the Windows Form Designer.
        MyBase.New()
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        For Each GB As Control In Me.Controls
            ' Only direct children of each top-level control are passed to AddDpControl; controls
            ' nested one level deeper are not registered.
            For Each obj As Control In GB.Controls
                AddDpControl(obj, 0)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Holds the unit's DisplayOption, or -1 if reading it throws. A value of 2 or less disables
    ''' the address controls, and a value below 3 makes Addressable_CheckedChanged do nothing.
    ''' </summary>
    Private m_UnitOption As Integer = 0

    ' The RcvCtrlMode datapoint's allowed values and their tags, read in FillRcvCtrlModeArray.
    Private RcvCtrlModeValuesArray As Array
    ''' <summary>
    ''' Parallel to RcvCtrlModeValuesArray: the tag at index k belongs to the value at index k, so
    ''' handlers find a value's tag through Array.IndexOf on the values array.
    ''' </summary>
    Private RcvCtrlModeTagsArray As Array
    ' The loopback control's name and datapoint, and the RcvCtrlMode item of the same name.
    Private Const strLoopback As String = "Loopback"

#End Region

#Region "Unit Property"
    <System.CLSCompliant(False)> Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)
            Try
                lblUnitName.Text = "Unit loading..."
                If Value Is Nothing = False Then
                    'Define UnitOption for Addressable unit
                    Try
                        m_UnitOption = Value.DisplayOption
                    Catch
                        m_UnitOption = -1
                    End Try
                    ' The address controls are enabled or disabled from the option before the unit
                    ' is passed to the base class.
                    UpdateCctAddrControls()
                End If
                MyBase.Unit = Value
                ' A Nothing unit still reaches the base setter but skips caching the arrays and
                ' applying the Addressable state.
                If Value Is Nothing Then Exit Property

                'Extract RcvCtrlMode arrays
                FillRcvCtrlModeArray()

                'Personalize Unit
                Addressable_CheckedChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property
#End Region

#Region "Configure & React Overrides"

    ' Function called prior ConfiguringCurrentDatapoint actions in ConfigureControls subroutine
    '     Returns: Cancel the Event arg and the UpdatePhysLocation indicator

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' - Check if a change in PhysLocation is consequence of the last configuration
            If UnitIsLocal = False And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function " _
                   & "will not be available for all previous configurations for this unit in this session. " _
                   & "You will not be able to Undo last changes. Proceed?"
                ' OK requests the location update; Cancel cancels the configuration. When nothing
                ' is edited, both ByRef flags keep the caller's values.
                If MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Configure Rack, Shelf, Slot") _
                   = MsgBoxResult.Ok Then UpdatePhysLocation = True Else Cancel = True : UpdatePhysLocation = False
            End If
        Catch
            ' If anything throws, configuration proceeds without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub FillRcvCtrlModeArray()
        Try
            If Unit Is Nothing Then Exit Sub
            ' The control's group index is one-based while DatapointByName takes a zero-based
            ' index, hence the -1 below; 0 or less means no datapoint is bound.
            If RcvCtrlMode.valrevexGrpIndex <= 0 Then Exit Sub
            Dim hDp As IDatapoint = Unit.DatapointByName(RcvCtrlMode.valrevexGrpIndex - 1, RcvCtrlMode.valrevexDpName)
            If hDp Is Nothing = False Then
                If RcvCtrlModeValuesArray Is Nothing = False Then
                    Array.Clear(RcvCtrlModeValuesArray, 0, RcvCtrlModeValuesArray.Length)
                End If
                If RcvCtrlModeTagsArray Is Nothing = False Then
                    Array.Clear(RcvCtrlModeTagsArray, 0, RcvCtrlModeTagsArray.Length)
                End If
                RcvCtrlModeValuesArray = hDp.AllowedValues
                RcvCtrlModeTagsArray = hDp.AllowedTags
            End If
        Catch ex As Exception
            ' Resetting both arrays to Nothing makes the next RcvCtrlMode drop-down try to read
            ' them again.
            RcvCtrlModeValuesArray = Nothing
            RcvCtrlModeTagsArray = Nothing
            TransferError(ex, Me.Name & ".FillRcvCtrlModeArray")
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        ' Disable Reset Count when PRBS Analyzer is Disabled
        Try
            If Unit Is Nothing Then Exit Sub
            If AnalyzerMode.Text <> "" Then
                ' Tag 1 disables PrbsReset and any other tag enables it; empty text leaves the
                ' button as it was.
                PrbsReset.Enabled = IIf(AnalyzerMode.ValueTag(AnalyzerMode.Text) = 1, False, True)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkMode_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles LinkMode.OnCbValueChanged
        Dim intValue As Integer
        Try
            If Unit Is Nothing Then Exit Sub
            If LinkMode Is Nothing = False Then
                If LinkMode.Text <> "" Then
                    Dim hCb, hRcvCtrlMode As DatapointCustomControl
                    hCb = cb
                    hRcvCtrlMode = RcvCtrlMode
                    intValue = LinkMode.ValueTag(LinkMode.Text)
                    ' When LinkMode's tag is not 1 and the combo is not edited, any pending
                    ' RcvCtrlMode change is cancelled.
                    If hCb.IsEdited = False And intValue <> 1 Then
                        hRcvCtrlMode.Cancel()
                    ElseIf intValue = 1 Then
                        ' Example: if RcvCtrlMode shows a value tagged 0 or 1, it is replaced by
                        ' the Loopback item, while a value tagged 2 or more is kept. If the text
                        ' is not an allowed value, IndexOf gives -1 and the lookup throws into the
                        ' Catch.
                        If RcvCtrlModeTagsArray(Array.IndexOf(RcvCtrlModeValuesArray, RcvCtrlMode.Text)) < 2 Then
                            RcvCtrlMode.SelectedIndex = RcvCtrlMode.Items.IndexOf(strLoopback)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LinkMode_OnCbValueChanged")
        End Try
    End Sub

    Private Sub RcvCtrlMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RcvCtrlMode.DropDown
        Dim intValue, k As Integer
        Try
            ' Reads the arrays here as well, in case they were not filled when the unit was set.
            If RcvCtrlModeValuesArray Is Nothing OrElse RcvCtrlModeTagsArray Is Nothing Then
                FillRcvCtrlModeArray()
            End If
            If RcvCtrlModeValuesArray Is Nothing Then Exit Sub
            If RcvCtrlModeTagsArray Is Nothing Then Exit Sub
            If LinkMode Is Nothing Then Exit Sub
            If LinkMode.Text = "" Then Exit Sub
            intValue = LinkMode.ValueTag(LinkMode.Text)
            ' The list is rebuilt on every opening. Example: values A, B, C tagged 0, 1, 2 with
            ' LinkMode tagged 1 give the list A, C; any other LinkMode tag gives A, B, C.
            RcvCtrlMode.Items.Clear()
            For k = 0 To RcvCtrlModeValuesArray.GetUpperBound(0)
                If intValue = 1 Then
                    If RcvCtrlModeTagsArray(k) <> 1 Then RcvCtrlMode.Items.Add(RcvCtrlModeValuesArray(k))
                Else
                    RcvCtrlMode.Items.Add(RcvCtrlModeValuesArray(k))
                End If
            Next k
        Catch ex As Exception
            TransferError(ex, Me.Name & ": Datapoint values not available")
        End Try

    End Sub

    Private Sub UpdateCctAddrControls()
        Try
            ' Example: option 2 or the failure value -1 disables these controls and hides their
            ' text, while option 3 enables them.
            Dim disableTextCond As Boolean = (m_UnitOption <= 2)
            Addressable.valrevexDisableText = disableTextCond
            Addressable.Enabled = Not disableTextCond
            MyAddress.Enabled = Not disableTextCond
            FarAddress.Enabled = Not disableTextCond
            RcvdAddress.Enabled = Not disableTextCond
            Loopback.Enabled = Not disableTextCond
            Loopback.valrevexDisableText = disableTextCond
            lblLoopback.Enabled = Not disableTextCond
        Catch
        End Try
    End Sub

    Private Sub RcvdAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RcvdAddress.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If RcvdAddress.Enabled = True Then
                ' Disabled text, an empty value or "-" keeps the numeric field shown and AIS
                ' hidden; when RcvdAddress itself is disabled, visibility is left untouched.
                If RcvdAddress.valrevexDisableText = True OrElse RcvdAddress.Text = "" OrElse RcvdAddress.Text = "-" Then
                    RcvdAddress.Visible = True : AIS.Visible = False
                Else
                    ' The value 4096 swaps the field for the AIS indicator. Non-numeric text makes
                    ' CInt throw, which is reported through TransferError.
                    If CInt(RcvdAddress.Text) = 4096 Then
                        RcvdAddress.Visible = False : AIS.Visible = True
                    Else
                        RcvdAddress.Visible = True : AIS.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RcvdAddress_ValueChanged")
        End Try
    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Addressable.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Matches UpdateCctAddrControls: only options of 3 or more have enabled address
            ' controls to personalize.
            If m_UnitOption < 3 Then Exit Sub

            ' Checking Addressable enables the address labels and shows the text of the address
            ' fields and AIS; unchecking disables the labels and hides that text.
            If Addressable.Enabled = True And Addressable.valrevexDisableText = False Then
                lblMyAddress.Enabled = Addressable.Checked
                lblFarAddress.Enabled = Addressable.Checked
                lblRcvdAddress.Enabled = Addressable.Checked

                MyAddress.valrevexDisableText = Not Addressable.Checked
                FarAddress.valrevexDisableText = Not Addressable.Checked
                RcvdAddress.valrevexDisableText = Not Addressable.Checked
                AIS.valrevexDisableText = Not Addressable.Checked
            End If

        Catch

        End Try

    End Sub


#End Region

End Class
