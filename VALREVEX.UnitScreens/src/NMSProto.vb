Imports Defs
Imports ValrevexControls

Public Class NMSProto

    Private m_UnitOption As Integer = 0

    ' The Loopback datapoint's name, also the Loopback combo's name and its tab's text.
    Private Const strLoopback As String = "Loopback"

    ''' <summary>Default constructor</summary>
    Public Sub New()
        'initialise the component
        InitializeComponent()

        'set all child controls for monitoring or control
        Dim oCtl As Control
        For Each oCtl In Me.Controls
            AddDpControl(oCtl, 0)
        Next

        Dim oTabPage As TabPage
        ' Tab page children are not in Me.Controls, so each page's direct children are registered
        ' here as well. Controls nested deeper inside them are not.
        For Each oTabPage In MainTabControl1.TabPages
            For Each oCtl In oTabPage.Controls
                AddDpControl(oCtl, 0)
            Next
        Next

    End Sub

    ''' <summary>Override to hide base class from designer</summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)
            Try
                'default label if unit not set
                Me.lblUnitName.Text = "HS-Data loading..."

                'set the display option
                If Not Value Is Nothing Then
                    Try
                        Me.m_UnitOption = Value.DisplayOption 'can cause exception
                    Catch
                        ' -1 marks a DisplayOption that could not be read. The title then shows
                        ' "HS-Data (86446--01)".
                        Me.m_UnitOption = -1
                    End Try
                End If

                'call the base
                MyBase.Unit = Value

                ' Without a unit the title stays "HS-Data loading...".
                If Value Is Nothing Then
                    Return
                End If

                'Now the unit is known, set the title
                Select Case Me.UnitOption
                    ' Options 4 and 5 get the Data-56 title. For example, option 4 gives "Data-56
                    ' (86446-04)".
                    Case 4, 5 : Me.lblUnitName.Text = "Data-56 (86446-" & Me.UnitOption.ToString("00") & ")"
                    Case Else : Me.lblUnitName.Text = "HS-Data (86446-" & Me.UnitOption.ToString("00") & ")"
                End Select

            Catch E As Exception
                ' Errors are passed to the base instead of leaving the setter.
                MyBase.TransferError(E, "Unit set")
            End Try
        End Set
    End Property

    Private Sub Loopback_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Loopback.MouseClick

        If Me.Unit Is Nothing Then
            Return
        End If
        Me.RichTextBox2.Text = Me.Unit.Option.ToString

    End Sub

    Private Sub NMSProto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
