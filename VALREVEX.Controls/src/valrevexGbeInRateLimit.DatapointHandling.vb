Partial Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Private LimitUni1Index As Short
    Private LimitUni2Index As Short
    Private LimitUni3Index As Short
    Private LimitMulti1Index As Short
    Private LimitMulti2Index As Short
    Private LimitMulti3Index As Short
    Private LimitBroad1Index As Short
    Private LimitBroad2Index As Short
    Private LimitBroad3Index As Short
    Private InRateLimit1Index As Short
    Private InRateLimit2Index As Short
    Private InRateLimit3Index As Short
    Private Limit10Index As Short
    Private Limit11Index As Short
    Private Limit12Index As Short
    Private Limit13Index As Short
    Private Limit20Index As Short
    Private Limit21Index As Short
    Private Limit22Index As Short
    Private Limit23Index As Short
    Private Limit30Index As Short
    Private Limit31Index As Short
    Private Limit32Index As Short
    Private Limit33Index As Short

    Private EtherTypeOverrideVal As String

#Region "Datapoint-handling"
    Private m_IsEdited As Boolean

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Select Case DatapointIndex - 1
                Case LimitUni1Index
                    If LimitUniNow(0, ArrayIndex) <> Value Then
                        LimitUniNow(0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitUni2Index
                    If LimitUniNow(1, ArrayIndex) <> Value Then
                        LimitUniNow(1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitUni3Index
                    If LimitUniNow(2, ArrayIndex) <> Value Then
                        LimitUniNow(2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitMulti1Index
                    If LimitMultiNow(0, ArrayIndex) <> Value Then
                        LimitMultiNow(0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitMulti2Index
                    If LimitMultiNow(1, ArrayIndex) <> Value Then
                        LimitMultiNow(1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitMulti3Index
                    If LimitMultiNow(2, ArrayIndex) <> Value Then
                        LimitMultiNow(2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitBroad1Index
                    If LimitBroadNow(0, ArrayIndex) <> Value Then
                        LimitBroadNow(0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitBroad2Index
                    If LimitBroadNow(1, ArrayIndex) <> Value Then
                        LimitBroadNow(1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LimitBroad3Index
                    If LimitBroadNow(2, ArrayIndex) <> Value Then
                        LimitBroadNow(2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case InRateLimit1Index
                    If InRateLimitNow(0, ArrayIndex) <> Value Then
                        InRateLimitNow(0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case InRateLimit2Index
                    If InRateLimitNow(1, ArrayIndex) <> Value Then
                        InRateLimitNow(1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case InRateLimit3Index
                    If InRateLimitNow(2, ArrayIndex) <> Value Then
                        InRateLimitNow(2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit10Index
                    If LimitQueueNow(0, 0, ArrayIndex) <> Value Then
                        LimitQueueNow(0, 0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit11Index
                    If LimitQueueNow(0, 1, ArrayIndex) <> Value Then
                        LimitQueueNow(0, 1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit12Index
                    If LimitQueueNow(0, 2, ArrayIndex) <> Value Then
                        LimitQueueNow(0, 2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit13Index
                    If LimitQueueNow(0, 3, ArrayIndex) <> Value Then
                        LimitQueueNow(0, 3, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit20Index
                    If LimitQueueNow(1, 0, ArrayIndex) <> Value Then
                        LimitQueueNow(1, 0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit21Index
                    If LimitQueueNow(1, 1, ArrayIndex) <> Value Then
                        LimitQueueNow(1, 1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit22Index
                    If LimitQueueNow(1, 2, ArrayIndex) <> Value Then
                        LimitQueueNow(1, 2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit23Index
                    If LimitQueueNow(1, 3, ArrayIndex) <> Value Then
                        LimitQueueNow(1, 3, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit30Index
                    If LimitQueueNow(2, 0, ArrayIndex) <> Value Then
                        LimitQueueNow(2, 0, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit31Index
                    If LimitQueueNow(2, 1, ArrayIndex) <> Value Then
                        LimitQueueNow(2, 1, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit32Index
                    If LimitQueueNow(2, 2, ArrayIndex) <> Value Then
                        LimitQueueNow(2, 2, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Limit33Index
                    If LimitQueueNow(2, 3, ArrayIndex) <> Value Then
                        LimitQueueNow(2, 3, ArrayIndex) = CStr(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        Try
            Dim ArrayIndex As Integer
            For ArrayIndex = 0 To 7
                Dim PortIndex As Integer
                For PortIndex = 0 To 2
                    LimitUniVal(PortIndex, ArrayIndex) = ""
                    LimitMultiVal(PortIndex, ArrayIndex) = ""
                    LimitBroadVal(PortIndex, ArrayIndex) = ""
                    InRateLimitVal(PortIndex, ArrayIndex) = ""

                    LimitUniNow(PortIndex, ArrayIndex) = ""
                    LimitMultiNow(PortIndex, ArrayIndex) = ""
                    LimitBroadNow(PortIndex, ArrayIndex) = ""
                    LimitBroadNow(PortIndex, ArrayIndex) = ""
                    InRateLimitNow(PortIndex, ArrayIndex) = ""

                    Dim QueueIndex As Integer
                    For QueueIndex = 0 To 3
                        LimitQueueNow(PortIndex, QueueIndex, ArrayIndex) = ""
                        LimitQueueVal(PortIndex, QueueIndex, ArrayIndex) = ""
                    Next

                    EtherTypeVal(ArrayIndex) = ""
                Next
            Next

            EtherTypeOverrideVal = ""
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Dim ArrayIndex As Integer
            For ArrayIndex = 0 To 7
                Dim PortIndex As Integer
                For PortIndex = 0 To 2
                    LimitUniVal(PortIndex, ArrayIndex) = ""
                    LimitMultiVal(PortIndex, ArrayIndex) = ""
                    LimitBroadVal(PortIndex, ArrayIndex) = ""
                    InRateLimitVal(PortIndex, ArrayIndex) = ""

                    LimitUniNow(PortIndex, ArrayIndex) = ""
                    LimitMultiNow(PortIndex, ArrayIndex) = ""
                    LimitBroadNow(PortIndex, ArrayIndex) = ""
                    LimitBroadNow(PortIndex, ArrayIndex) = ""
                    InRateLimitNow(PortIndex, ArrayIndex) = ""

                    Dim QueueIndex As Integer
                    For QueueIndex = 0 To 3
                        LimitQueueNow(PortIndex, QueueIndex, ArrayIndex) = ""
                        LimitQueueVal(PortIndex, QueueIndex, ArrayIndex) = ""
                    Next
                Next

                EtherTypeVal(ArrayIndex) = ""
                EtherTypeOverrideVal = ""
            Next

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

#End Region

End Class
