' Defines the interface modes and the enter and leave handlers for label cells. On enter a
' non-empty cell may be tinted light yellow and its GetChan help text raised. On leave the tint
' goes back to gainsboro and the help text is cleared. Which cells react depends on JifMode, and
' both handlers keep the isMouseOver flag for the cell's TabIndex in step.
#Region " Imports "

Option Strict On

Imports VALREVEX.Service
Imports VALREVEX.Service.Data
#End Region

Partial Public Class valrevexJvtData
    Inherits System.Windows.Forms.UserControl


#Region " Declarations "
    Public Enum JifModes As Integer
        JIF
        JIFSHARE
        TIE
        DS1
        DS1Q
        JIFETHER
        E1
        VM10
        FDM
        ETH10
        CDAX
        T1E1
    End Enum
#End Region
#Region " User Events "
    ''' <summary>
    ''' The sender must be a Label, because its TabIndex picks both the channel text and the
    ''' isMouseOver slot; any failure raises empty help instead.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim helpText As String = String.Empty
            Dim lbl As Label = CType(sender, Label)

            If lbl.Text <> "" Then
                Select Case JifMode
                    Case JifModes.JIF, JifModes.JIFSHARE, JifModes.CDAX
                        helpText = GetChan(lbl.TabIndex)
                        lbl.BackColor = Color.LightYellow
                    Case Else
                        ' In modes other than JIF, JIFSHARE and CDAX, only TabIndex 1 to 4 and
                        ' curV5 + 1 are highlighted; other cells raise empty help.
                        Select Case lbl.TabIndex
                            Case CInt(curV5 + 1), 1, 2, 3, 4
                                helpText = GetChan(lbl.TabIndex)
                                lbl.BackColor = Color.LightYellow
                        End Select
                End Select
            End If

            ' The flag is set even for empty or unhighlighted cells, so CellLeave always has a
            ' matching flag to clear.
            isMouseOver(lbl.TabIndex) = True
            RaiseEvent OnHelpDescriptionChange(helpText)
        Catch
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim lbl As Label = CType(sender, Label)

            ' The same mode rule as CellEnter decides which cells get their color back, but the
            ' text is not checked here.
            Select Case JifMode
                Case JifModes.JIF, JifModes.JIFSHARE, JifModes.CDAX
                    lbl.BackColor = Color.Gainsboro
                Case Else
                    Select Case lbl.TabIndex
                        Case CInt(curV5 + 1), 1, 2, 3, 4
                            lbl.BackColor = Color.Gainsboro
                    End Select
            End Select
            isMouseOver(lbl.TabIndex) = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

#End Region     'Events

End Class
