' valrevexBerCvJifShare, the BER / CV field JIFS shows for a unit whose lower option is
' above 1 (JIFS names it as Global.VALREVEX.valrevexBerCvJifShare and nothing defined it).
' Written from the properties JIFS's designer sets: a read-only label of group valrevexGrpIndex
' that shows, for port valrevexPortIndex, the item of the error datapoint (valrevexDpErrorInfo,
' e.g. Bip2Ber) that belongs to the VT the port's JVT uses (item valrevexPortIndex of
' valrevexDpJvtSlot, JvtSlotValue: 1 to 28). A port without a VT (0 or above 28) shows "-".
Namespace Global.VALREVEX

    Public Class valrevexBerCvJifShare
        Inherits System.Windows.Forms.Label
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

        Private m_GroupIndex As Integer
        Private m_PortIndex As Integer
        Private m_DpJvtSlot As String = ""
        Private m_DpErrorInfo As String = ""
        Private m_DisableText As Boolean
        Private m_SlotDpIndex As Integer = -1
        Private m_InfoDpIndex As Integer = -1
        Private m_Units As String = ""
        Private m_Value As Object

        Private Event OnValueChange As Global.VALREVEX.ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As Global.VALREVEX.VALREVEX.HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As Global.VALREVEX.PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Property valrevexGrpIndex() As Integer
            Get
                Return m_GroupIndex
            End Get
            Set(ByVal value As Integer)
                m_GroupIndex = value
            End Set
        End Property

        Public Property valrevexPortIndex() As Integer
            Get
                Return m_PortIndex
            End Get
            Set(ByVal value As Integer)
                m_PortIndex = value
            End Set
        End Property

        Public Property valrevexDpJvtSlot() As String
            Get
                Return m_DpJvtSlot
            End Get
            Set(ByVal value As String)
                m_DpJvtSlot = value
            End Set
        End Property

        Public Property valrevexDpErrorInfo() As String
            Get
                Return m_DpErrorInfo
            End Get
            Set(ByVal value As String)
                m_DpErrorInfo = value
            End Set
        End Property

        Public Property valrevexDisableText() As Boolean
            Get
                Return m_DisableText
            End Get
            Set(ByVal value As Boolean)
                m_DisableText = value
                ReDraw()
            End Set
        End Property

        Private ReadOnly Property ControlType() As Global.VALREVEX.VALREVEX.DatapointCustomControlTypes Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.ControlType
            Get
                Return Global.VALREVEX.VALREVEX.DatapointCustomControlTypes.Label
            End Get
        End Property

        Private ReadOnly Property GroupIndex() As Integer Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.GroupIndex
            Get
                Return m_GroupIndex
            End Get
        End Property

        Private ReadOnly Property Access() As Global.VALREVEX.VALREVEX.DatapointAccess Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Access
            Get
                Return Global.VALREVEX.VALREVEX.DatapointAccess.Read
            End Get
        End Property

        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                Return False
            End Get
        End Property

        Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureCount
            Return 0
        End Function

        Private ReadOnly Property UndoCount() As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.UndoCount
            Get
                Return 0
            End Get
        End Property

        Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.DatapointAndArrayIndices
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Links both datapoints of the group; a group or datapoint the unit lacks leaves the
        ''' field showing "-".
        ''' </summary>
        Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.Init
            Try
                m_SlotDpIndex = -1
                m_InfoDpIndex = -1
                m_Value = Nothing
                Dim unit As Global.VALREVEX.Service.Data.IUnit = TryCast(Obj, Global.VALREVEX.Service.Data.IUnit)
                If unit IsNot Nothing AndAlso m_GroupIndex > 0 AndAlso m_GroupIndex <= unit.Groups().Count Then
                    Dim grp As Global.VALREVEX.Service.Data.IGroup = unit.Groups()(m_GroupIndex - 1)
                    m_SlotDpIndex = grp.DatapointIndexByName(m_DpJvtSlot)
                    m_InfoDpIndex = grp.DatapointIndexByName(m_DpErrorInfo)
                    If m_InfoDpIndex >= 0 Then
                        m_Units = grp.Datapoints.Item(m_InfoDpIndex).Units
                        If Not String.IsNullOrEmpty(m_Units) Then m_Units = " " & m_Units
                    End If
                End If
                If Data IsNot Nothing Then RefreshFromArray(Data)
                ReDraw()
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".Init")
            End Try
        End Sub

        Private Sub RefreshFromArray(ByVal Va As System.Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.RefreshFromArray
            Try
                If Va Is Nothing OrElse m_SlotDpIndex < 0 OrElse m_InfoDpIndex < 0 Then Exit Sub
                Dim slots As Array = CType(Va.GetValue(m_SlotDpIndex), Array)
                Dim infos As Array = CType(Va.GetValue(m_InfoDpIndex), Array)
                Dim value As Object = Nothing
                If slots IsNot Nothing AndAlso infos IsNot Nothing AndAlso m_PortIndex <= slots.GetUpperBound(0) Then
                    Dim vt As Integer = CInt(Val(CStr(slots.GetValue(m_PortIndex))))
                    If vt >= 1 AndAlso vt <= 28 AndAlso vt - 1 <= infos.GetUpperBound(0) Then value = infos.GetValue(vt - 1)
                End If
                If Not Object.Equals(value, m_Value) Then
                    m_Value = value
                    ReDraw()
                End If
            Catch
            End Try
        End Sub

        Private Sub ReDraw()
            If m_DisableText OrElse m_Value Is Nothing Then
                Me.Text = "-"
            Else
                Me.Text = CStr(m_Value) & m_Units
            End If
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
        End Sub

        Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Configure
            Values = Nothing
            ArrayIndices = Nothing
        End Sub

        Private Sub ConfigureDone(ByVal Result As Global.VALREVEX.ConfigureResult) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureDone
        End Sub

        Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Undo
            Values = Nothing
            ArrayIndices = Nothing
        End Sub

    End Class

End Namespace
