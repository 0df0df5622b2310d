Option Explicit On

Imports VALREVEX.VALREVEX.Modes

Public Class T1E1
    Dim ListOfPortsAvailable As New List(Of CommPathElement)


#Region "Port Slot Change Events"

    ''' <summary>
    ''' Every port slot change refills all transmit and receive controls, not just that port's row,
    ''' and the result is ignored.
    ''' </summary>
    Private Sub PortSlot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    PortSlot4.TextChanged, _
    PortSlot3.TextChanged, _
    PortSlot2.TextChanged, _
    PortSlot1.TextChanged

        FillxmtCombos()
    End Sub

    ''' <summary>
    ''' Opening a slot list refills with AllowNone False, without checking for a "None" board slot.
    ''' </summary>
    Private Sub PortSlot_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    PortSlot4.DropDown, _
    PortSlot3.DropDown, _
    PortSlot2.DropDown, _
    PortSlot1.DropDown

        FillxmtCombosSAVE(False)

    End Sub
#End Region

#Region "Fil xmt combos functions"

    Private Function FillxmtCombos() As Boolean

        Dim BoardCardSlot As String = ""
        Dim CommSlot As String = ""
        Dim TempText As String = ""
        Dim TempPort As valrevexComboBox
        Dim AllowNone As Boolean = False

        ' If user selects "None" then don't autoset the xmt/Rcv combos
        For PortsCounter = 0 To 3                            'Check 4 ports

            ' The lookup is by name, so the four combos must keep the names PortSlot1 to
            ' PortSlot4.
            TempPort = Me.FindControl("PortSlot" & CStr(PortsCounter + 1), Me)

            ' A missing control or a failing slot lookup ends the refill with False before any
            ' combo is touched.
            Try
                If TempPort.SelectedText <> "" Then	' Don't allow empty string in the control group
                    CommSlot = GetCommSlotSetup(TempPort.SelectedText)
                End If
            Catch
                Return False
            End Try

            '.......Set SLOT Parameter...........................................
            BoardCardSlot = GetSlot()
            ' Once set, AllowNone stays True for the remaining ports.
            If BoardCardSlot = "None" Then
                AllowNone = True
            End If
        Next PortsCounter                       'Check 4 ports

        Return (FillxmtCombosSAVE(AllowNone))

    End Function

    ' GetSlots returns the slot() of the first active comm port
    Private Function GetSlot() As String

        Dim TempPathElement As New CommPathElement
        Dim Tempslot As String
        Dim ActivePort As Byte

        ActivePort = GetActiveCommPort()
        ' The slot comes from the active comm port, so every loop pass gets the same value.
        TempPathElement = Me.VP.GetCommPathElement(ActivePort)

        Tempslot = TempPathElement.Slot
        TempPathElement = Nothing
        Return Tempslot

    End Function

    Private Function FillxmtCombosSAVE(ByVal AllowNone As Boolean) As Boolean

        ' Each Fill call sits left of AndAlso, so all eight run even after one returns False.
        Try
            FillxmtCombosSAVE = FillXmt(Xmt1, Force1, AllowNone)
            FillxmtCombosSAVE = (FillXmt(Xmt2, Force2, AllowNone) AndAlso FillxmtCombosSAVE)
            FillxmtCombosSAVE = (FillXmt(Xmt3, Force3, AllowNone) AndAlso FillxmtCombosSAVE)
            FillxmtCombosSAVE = (FillXmt(Xmt4, Force4, AllowNone) AndAlso FillxmtCombosSAVE)

            ' All four receive fills share LBoM4.
            FillxmtCombosSAVE = (FillRcv(Rcv1, LBoM4, AllowNone) AndAlso FillxmtCombosSAVE)
            FillxmtCombosSAVE = (FillRcv(Rcv2, LBoM4, AllowNone) AndAlso FillxmtCombosSAVE)
            FillxmtCombosSAVE = (FillRcv(Rcv3, LBoM4, AllowNone) AndAlso FillxmtCombosSAVE)
            FillxmtCombosSAVE = (FillRcv(Rcv4, LBoM4, AllowNone) AndAlso FillxmtCombosSAVE)

        Catch
            Return False
        End Try

        Return FillxmtCombosSAVE

    End Function

    ' Fill the XMT combos with the servers
    Private Function FillXmt(ByVal XmtCombo As valrevexComboBox, ByVal FC As valrevexComboBox, ByVal AllowNone As Boolean) As Boolean

        Dim Item As String = ""

        ' Only PortSlot1 is checked, and "None" there gives every transmit combo the placeholder
        ' list without restoring its selection.
        If Me.PortSlot1.SelectedText = "None" Then
            XmtCombo.ValueList = GetListOfPortsAvailable(Me.VP, AllowNone, "No Selection Available")
            XmtCombo.UpdateTextBoxInCombo()
            Return True
        End If
        ' The old selection is kept so it can be found again in the new list; ChangeXmt runs only
        ' if it is found.
        Item = XmtCombo.SelectedText         ' source
        XmtCombo.ValueList = GetListOfPortsAvailable(Me.VP, AllowNone)
        ' Return the Cursor back to the initially selected Element
        Return XmtCombo.FindValueListString(Item) AndAlso ChangeXmt(FC)

    End Function

    Private Function ChangeXmt(ByVal TextBox As valrevexComboBox) As Boolean

        ' preset value for the text box we fill, only if None or No DS1 value
        If Mid(TextBox.SelectedText, 1, 1) = "N" Then
            Return ToggleComboxText(TextBox, 0)             ' 0=normal source clock (forced=true)
        End If
        Return ToggleComboxText(TextBox, 255)           ' 0=normal so OK here

    End Function

    Private Function FillRcv(ByVal RcvCombo As valrevexLabel, ByVal LBo46 As valrevexComboBox, ByVal AllowNone As Boolean) As Boolean

        ' The receive label is changed only when PortSlot1 is "None"; otherwise it keeps its text.
        If Me.PortSlot1.SelectedText = "None" Then
            ' Don't Narrow down options )
            ' because restoring a Power Up configuration to the controls uses menu selections and make it not work
            ' for anything above a DA configuration
            Dim TempList As List(Of String)
            TempList = GetListOfPortsAvailable(Me.VP, AllowNone)

            RcvCombo.Text = "None"
            Return True
        End If

        Return True

    End Function

#End Region

End Class
