' Drives a panel of 32 channel selectors (DCC, E and R boxes) from one overhead-use choice.
' Assigning Unit caches the allowed values for the Sonet and SDH overhead-use selectors. Assigning
' OpticRate or IsSonet then shows the matching selector, fills it when remote, and enables either
' the DCC/E group or the R group through EnableChannelComboBoxes; OpticRate also restyles every
' channel box afterwards. The 32 boxes sit in ChannelComboBoxes at slots 1 to 32 and carry their
' slot number in Tag, which the restyling code uses to find them. In local mode, changing an
' overhead-use selector writes a preset into the boxes, and each write fires TextChanged, which
' restyles the box it touched.
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Public Class valrevexOverheadAllocS
#Region "Enums"
    ''' <summary>
    ''' Only OC makes the OpticRate setter set IsSonet to True, so None and STM both lead to the SDH
    ''' selector and the SDH channel rules.
    ''' </summary>
    Public Enum OpticRates
        None
        STM
        OC
    End Enum
#End Region

#Region "Field Declarations"
    ''' <summary>
    ''' Starts True, so the Sonet branch is the one ShowHideOverheadUseComboBox takes until
    ''' OpticRate or IsSonet is first assigned; OpticRate overwrites it on every assignment.
    ''' </summary>
    Private m_IsSonet As Boolean = True ' True = OC, False = STM
    ''' <summary>
    ''' Defaults to remote. In remote mode an empty selector is filled from the cached arrays,
    ''' selectors get the Control colour, tag-1 channel values become Simple boxes, and
    ''' OverheadUseComboBox writes no presets; local mode does none of these.
    ''' </summary>
    Private m_IsLocal As Boolean = False
    ''' <summary>
    ''' Holds the last rate assigned, starting at None; the getter returns it unchanged.
    ''' </summary>
    Private m_OpticRate As OpticRates = OpticRates.None
    ''' <summary>
    ''' Declared with upper bound 32, so it has 33 slots; slot 0 stays Nothing and every loop runs
    ''' from 1. Odd slots 1 to 27 hold the fourteen DCC and E boxes. Even slots 2 to 28, plus slots
    ''' 29 to 32, hold the eighteen R boxes. The clear, disable and preset methods rely on this
    ''' split by index.
    ''' </summary>
    Public ChannelComboBoxes(32) As valrevexComboBox
#End Region

#Region "Properties"
    ''' <summary>
    ''' Assigning True or False has the same effect: every channel box in slots 1 to 32 gets
    ''' ValueToRemoveInNms set to "N". There is no getter.
    ''' </summary>
    Public WriteOnly Property HideOption() As Boolean
        Set(ByVal Value As Boolean)
            Try
                For ndx As Integer = 1 To Me.ChannelComboBoxes.GetUpperBound(0)
                    ChannelComboBoxes(ndx).ValueToRemoveInNms = "N"
                Next
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".HideOption")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Caches the allowed values and tags of the two overhead-use datapoints. The group passed is
    ''' valrevexGrpIndex - 1, so the designer's 1 asks for group 0. A missing datapoint keeps the
    ''' arrays from the previous Unit. Setting Unit does not refresh the selectors; that waits for
    ''' the next OpticRate or IsSonet assignment. A Nothing unit is stored first, then the lookup
    ''' throws and is reported through PassError.
    ''' </summary>
    Public WriteOnly Property Unit() As IUnit
        Set(ByVal newUnit As IUnit)
            Try
                m_Unit = newUnit
                Dim datapoint As IDatapoint = Nothing
                ' The group index and datapoint name come from the selector controls themselves,
                ' so the designer settings of OverheadUseSonetCB and OverheadUseSDHCB decide which
                ' datapoints are read.
                datapoint = m_Unit.DatapointByName(OverheadUseSonetCB.valrevexGrpIndex - 1, OverheadUseSonetCB.valrevexDpName)
                If datapoint IsNot Nothing Then
                    ' Later, only the values array is read: ShowHideOverheadUseComboBox adds it as
                    ' the item list of an empty remote selector.
                    m_OverheadUseSonetValuesArray = datapoint.AllowedValues
                    m_OverheadUseSonetTagsArray = datapoint.AllowedTags
                End If
                datapoint = m_Unit.DatapointByName(OverheadUseSDHCB.valrevexGrpIndex - 1, OverheadUseSDHCB.valrevexDpName)
                If datapoint IsNot Nothing Then
                    m_OverheadUseSDHValuesArray = datapoint.AllowedValues
                    m_OverheadUseSDHTagsArray = datapoint.AllowedTags
                End If
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & "Unit Set")
            End Try
        End Set
    End Property

    Public Property [OpticRate]() As OpticRates
        Get
            Return m_OpticRate
        End Get
        Set(ByVal Value As OpticRates)
            Try
                m_OpticRate = Value
                ' Going through the IsSonet property already runs ShowHideOverheadUseComboBox, so
                ' with the explicit call that follows it runs twice per rate assignment. Example:
                ' OpticRate = STM gives IsSonet False, so the SDH selector is shown, and under tag
                ' 2 the channels R1 to R6, R10, R11, R17 and R18 stay disabled.
                IsSonet = (m_OpticRate = OpticRates.OC)

                ShowHideOverheadUseComboBox()
                ' Restyling must follow the enable step, because UpdateChannelComboBoxStyle skips
                ' any box whose valrevexDisableText was just set to True. In the reverse order,
                ' boxes would be styled by the previous enable state.
                UpdateChannelComboBoxes()

            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".OpticRate")
            End Try
        End Set
    End Property

    Public Property [IsLocal]() As Boolean
        Get
            Return m_IsLocal
        End Get
        Set(ByVal Value As Boolean)
            Try
                ' Only a real change restyles the boxes. The selectors' colours and item lists do
                ' not follow the new mode here; they change only at the next OpticRate or IsSonet
                ' assignment.
                If m_IsLocal <> Value Then
                    m_IsLocal = Value
                    Me.UpdateChannelComboBoxes()
                End If
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".IsLocal")
            End Try
        End Set
    End Property

    Public Property [IsSonet]() As Boolean
        Get
            Return m_IsSonet
        End Get
        Set(ByVal Value As Boolean)
            ' There is no equality check, so every assignment reruns ShowHideOverheadUseComboBox,
            ' which catches its own errors. UpdateChannelComboBoxes is not called on this path,
            ' unlike the OpticRate path.
            m_IsSonet = Value
            ShowHideOverheadUseComboBox()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Nothing until Unit is assigned. While it is Nothing, ShowHideOverheadUseComboBox and each
    ''' handler on the three overhead-use selectors exit at once, so no selector is filled, no group
    ''' is enabled and no preset is written.
    ''' </summary>
    Private m_Unit As IUnit
    ''' <summary>
    ''' Allowed values from the Sonet datapoint. They become the item list of OverheadUseSonetCB
    ''' when it is shown in remote mode with no items yet, and stay Nothing until a Unit with that
    ''' datapoint is assigned.
    ''' </summary>
    Private m_OverheadUseSonetValuesArray As Object()
    Private m_OverheadUseSonetTagsArray As Byte()
    ''' <summary>
    ''' SDH counterpart, loaded the same way into OverheadUseSDHCB.
    ''' </summary>
    Private m_OverheadUseSDHValuesArray As Object()
    Private m_OverheadUseSDHTagsArray As Byte()

#Region "Events"
    ''' <summary>
    ''' Raised from the catch blocks instead of letting the exception escape. The comment argument
    ''' is the control's Name followed by the member that failed.
    ''' </summary>
    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)

#End Region

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ChannelComboBoxes(1) = DCC3ComboBox
        ' Each box's Tag is set to the slot it occupies, here 1 for DCC3ComboBox.
        ' UpdateChannelComboBoxStyle converts the Tag back to an index to reach the box in
        ' ChannelComboBoxes, so a Tag that disagreed with its slot would restyle a different box.
        Me.DCC3ComboBox.Tag = 1
        ChannelComboBoxes(2) = R5ComboBox
        Me.R5ComboBox.Tag = 2
        ChannelComboBoxes(3) = E1ComboBox
        Me.E1ComboBox.Tag = 3
        ChannelComboBoxes(4) = R16ComboBox
        Me.R16ComboBox.Tag = 4
        ChannelComboBoxes(5) = DCC2ComboBox
        Me.DCC2ComboBox.Tag = 5
        ChannelComboBoxes(6) = R4ComboBox
        Me.R4ComboBox.Tag = 6
        ChannelComboBoxes(7) = E2ComboBox
        Me.E2ComboBox.Tag = 7
        ChannelComboBoxes(8) = R15ComboBox
        Me.R15ComboBox.Tag = 8
        ChannelComboBoxes(9) = DCC1ComboBox
        Me.DCC1ComboBox.Tag = 9
        ChannelComboBoxes(10) = R3ComboBox
        Me.R3ComboBox.Tag = 10
        ChannelComboBoxes(11) = DCC8ComboBox
        Me.DCC8ComboBox.Tag = 11
        ChannelComboBoxes(12) = R14ComboBox
        Me.R14ComboBox.Tag = 12
        ChannelComboBoxes(13) = DCC12ComboBox
        Me.DCC12ComboBox.Tag = 13
        ChannelComboBoxes(14) = R9ComboBox
        Me.R9ComboBox.Tag = 14
        ChannelComboBoxes(15) = DCC7ComboBox
        Me.DCC7ComboBox.Tag = 15
        ChannelComboBoxes(16) = R13ComboBox
        Me.R13ComboBox.Tag = 16
        ChannelComboBoxes(17) = DCC11ComboBox
        Me.DCC11ComboBox.Tag = 17
        ChannelComboBoxes(18) = R8ComboBox
        Me.R8ComboBox.Tag = 18
        ChannelComboBoxes(19) = DCC6ComboBox
        Me.DCC6ComboBox.Tag = 19
        ChannelComboBoxes(20) = R12ComboBox
        Me.R12ComboBox.Tag = 20
        ChannelComboBoxes(21) = DCC10ComboBox
        Me.DCC10ComboBox.Tag = 21
        ChannelComboBoxes(22) = R7ComboBox
        Me.R7ComboBox.Tag = 22
        ChannelComboBoxes(23) = DCC5ComboBox
        Me.DCC5ComboBox.Tag = 23
        ChannelComboBoxes(24) = R11ComboBox
        Me.R11ComboBox.Tag = 24
        ChannelComboBoxes(25) = DCC9ComboBox
        Me.DCC9ComboBox.Tag = 25
        ChannelComboBoxes(26) = R6ComboBox
        Me.R6ComboBox.Tag = 26
        ChannelComboBoxes(27) = DCC4ComboBox
        Me.DCC4ComboBox.Tag = 27
        ChannelComboBoxes(28) = R10ComboBox
        Me.R10ComboBox.Tag = 28
        ' Slots 29 to 32 go to R1, R2, R17 and R18, outside the odd/even pattern of slots 1 to 28.
        ' The R clear, disable and preset lists name these slots separately.
        ChannelComboBoxes(29) = R1ComboBox
        Me.R1ComboBox.Tag = 29
        ChannelComboBoxes(30) = R2ComboBox
        Me.R2ComboBox.Tag = 30
        ChannelComboBoxes(31) = R17ComboBox
        Me.R17ComboBox.Tag = 31
        ChannelComboBoxes(32) = R18ComboBox
        Me.R18ComboBox.Tag = 32
        ' Hooked after every slot is filled, so any later change of a channel box's text, whether
        ' typed or written by a preset method, restyles that box through
        ' UpdateChannelComboBoxStyle.
        For ndx As Integer = 1 To ChannelComboBoxes.GetUpperBound(0)
            AddHandler ChannelComboBoxes(ndx).TextChanged, AddressOf ChannelComboBoxes_TextChanged
        Next
    End Sub

#Region "HelperFunctions"
    Private Sub PrintChannelComboSelectedIndex(ByVal caller As String, Optional ByVal ndx As Integer = 0)
        If ndx <= 0 Then
            Dim str As String = "Remote"
            If m_IsLocal Then str = "Local"

            For index As Integer = 1 To 32 Step 4
            Next
        End If
    End Sub

    Private Sub DumpDCCERComboBoxes(ByVal caller As String)
        Dim MsgCtrtl As String = ""
        Dim str As String = ""

        For ndx As Integer = 0 To DCC3ComboBox.Items.Count - 1
            str = DCC3ComboBox.Items.Item(ndx).ToString & "  "
        Next
        str = ""
        For ndx As Integer = 0 To R5ComboBox.Items.Count - 1
            str = (str & R5ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To E1ComboBox.Items.Count - 1
            str = (str & E1ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R16ComboBox.Items.Count - 1
            str = (str & R16ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC2ComboBox.Items.Count - 1
            str = (str & DCC2ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R4ComboBox.Items.Count - 1
            str = (str & R4ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To E2ComboBox.Items.Count - 1
            str = (str & E2ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R15ComboBox.Items.Count - 1
            str = (str & R15ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC1ComboBox.Items.Count - 1
            str = (str & DCC1ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R3ComboBox.Items.Count - 1
            str = (str & R3ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC8ComboBox.Items.Count - 1
            str = (str & DCC8ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R14ComboBox.Items.Count - 1
            str = (str & R14ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC12ComboBox.Items.Count - 1
            str = (str & DCC12ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R9ComboBox.Items.Count - 1
            str = (str & R9ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC7ComboBox.Items.Count - 1
            str = (str & DCC7ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R13ComboBox.Items.Count - 1
            str = (str & R13ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC11ComboBox.Items.Count - 1
            str = (str & DCC11ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R8ComboBox.Items.Count - 1
            str = (str & R8ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC6ComboBox.Items.Count - 1
            str = (str & DCC6ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R12ComboBox.Items.Count - 1
            str = (str & R12ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC10ComboBox.Items.Count - 1
            str = (str & DCC10ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R7ComboBox.Items.Count - 1
            str = (str & R7ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC5ComboBox.Items.Count - 1
            str = (str & DCC5ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R11ComboBox.Items.Count - 1
            str = (str & R11ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC9ComboBox.Items.Count - 1
            str = (str & DCC9ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R6ComboBox.Items.Count - 1
            str = (str & R6ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To DCC4ComboBox.Items.Count - 1
            str = (str & DCC4ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R10ComboBox.Items.Count - 1
            str = (str & R10ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R1ComboBox.Items.Count - 1
            str = (str & R1ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R2ComboBox.Items.Count - 1
            str = (str & R2ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R17ComboBox.Items.Count - 1
            str = (str & R17ComboBox.Items.Item(ndx).ToString & "  ")
        Next
        str = ""
        For ndx As Integer = 0 To R18ComboBox.Items.Count - 1
            str = (str & R18ComboBox.Items.Item(ndx).ToString & "  ")
        Next
    End Sub

    Private Sub DumpChannelComboBoxes(ByVal caller As String)
        Dim MsgCtrtl As String = ""
        Dim str As String = ""
        For index As Integer = 1 To 32
            str = ""
            MsgCtrtl = ""
            For ndx As Integer = 0 To Me.ChannelComboBoxes(index).Items.Count - 1
                str = (str & Me.ChannelComboBoxes(index).Items.Item(ndx).ToString & "  ")
            Next
            MsgCtrtl = index.ToString & ": " & Me.ChannelComboBoxes(index).Name & " ** " & str & "** SelIndex = " & Me.ChannelComboBoxes(index).SelectedIndex.ToString
        Next
    End Sub

    ''' <summary>
    ''' Shows the selector for the current IsSonet value, hides the other, then enables channel
    ''' groups from the shown selector's tag. In local mode the choice is carried across by tag: the
    ''' hidden selector's text is looked up as tag n, and item n - 1 of the shown selector becomes
    ''' its text. Both lists must therefore hold the same choices in tag order. In remote mode the
    ''' method only loads items, once, from the cached array.
    ''' </summary>
    Private Sub ShowHideOverheadUseComboBox()
        Try
            Dim selectedTag As Integer = 0
            ' With no Unit the cached arrays may still be Nothing, so nothing is shown, hidden or
            ' enabled. The first OpticRate or IsSonet assignment after Unit does this work.
            If (m_Unit Is Nothing) Then Exit Sub
            If IsSonet Then
                Me.OverheadUseSDHCB.Visible = False
                ' The selector is made visible before its Text is set below. Its TextChanged
                ' handler, which returns while the selector is hidden, therefore runs for the
                ' copied text.
                Me.OverheadUseSonetCB.Visible = True
                If m_IsLocal Then
                    'Set Local OverheadUseSonetCB
                    Me.OverheadUseSonetCB.BackColor = SystemColors.Window
                    ' The hidden SDH selector's text is the source. When that text is empty
                    ' nothing is copied, and the Sonet selector keeps its own text.
                    If Not (Me.OverheadUseSDHCB.Text = "") Then
                        ' Example: if the SDH selector shows a value whose tag is 2, the Sonet
                        ' selector takes Items(1). A tag of 0, or one above the Sonet item count,
                        ' throws an out-of-range error. That error is reported through PassError,
                        ' and the enable step below is skipped.
                        selectedTag = Me.OverheadUseSDHCB.ValueTag(Me.OverheadUseSDHCB.Text)
                        Me.OverheadUseSonetCB.Text = Me.OverheadUseSonetCB.Items(selectedTag - 1).ToString
                    End If
                Else
                    'Set Remote OverheadUseSonetCB
                    Me.OverheadUseSonetCB.BackColor = SystemColors.Control
                    ' Items are added only to an empty list, so repeated calls never duplicate
                    ' them. A later Unit's values reach the selector only while the list is still
                    ' empty.
                    If (OverheadUseSonetCB.Items.Count = 0) Then OverheadUseSonetCB.Items.AddRange(m_OverheadUseSonetValuesArray)
                End If
                ' The shown selector's current text decides the groups. Tag 1 enables DCC and E,
                ' tag 2 enables R, and any other tag leaves every enable state as it was.
                selectedTag = Me.OverheadUseSonetCB.ValueTag(Me.OverheadUseSonetCB.Text)
                EnableChannelComboBoxes(selectedTag, True)
            Else
                Me.OverheadUseSonetCB.Visible = False
                Me.OverheadUseSDHCB.Visible = True
                If m_IsLocal Then
                    'Set Local OverheadUseSDHCB
                    Me.OverheadUseSDHCB.BackColor = SystemColors.Window
                    If Not (Me.OverheadUseSonetCB.Text = "") Then
                        selectedTag = Me.OverheadUseSonetCB.ValueTag(Me.OverheadUseSonetCB.Text)
                        ' Mirror of the Sonet copy: the Sonet selector's tag n picks item n - 1 of
                        ' the SDH list, with the same out-of-range failure.
                        Me.OverheadUseSDHCB.Text = Me.OverheadUseSDHCB.Items(selectedTag - 1).ToString
                    End If
                Else
                    'Set Remote OverheadUseSDHCB
                    Me.OverheadUseSDHCB.BackColor = SystemColors.Control
                    ' Same once-only load, taken from the SDH array.
                    If (OverheadUseSDHCB.Items.Count = 0) Then OverheadUseSDHCB.Items.AddRange(m_OverheadUseSDHValuesArray)
                End If
                selectedTag = Me.OverheadUseSDHCB.ValueTag(Me.OverheadUseSDHCB.Text)
                ' False makes tag 2 leave R1 to R6, R10, R11, R17 and R18 disabled, so only the
                ' remaining R channels open for SDH.
                EnableChannelComboBoxes(selectedTag, False)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ShowHideOverheadUseComboBox")
        End Try
    End Sub

    ''' <summary>
    ''' Restyles one channel box from its own value. The box is left as it is when its text is
    ''' disabled, its text is empty, it has no Tag, or its Tag is outside 1 to 32. Otherwise a value
    ''' whose tag is 1 gives a Simple box in the Control colour in remote mode. Every other case,
    ''' including any value in local mode, gives a DropDown box in the Window colour.
    ''' </summary>
    Private Sub UpdateChannelComboBoxStyle(ByVal channelComboBox As valrevexComboBox)
        Try
            If Not channelComboBox.valrevexDisableText Then
                If Not (channelComboBox.Text = "") Then
                    If Not (channelComboBox.Tag Is Nothing) Then
                        ' The box is reached again through ChannelComboBoxes(tag), which is the
                        ' same box because the constructor set each Tag to its slot. Example:
                        ' R5ComboBox has Tag 2, so ChannelComboBoxes(2) is R5ComboBox itself.
                        Dim tag As Integer = Convert.ToInt32(channelComboBox.Tag)
                        ' A Tag outside 1 to 32 never indexes the array; such a box is simply not
                        ' restyled.
                        If ((tag > 0) And (tag <= Me.ChannelComboBoxes.GetUpperBound(0))) Then
                            Dim selectedTag As Integer
                            selectedTag = channelComboBox.ValueTag(channelComboBox.Text)
                            ' Example: in remote mode, a box whose text maps to tag 1 turns Simple
                            ' in the Control colour. After IsLocal becomes True,
                            ' UpdateChannelComboBoxes turns the same box back to DropDown in the
                            ' Window colour.
                            If ((selectedTag = 1) And (Not m_IsLocal)) Then
                                Me.ChannelComboBoxes(tag).DropDownStyle = ComboBoxStyle.Simple
                                Me.ChannelComboBoxes(tag).BackColor = SystemColors.Control
                            Else
                                Me.ChannelComboBoxes(tag).DropDownStyle = ComboBoxStyle.DropDown
                                Me.ChannelComboBoxes(tag).BackColor = SystemColors.Window
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateChannelComboBoxStyle")
        End Try
    End Sub
#End Region

#Region "Form Event Handlers"
    ''' <summary>
    ''' Runs for every text change of a channel box, including those made by the preset and clear
    ''' methods. Each SelectedIndex or Text assignment there restyles its box at once.
    ''' </summary>
    Private Sub ChannelComboBoxes_TextChanged(sender As Object, e As EventArgs)
        Try
            ' Only the 32 channel boxes are wired to this handler, so the cast always sees a
            ' valrevexComboBox.
            UpdateChannelComboBoxStyle(CType(sender, valrevexComboBox))
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ChannelComboBoxes_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Restyles all 32 boxes in slot order. It is called after the enable state or IsLocal changes,
    ''' so boxes whose text did not change still pick up the new style. It is Public, so the host
    ''' form can also request a full restyle.
    ''' </summary>
    Public Sub UpdateChannelComboBoxes(Optional ByVal ndx As Integer = 0)

        Dim selectedTag As Integer
        Dim index As Integer

        Try
            selectedTag = 0
            ' UpdateChannelComboBoxStyle catches its own errors, so a failing box is reported
            ' through PassError and the loop goes on to the next slot.
            For index = 1 To Me.ChannelComboBoxes.GetUpperBound(0)
                UpdateChannelComboBoxStyle(Me.ChannelComboBoxes(index))
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateChannelComboBoxes")
        End Try
    End Sub
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Switches both the label and the valrevexDisableText flag of each channel by overhead-use
    ''' tag. Tag 1 turns on DCC1 to DCC12, E1 and E2 and turns off all eighteen R channels. Tag 2
    ''' turns off the DCC and E channels and always turns on R7 to R9 and R12 to R16. It turns on R1
    ''' to R6, R10, R11, R17 and R18 only when the flag is True. Any other tag, including 0, changes
    ''' nothing. The IsSonet parameter hides the property of that name, so the caller's flag is
    ''' used.
    ''' </summary>
    Private Sub EnableChannelComboBoxes(ByVal selectedIndex As Integer, ByVal IsSonet As Boolean)
        Select Case selectedIndex
            Case 1  '   - TOH/SOH (OHU 1)
                lblDCC1.Enabled = True                  ' show DCC1
                DCC1ComboBox.valrevexDisableText = False
                lblDCC2.Enabled = True                  ' show DCC2
                DCC2ComboBox.valrevexDisableText = False
                lblDCC3.Enabled = True                  '   show DCC3
                DCC3ComboBox.valrevexDisableText = False
                lblDCC4.Enabled = True                  '   show DCC4
                DCC4ComboBox.valrevexDisableText = False
                lblDCC5.Enabled = True                  '   show DCC5
                DCC5ComboBox.valrevexDisableText = False
                lblDCC6.Enabled = True                  '   show DCC6
                DCC6ComboBox.valrevexDisableText = False
                lblDCC7.Enabled = True                  '   show DCC7
                DCC7ComboBox.valrevexDisableText = False
                lblDCC8.Enabled = True                 '   show DCC8
                DCC8ComboBox.valrevexDisableText = False
                lblDCC9.Enabled = True                  '   show DCC9
                DCC9ComboBox.valrevexDisableText = False
                lblDCC10.Enabled = True                 ' show DCC10
                DCC10ComboBox.valrevexDisableText = False
                lblDCC11.Enabled = True                ' show DCC11
                DCC11ComboBox.valrevexDisableText = False
                lblDCC12.Enabled = True                ' show DCC12
                DCC12ComboBox.valrevexDisableText = False
                lblE1.Enabled = True                   ' show E1
                E1ComboBox.valrevexDisableText = False
                lblE2.Enabled = True                   ' show E2
                E2ComboBox.valrevexDisableText = False
                lblR1.Enabled = False                  '   un show R1
                R1ComboBox.valrevexDisableText = True
                lblR2.Enabled = False                  '   un show R2
                R2ComboBox.valrevexDisableText = True
                lblR3.Enabled = False                   '   un show R3
                R3ComboBox.valrevexDisableText = True
                lblR4.Enabled = False                  '   un show R4
                R4ComboBox.valrevexDisableText = True
                lblR5.Enabled = False                  '   un show R5
                R5ComboBox.valrevexDisableText = True
                lblR6.Enabled = False                  '   un show R6
                R6ComboBox.valrevexDisableText = True
                lblR7.Enabled = False                  '   un show R7
                R7ComboBox.valrevexDisableText = True
                lblR8.Enabled = False                  '   un show R8
                R8ComboBox.valrevexDisableText = True
                lblR9.Enabled = False                   '   un show R9
                R9ComboBox.valrevexDisableText = True
                lblR10.Enabled = False                 ' un show R10
                R10ComboBox.valrevexDisableText = True
                lblR11.Enabled = False                 ' un show R11
                R11ComboBox.valrevexDisableText = True
                lblR12.Enabled = False                 ' un show R12
                R12ComboBox.valrevexDisableText = True
                lblR13.Enabled = False                 ' un show R13
                R13ComboBox.valrevexDisableText = True
                lblR14.Enabled = False                 ' un show R14
                R14ComboBox.valrevexDisableText = True
                lblR15.Enabled = False                 ' un show R15
                R15ComboBox.valrevexDisableText = True
                lblR16.Enabled = False                 ' un show R16
                R16ComboBox.valrevexDisableText = True
                lblR17.Enabled = False                 ' un show R17
                R17ComboBox.valrevexDisableText = True
                lblR18.Enabled = False                 ' un show R18
                R18ComboBox.valrevexDisableText = True
            Case 2  '   - POH (OHU 2)
                lblDCC1.Enabled = False                  ' un show DCC1
                DCC1ComboBox.valrevexDisableText = True
                lblDCC2.Enabled = False                  ' un show DCC2
                DCC2ComboBox.valrevexDisableText = True
                lblDCC3.Enabled = False              '   un show DCC3
                DCC3ComboBox.valrevexDisableText = True
                lblDCC4.Enabled = False                  ' un show DCC4
                DCC4ComboBox.valrevexDisableText = True
                lblDCC5.Enabled = False                 ' un show DCC5
                DCC5ComboBox.valrevexDisableText = True
                lblDCC6.Enabled = False                 ' un show DCC6
                DCC6ComboBox.valrevexDisableText = True
                lblDCC7.Enabled = False                 ' un show DCC7
                DCC7ComboBox.valrevexDisableText = True
                lblDCC8.Enabled = False                 ' un show DCC8
                DCC8ComboBox.valrevexDisableText = True
                lblDCC9.Enabled = False                 ' un show DCC9
                DCC9ComboBox.valrevexDisableText = True
                lblDCC10.Enabled = False                 ' un show DCC10
                DCC10ComboBox.valrevexDisableText = True
                lblDCC11.Enabled = False                 ' un show DCC11
                DCC11ComboBox.valrevexDisableText = True
                lblDCC12.Enabled = False                 ' un show DCC12
                DCC12ComboBox.valrevexDisableText = True
                lblE1.Enabled = False             ' un show E1
                E1ComboBox.valrevexDisableText = True
                lblE2.Enabled = False           ' un show E2
                E2ComboBox.valrevexDisableText = True
                ' From here each of these R lines follows the flag passed in. With False (the SDH
                ' case), ten R channels end up with disabled labels and disabled text.
                lblR1.Enabled = IsSonet                 ' show R1
                R1ComboBox.valrevexDisableText = Not IsSonet
                lblR2.Enabled = IsSonet                 ' Show R2
                R2ComboBox.valrevexDisableText = Not IsSonet
                lblR3.Enabled = IsSonet                 '   Show R3
                R3ComboBox.valrevexDisableText = Not IsSonet
                lblR4.Enabled = IsSonet                 ' Show R4
                R4ComboBox.valrevexDisableText = Not IsSonet
                lblR5.Enabled = IsSonet                 ' Show R5
                R5ComboBox.valrevexDisableText = Not IsSonet
                lblR6.Enabled = IsSonet                 ' Show R6
                R6ComboBox.valrevexDisableText = Not IsSonet
                ' R7 to R9 and R12 to R16 are turned on for both rates.
                lblR7.Enabled = True                 ' Show R7
                R7ComboBox.valrevexDisableText = False
                lblR8.Enabled = True                 ' Show R8
                R8ComboBox.valrevexDisableText = False
                lblR9.Enabled = True                  '   Show R9
                R9ComboBox.valrevexDisableText = False
                lblR10.Enabled = IsSonet                '   Show R10
                R10ComboBox.valrevexDisableText = Not IsSonet
                lblR11.Enabled = IsSonet                  ' Show R11
                R11ComboBox.valrevexDisableText = Not IsSonet
                lblR12.Enabled = True                ' Show R12
                R12ComboBox.valrevexDisableText = False
                lblR13.Enabled = True                ' Show R13
                R13ComboBox.valrevexDisableText = False
                lblR14.Enabled = True                 ' Show R14
                R14ComboBox.valrevexDisableText = False
                lblR15.Enabled = True                 ' Show R15
                R15ComboBox.valrevexDisableText = False
                lblR16.Enabled = True                 ' Show R16
                R16ComboBox.valrevexDisableText = False
                lblR17.Enabled = IsSonet                 ' Show R17
                R17ComboBox.valrevexDisableText = Not IsSonet
                lblR18.Enabled = IsSonet                 ' Show R18
                R18ComboBox.valrevexDisableText = Not IsSonet
        End Select
    End Sub

    ''' <summary>
    ''' Re-enables the text of the fourteen odd-slot DCC and E boxes, then selects item 0 in each.
    ''' Each box needs at least one item, since SelectedIndex = 0 throws on an empty list.
    ''' ClearUnusedComboBoxes swallows that exception, so the remaining boxes are left unchanged and
    ''' no PassError is raised.
    ''' </summary>
    Private Sub ClearDCCBytes()
        ChannelComboBoxes(9).valrevexDisableText = False
        ChannelComboBoxes(5).valrevexDisableText = False
        ChannelComboBoxes(1).valrevexDisableText = False
        ChannelComboBoxes(27).valrevexDisableText = False
        ChannelComboBoxes(23).valrevexDisableText = False
        ChannelComboBoxes(19).valrevexDisableText = False
        ChannelComboBoxes(15).valrevexDisableText = False
        ChannelComboBoxes(3).valrevexDisableText = False
        ChannelComboBoxes(7).valrevexDisableText = False
        ChannelComboBoxes(11).valrevexDisableText = False
        ChannelComboBoxes(25).valrevexDisableText = False
        ChannelComboBoxes(21).valrevexDisableText = False
        ChannelComboBoxes(17).valrevexDisableText = False
        ChannelComboBoxes(13).valrevexDisableText = False

        ' Each box whose text changes with the new index fires TextChanged and is restyled; it is
        ' already enabled, so the style check does not skip it.
        ChannelComboBoxes(9).SelectedIndex = 0                      ' DCC1
        ChannelComboBoxes(5).SelectedIndex = 0                      ' DCC2
        ChannelComboBoxes(1).SelectedIndex = 0                      ' DCC3
        ChannelComboBoxes(27).SelectedIndex = 0                     ' DCC4
        ChannelComboBoxes(23).SelectedIndex = 0                     ' DCC5
        ChannelComboBoxes(19).SelectedIndex = 0                     ' DCC6
        ChannelComboBoxes(15).SelectedIndex = 0                     ' DCC7
        ChannelComboBoxes(3).SelectedIndex = 0                      ' E1
        ChannelComboBoxes(7).SelectedIndex = 0                      ' E2
        ChannelComboBoxes(11).SelectedIndex = 0                     ' DCC8
        ChannelComboBoxes(25).SelectedIndex = 0                     ' DCC9
        ChannelComboBoxes(21).SelectedIndex = 0                     ' DCC10
        ChannelComboBoxes(17).SelectedIndex = 0                     ' DCC11
        ChannelComboBoxes(13).SelectedIndex = 0                     ' DCC12
    End Sub

    ''' <summary>
    ''' Same two steps for the eighteen R boxes (even slots 2 to 28 and slots 29 to 32). Afterwards
    ''' every R box has its text enabled, whatever EnableChannelComboBoxes set before. Labels are
    ''' not touched, so an R label can stay disabled over an enabled box.
    ''' </summary>
    Private Sub ClearRBytes()
        ChannelComboBoxes(29).valrevexDisableText = False
        ChannelComboBoxes(30).valrevexDisableText = False
        ChannelComboBoxes(10).valrevexDisableText = False
        ChannelComboBoxes(6).valrevexDisableText = False
        ChannelComboBoxes(2).valrevexDisableText = False
        ChannelComboBoxes(26).valrevexDisableText = False
        ChannelComboBoxes(22).valrevexDisableText = False
        ChannelComboBoxes(18).valrevexDisableText = False
        ChannelComboBoxes(14).valrevexDisableText = False
        ChannelComboBoxes(28).valrevexDisableText = False
        ChannelComboBoxes(24).valrevexDisableText = False
        ChannelComboBoxes(20).valrevexDisableText = False
        ChannelComboBoxes(16).valrevexDisableText = False
        ChannelComboBoxes(12).valrevexDisableText = False
        ChannelComboBoxes(8).valrevexDisableText = False
        ChannelComboBoxes(4).valrevexDisableText = False
        ChannelComboBoxes(31).valrevexDisableText = False
        ChannelComboBoxes(32).valrevexDisableText = False

        ChannelComboBoxes(29).SelectedIndex = 0                      ' R1
        ChannelComboBoxes(30).SelectedIndex = 0                      ' R2
        ChannelComboBoxes(10).SelectedIndex = 0                     ' R3
        ChannelComboBoxes(6).SelectedIndex = 0                     ' R4
        ChannelComboBoxes(2).SelectedIndex = 0                     ' R5
        ChannelComboBoxes(26).SelectedIndex = 0                      ' R6
        ChannelComboBoxes(22).SelectedIndex = 0                      ' R7
        ChannelComboBoxes(18).SelectedIndex = 0                      ' R8
        ChannelComboBoxes(14).SelectedIndex = 0                     ' R9
        ChannelComboBoxes(28).SelectedIndex = 0                      ' R10
        ChannelComboBoxes(24).SelectedIndex = 0                      ' R11
        ChannelComboBoxes(20).SelectedIndex = 0                      ' R12
        ChannelComboBoxes(16).SelectedIndex = 0                     ' R13
        ChannelComboBoxes(12).SelectedIndex = 0                     ' R14
        ChannelComboBoxes(8).SelectedIndex = 0                     ' R15
        ChannelComboBoxes(4).SelectedIndex = 0                     ' R16
        ChannelComboBoxes(31).SelectedIndex = 0                    ' R17
        ChannelComboBoxes(32).SelectedIndex = 0                    ' R18
    End Sub


    ''' <summary>
    ''' Resets the group the shown selector leaves idle, chosen by the selector's SelectedIndex
    ''' rather than its value tag. With items in tag order, as ShowHideOverheadUseComboBox assumes,
    ''' index 0 is the tag-1 choice, under which the R boxes are idle, so they are cleared. Index 1
    ''' is the tag-2 choice and clears the DCC and E boxes. Index -1 or anything above 1 clears
    ''' nothing. Errors are swallowed without a PassError report.
    ''' </summary>
    Public Sub ClearUnusedComboBoxes()
        Try
            'Not Checking for Unit Here
            If Me.OverheadUseSonetCB.Visible Then
                If Me.OverheadUseSonetCB.SelectedIndex = 0 Then
                    ClearRBytes()
                ElseIf Me.OverheadUseSonetCB.SelectedIndex = 1 Then
                    ClearDCCBytes()
                End If
            End If

            ' Each selector is tested on its own. After ShowHideOverheadUseComboBox only one of
            ' them is visible, but if both were, both resets would run in turn.
            If Me.OverheadUseSDHCB.Visible Then
                If Me.OverheadUseSDHCB.SelectedIndex = 0 Then
                    ClearRBytes()
                ElseIf Me.OverheadUseSDHCB.SelectedIndex = 1 Then
                    ClearDCCBytes()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    'Disable R bytes
    Private Sub DisableRComboBoxes()
        ' Only valrevexDisableText changes; values, styles and labels stay as they are.
        ChannelComboBoxes(29).valrevexDisableText = True
        ChannelComboBoxes(30).valrevexDisableText = True
        ChannelComboBoxes(10).valrevexDisableText = True
        ChannelComboBoxes(6).valrevexDisableText = True
        ChannelComboBoxes(2).valrevexDisableText = True
        ChannelComboBoxes(26).valrevexDisableText = True
        ChannelComboBoxes(22).valrevexDisableText = True
        ChannelComboBoxes(18).valrevexDisableText = True
        ChannelComboBoxes(14).valrevexDisableText = True
        ChannelComboBoxes(28).valrevexDisableText = True
        ChannelComboBoxes(24).valrevexDisableText = True
        ChannelComboBoxes(20).valrevexDisableText = True
        ChannelComboBoxes(16).valrevexDisableText = True
        ChannelComboBoxes(12).valrevexDisableText = True
        ChannelComboBoxes(8).valrevexDisableText = True
        ChannelComboBoxes(4).valrevexDisableText = True
        ChannelComboBoxes(31).valrevexDisableText = True
        ChannelComboBoxes(32).valrevexDisableText = True
    End Sub

    'Disable DCC Bytes
    Private Sub DisableDCCComboBoxes()
        ' Turns off only the text of the fourteen DCC and E boxes. The labels stay as
        ' EnableChannelComboBoxes left them, and no restyle follows.
        ChannelComboBoxes(9).valrevexDisableText = True
        ChannelComboBoxes(5).valrevexDisableText = True
        ChannelComboBoxes(1).valrevexDisableText = True
        ChannelComboBoxes(27).valrevexDisableText = True
        ChannelComboBoxes(23).valrevexDisableText = True
        ChannelComboBoxes(19).valrevexDisableText = True
        ChannelComboBoxes(15).valrevexDisableText = True
        ChannelComboBoxes(3).valrevexDisableText = True
        ChannelComboBoxes(7).valrevexDisableText = True
        ChannelComboBoxes(11).valrevexDisableText = True
        ChannelComboBoxes(25).valrevexDisableText = True
        ChannelComboBoxes(21).valrevexDisableText = True
        ChannelComboBoxes(17).valrevexDisableText = True
        ChannelComboBoxes(13).valrevexDisableText = True
    End Sub

    'Disable Bytes not in use anymore.
    Public Sub DisableUnusedComboBoxes()
        ' Uses the same SelectedIndex mapping as ClearUnusedComboBoxes: index 0 disables the R
        ' boxes and index 1 disables the DCC and E boxes, keeping their values. Errors are dropped
        ' without a PassError report.
        Try
            'Not checking for Unit here.
            If Me.OverheadUseSonetCB.Visible Then
                If Me.OverheadUseSonetCB.SelectedIndex = 0 Then
                    DisableRComboBoxes()
                ElseIf Me.OverheadUseSonetCB.SelectedIndex = 1 Then
                    DisableDCCComboBoxes()
                End If
            End If

            If Me.OverheadUseSDHCB.Visible Then
                If Me.OverheadUseSDHCB.SelectedIndex = 0 Then
                    DisableRComboBoxes()
                ElseIf Me.OverheadUseSDHCB.SelectedIndex = 1 Then
                    DisableDCCComboBoxes()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Preset for tag-1 choices. DCC1 to DCC3 take item 1, DCC4 to DCC12 and E2 take item 2, E1
    ''' takes item 3, and all eighteen R boxes show "-", so E1 needs at least four items. The first
    ''' assignment that fails stops the rest and is reported through PassError; boxes set before it
    ''' keep their new values.
    ''' </summary>
    Private Sub SetDefaultTOHorSOHChannels()
        Try
            ChannelComboBoxes(9).SelectedIndex = 1 '    - DCC1    9
            ChannelComboBoxes(5).SelectedIndex = 1   '  - DCC2   5
            ChannelComboBoxes(1).SelectedIndex = 1   '  - DCC3    1
            ChannelComboBoxes(27).SelectedIndex = 2   ' - DCC4   27
            ChannelComboBoxes(23).SelectedIndex = 2    '- DCC5  23
            ChannelComboBoxes(19).SelectedIndex = 2   '  - DCC6   19
            ChannelComboBoxes(15).SelectedIndex = 2    '- DCC7   15
            ChannelComboBoxes(3).SelectedIndex = 3     '- E1     3
            ChannelComboBoxes(7).SelectedIndex = 2   '  - E2     7
            ChannelComboBoxes(11).SelectedIndex = 2    '- DCC8    11
            ChannelComboBoxes(25).SelectedIndex = 2    '- DCC9    25
            ChannelComboBoxes(21).SelectedIndex = 2    '- DCC10   21
            ChannelComboBoxes(17).SelectedIndex = 2    '- DCC11   17
            ChannelComboBoxes(13).SelectedIndex = 2    '- DCC12   13

            ' The R boxes get the literal text "-" instead of an index. This is the same text the
            ' Sonet and SDH handlers write into all 32 boxes before a preset.
            ChannelComboBoxes(29).Text = "-"
            ChannelComboBoxes(30).Text = "-"
            ChannelComboBoxes(10).Text = "-"
            ChannelComboBoxes(6).Text = "-"
            ChannelComboBoxes(2).Text = "-"
            ChannelComboBoxes(26).Text = "-"
            ChannelComboBoxes(22).Text = "-"
            ChannelComboBoxes(18).Text = "-"
            ChannelComboBoxes(14).Text = "-"
            ChannelComboBoxes(28).Text = "-"
            ChannelComboBoxes(24).Text = "-"
            ChannelComboBoxes(20).Text = "-"
            ChannelComboBoxes(16).Text = "-"
            ChannelComboBoxes(12).Text = "-"
            ChannelComboBoxes(8).Text = "-"
            ChannelComboBoxes(4).Text = "-"

            ChannelComboBoxes(31).Text = "-"
            ChannelComboBoxes(32).Text = "-"
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetDefaultTOHorSOHChannels")
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart for the POH choice. The fourteen DCC and E boxes show "-". R1 to R3 take item 1;
    ''' R4 to R15, R17 and R18 take item 2; R16 takes item 3, so R16 needs at least four items. A
    ''' failing assignment stops the remaining ones and is reported through PassError.
    ''' </summary>
    Private Sub SetDefaultPOHChannels()
        Try
            ChannelComboBoxes(9).Text = "-"                             ' DCC1
            ChannelComboBoxes(5).Text = "-"                             ' DCC2
            ChannelComboBoxes(1).Text = "-"                             ' DCC3
            ChannelComboBoxes(27).Text = "-"                              ' DCC4
            ChannelComboBoxes(23).Text = "-"                             ' DCC5
            ChannelComboBoxes(19).Text = "-"                             ' DCC6
            ChannelComboBoxes(15).Text = "-"                             ' DCC7
            ChannelComboBoxes(3).Text = "-"                                ' E1
            ChannelComboBoxes(7).Text = "-"                                ' E2
            ChannelComboBoxes(11).Text = "-"                             ' DCC8
            ChannelComboBoxes(25).Text = "-"                             ' DCC9
            ChannelComboBoxes(21).Text = "-"                           ' DCC10
            ChannelComboBoxes(17).Text = "-"                          ' DCC11
            ChannelComboBoxes(13).Text = "-"                          ' DCC12

            ChannelComboBoxes(29).SelectedIndex = 1                      ' R1
            ChannelComboBoxes(30).SelectedIndex = 1                      ' R2
            ChannelComboBoxes(10).SelectedIndex = 1                      ' R3
            ChannelComboBoxes(6).SelectedIndex = 2                      ' R4
            ChannelComboBoxes(2).SelectedIndex = 2                      ' R5
            ChannelComboBoxes(26).SelectedIndex = 2                      ' R6
            ChannelComboBoxes(22).SelectedIndex = 2                      ' R7
            ChannelComboBoxes(18).SelectedIndex = 2                      ' R8
            ChannelComboBoxes(14).SelectedIndex = 2                      ' R9
            ChannelComboBoxes(28).SelectedIndex = 2                      ' R10
            ChannelComboBoxes(24).SelectedIndex = 2                      ' R11
            ChannelComboBoxes(20).SelectedIndex = 2                      ' R12
            ChannelComboBoxes(16).SelectedIndex = 2                      ' R13
            ChannelComboBoxes(12).SelectedIndex = 2                      ' R14
            ChannelComboBoxes(8).SelectedIndex = 2                      ' R15
            ChannelComboBoxes(4).SelectedIndex = 3                      ' R16
            ChannelComboBoxes(31).SelectedIndex = 2                       ' R17
            ChannelComboBoxes(32).SelectedIndex = 2                       ' R18

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetDefaultPOHChannels")
        End Try
    End Sub

    ''' <summary>
    ''' Preset reached from SDH tag 2 or OverheadUseComboBox tag 4. R7 to R9 take item 1, R12 to R15
    ''' item 2 and R16 item 3. The DCC and E boxes, and R1 to R6, R17 and R18, take item 0. R10 and
    ''' R11, in slots 28 and 24, are not assigned and keep their previous text.
    ''' </summary>
    Private Sub SetDefaultStuffChannels()
        Try
            ChannelComboBoxes(22).SelectedIndex = 1
            ChannelComboBoxes(18).SelectedIndex = 1
            ChannelComboBoxes(14).SelectedIndex = 1
            ChannelComboBoxes(20).SelectedIndex = 2
            ChannelComboBoxes(16).SelectedIndex = 2
            ChannelComboBoxes(12).SelectedIndex = 2
            ChannelComboBoxes(8).SelectedIndex = 2
            ChannelComboBoxes(4).SelectedIndex = 3

            ChannelComboBoxes(9).SelectedIndex = 0
            ChannelComboBoxes(5).SelectedIndex = 0
            ChannelComboBoxes(1).SelectedIndex = 0
            ChannelComboBoxes(27).SelectedIndex = 0
            ChannelComboBoxes(23).SelectedIndex = 0
            ChannelComboBoxes(19).SelectedIndex = 0
            ChannelComboBoxes(15).SelectedIndex = 0
            ChannelComboBoxes(3).SelectedIndex = 0
            ChannelComboBoxes(7).SelectedIndex = 0
            ChannelComboBoxes(11).SelectedIndex = 0
            ChannelComboBoxes(25).SelectedIndex = 0
            ChannelComboBoxes(21).SelectedIndex = 0
            ChannelComboBoxes(17).SelectedIndex = 0
            ChannelComboBoxes(13).SelectedIndex = 0

            ChannelComboBoxes(29).SelectedIndex = 0
            ChannelComboBoxes(30).SelectedIndex = 0
            ChannelComboBoxes(10).SelectedIndex = 0
            ChannelComboBoxes(6).SelectedIndex = 0
            ChannelComboBoxes(2).SelectedIndex = 0
            ChannelComboBoxes(26).SelectedIndex = 0
            ChannelComboBoxes(31).SelectedIndex = 0
            ChannelComboBoxes(32).SelectedIndex = 0

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetDefaultStuffChannels")
        End Try
    End Sub

    ''' <summary>
    ''' Applies a preset from the generic overhead-use selector, only with a Unit and only in local
    ''' mode. Tags 1 and 2 both give the tag-1 preset, 3 gives the POH preset and 4 the
    ''' SetDefaultStuffChannels preset; any other tag writes nothing. Unlike the Sonet and SDH
    ''' handlers, it neither blanks the 32 boxes first nor checks visibility.
    ''' </summary>
    Private Sub OverheadUseComboBox_OnCbValueChanged(cb As valrevexComboBox) Handles OverheadUseComboBox.OnCbValueChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub
            If Not m_IsLocal Then Exit Sub

            If Not (Me.OverheadUseComboBox.Text = "") Then
                Dim selectedTag As Integer
                selectedTag = Me.OverheadUseComboBox.ValueTag(Me.OverheadUseComboBox.Text)
                Select Case selectedTag
                    Case 1
                        SetDefaultTOHorSOHChannels()
                    Case 2
                        SetDefaultTOHorSOHChannels()
                    Case 3
                        SetDefaultPOHChannels()
                    Case 4
                        SetDefaultStuffChannels()
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseComboBox_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Runs in local and remote mode alike, but only for the visible selector and only with a Unit.
    ''' Tag 1 writes the tag-1 preset and tag 2 the POH preset. An empty text, or any other tag,
    ''' leaves every box at "-".
    ''' </summary>
    Private Sub OverheadUseSonetCB_OnCbValueChanged(cb As valrevexComboBox) Handles OverheadUseSonetCB.OnCbValueChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub
            If Not Me.OverheadUseSonetCB.Visible Then Exit Sub

            ' Every box whose text changes here fires TextChanged and is restyled before a preset
            ' is written over it.
            For ndx As Integer = 1 To 32
                ChannelComboBoxes(ndx).Text = "-"
            Next

            If Not (Me.OverheadUseSonetCB.Text = "") Then
                Dim selectedTag As Integer
                selectedTag = Me.OverheadUseSonetCB.ValueTag(Me.OverheadUseSonetCB.Text)
                Select Case selectedTag
                    Case 1
                        SetDefaultTOHorSOHChannels()
                    Case 2
                        SetDefaultPOHChannels()
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseSonetCB_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the Sonet handler, except that tag 2 leads to SetDefaultStuffChannels instead
    ''' of the POH preset.
    ''' </summary>
    Private Sub OverheadUseSDHCB_OnCbValueChanged(cb As valrevexComboBox) Handles OverheadUseSDHCB.OnCbValueChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub
            If Not Me.OverheadUseSDHCB.Visible Then Exit Sub

            ' Blanking first matters for tag 2. SetDefaultStuffChannels does not assign R10 or
            ' R11, so they show "-" rather than a value left from the earlier choice.
            For ndx As Integer = 1 To 32
                ChannelComboBoxes(ndx).Text = "-"
            Next

            If Not (Me.OverheadUseSDHCB.Text = "") Then
                Dim selectedTag As Integer
                selectedTag = Me.OverheadUseSDHCB.ValueTag(Me.OverheadUseSDHCB.Text)
                Select Case selectedTag
                    Case 1
                        SetDefaultTOHorSOHChannels()
                    Case 2
                        SetDefaultStuffChannels()
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseSDHCB_OnCbValueChanged")
        End Try
    End Sub

    Private Sub OverheadUseComboBox_TextChanged(sender As Object, e As EventArgs) Handles OverheadUseComboBox.TextChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub

            If Me.OverheadUseComboBox.Text = "" Then Exit Sub
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseComboBox_TextChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Re-enables channel groups whenever the visible Sonet selector's text changes, passing True
    ''' as the flag. Unlike the OnCbValueChanged handler, it writes no values and starts no restyle.
    ''' Empty text leaves the enable state alone.
    ''' </summary>
    Private Sub OverheadUseSonetCB_TextChanged(sender As Object, e As EventArgs) Handles OverheadUseSonetCB.TextChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub
            If Not Me.OverheadUseSonetCB.Visible Then Exit Sub

            Dim selectedTag As Integer
            If Not (Me.OverheadUseSonetCB.Text = "") Then
                selectedTag = Me.OverheadUseSonetCB.ValueTag(Me.OverheadUseSonetCB.Text)
                EnableChannelComboBoxes(selectedTag, True)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseSonetCB_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same as the Sonet text handler but with the flag False, so tag 2 keeps the ten Sonet-only R
    ''' channels disabled.
    ''' </summary>
    Private Sub OverheadUseSDHCB_TextChanged(sender As Object, e As EventArgs) Handles OverheadUseSDHCB.TextChanged
        Try
            If (m_Unit Is Nothing) Then Exit Sub
            If Not Me.OverheadUseSDHCB.Visible Then Exit Sub

            Dim selectedTag As Integer
            If Not (Me.OverheadUseSDHCB.Text = "") Then
                selectedTag = Me.OverheadUseSDHCB.ValueTag(Me.OverheadUseSDHCB.Text)
                EnableChannelComboBoxes(selectedTag, False)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverheadUseSDHCB_TextChanged")
        End Try
    End Sub

#End Region

End Class
