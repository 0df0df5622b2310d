' Fans one subscription group index or datapoint name out to every VID label and every Include
' checkbox in the control's arrays, and keeps each row's VID label styled to match its Include box
' and conflict flag. The getters read only Vid1 and Include1, so they stand for the whole set
' while the arrays hold uniform values. Each row restyle goes through UpdateRowView, which Include
' checkbox changes and the indexed VidConflictExists setter both call with the same row index.
' FirmwareVersion and UnitOption are stored values that UpdateRowView reads, so changing them
' restyles nothing until a row is next updated.
Imports valrevexObjects.Support

Partial Public Class GbePvLanMembers
    Inherits System.Windows.Forms.UserControl

    'This control is designed with the idea that the underlying subscription datapoints be enumerated.
    'i.e.  VlanID1, VlanID2, VlanID3, etc.
    'Please also make sure that when you change both names, you change them in synch, such as Include1, VID1 or
    'Include2, VID2.
    'So, in order to give you dynamic binding capabilities this control exposes it's VID object array without their indexes, so the client is free to
    'set their indexes dynamically via standard property.

    Public Delegate Sub PassErrorEventHandler(ByVal ex As Exception, ByVal Comment As String)

#Region "DPPropertySheet"

#Region "Properties"

    ''' <summary>
    ''' The getter reports Vid1's index, while the setter writes the same value to every label in
    ''' m_VidNamesArray.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for VID datapoint")> _
    Public Property valrevexVIDGrpIndex() As Integer
        Get
            Return Vid1.valrevexGrpIndex
        End Get
        Set(ByVal value As Integer)
            For Each vid As valrevexLabel In m_VidNamesArray
                vid.valrevexGrpIndex = value
            Next
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription datapoint name for VID field")> _
    Public Property valrevexVIDDpName() As String
        Get
            Return Vid1.valrevexDpName
        End Get
        Set(ByVal value As String)
            For Each vid As valrevexLabel In m_VidNamesArray
                vid.valrevexDpName = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' The getter reports Include1's index, while the setter writes the same value to every
    ''' checkbox in m_IncludeChecksArray.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for PVLAN Include datapoint")> _
    Public Property valrevexPVLANIncludeGrpIndex() As Integer
        Get
            Return Include1.valrevexGrpIndex
        End Get
        Set(ByVal value As Integer)
            For Each chk As valrevexCheckBox In m_IncludeChecksArray
                chk.valrevexGrpIndex = value
            Next
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription datapoint name for PVLAN Include field")> _
    Public Property valrevexPVLANIncludeDpName() As String
        Get
            Return Include1.valrevexDpName
        End Get
        Set(ByVal value As String)
            For Each chk As valrevexCheckBox In m_IncludeChecksArray
                chk.valrevexDpName = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Only read by UpdateRowView; setting it does not restyle any row.
    ''' </summary>
    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal value As Integer)
            m_FirmwareVersion = value
        End Set
    End Property

    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal value As Integer)
            m_UnitOption = value
        End Set
    End Property

#End Region
#End Region

    Private Sub Include_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chk As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' The checkbox's valrevexDpArrayIndex is used directly as the row index. Each Include
            ' box must carry the same array index as its Vid label.
            Me.UpdateRowView(chk.valrevexDpArrayIndex)

        Catch ex As Exception
            ' Any failure, including a sender that is not a valrevexCheckBox, is raised as
            ' PassError tagged with the control name and method instead of being thrown.
            RaiseEvent PassError(ex, Me.Name & ".Include_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As the default property, this lets a client write control(i) = True. Indexes outside
    ''' m_VidConflictExists are ignored silently, and a row is restyled only when its flag actually
    ''' changes.
    ''' </summary>
    Default Public WriteOnly Property VidConflictExists(ByVal index As Integer) As Boolean
        Set(ByVal value As Boolean)
            If index > -1 And index <= m_VidConflictExists.GetUpperBound(0) Then
                If m_VidConflictExists(index) <> value Then
                    m_VidConflictExists(index) = value
                    UpdateRowView(index)
                End If
            End If
        End Set
    End Property


    Private Sub UpdateRowView(ByVal index As Integer)
        Try
            ' Only m_VidNamesArray bounds the index, so m_IncludeChecksArray and
            ' m_VidConflictExists must be at least as long; otherwise the exception ends up in
            ' PassError.
            If index > -1 And index <= m_VidNamesArray.GetUpperBound(0) Then
                m_VidNamesArray(index).valrevexDisableText = Not m_IncludeChecksArray(index).Checked
                Dim DataPoint As valrevexLabel = m_VidNamesArray(index)
                ' A row whose Include box is unchecked gets disabled text and keeps whatever font
                ' and colour it had before.
                If Not DataPoint.valrevexDisableText Then
                    ' Highlighting applies only when UnitOption exceeds 1 or FirmwareVersion
                    ' exceeds 63; for example, UnitOption 1 with FirmwareVersion 63 gives black
                    ' normal text, but FirmwareVersion 64 enables highlighting.
                    If m_UnitOption > 1 OrElse m_FirmwareVersion > 63 Then
                        ' A conflict outranks the numeric rule and shows red bold.
                        If m_VidConflictExists(index) Then
                            DataPoint.Font = BoldFont
                            DataPoint.ForeColor = Color.Red
                        Else
                            DataPoint.ForeColor = Color.Black
                            Dim number As Integer
                            ' Text that parses to 4000 or less, including "100" and negative
                            ' values, shows bold; "4001", non-numeric text or empty text shows
                            ' normal.
                            Dim success As Boolean = Integer.TryParse(DataPoint.Text, number)
                            If success Then
                                If number <= 4000 Then
                                    DataPoint.Font = BoldFont
                                Else
                                    DataPoint.Font = NormalFont
                                End If
                            Else
                                DataPoint.Font = NormalFont
                            End If
                        End If
                    Else
                        DataPoint.ForeColor = Color.Black
                        DataPoint.Font = NormalFont
                    End If
                End If
            End If
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".UpdateRowView")
        End Try
    End Sub

    ''' <summary>
    ''' Clicks on the control's own surface run no code here.
    ''' </summary>
    Private Sub GbePvLanMembers_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub
End Class
