Imports VALREVEX.Service.Data

''' <summary>
''' The level bar of NMSProto and T1NMS (written from their designers and code, which name it and set
''' its properties): a read-only bar, filled from the bottom in FillColor to Percent (0-100) of its
''' height, bound to item valrevexDpArrayIndex of the datapoint valrevexDpName of group valrevexGrpIndex.
''' Scaling draws tick marks (every 25 % for Scale_25, every 10 % for Percent); PercentageInRed writes
''' the percentage in red over the bar. PercentChanged is raised when the shown percentage changes.
''' </summary>
Public Class FullLevelBar
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Public Enum BarScale
        None
        Scale_25
        Percent
    End Enum

    Private m_Percent As Integer
    Private m_FillColor As Color = Color.Green
    Private m_Scaling As BarScale = BarScale.None
    Private m_PercentageInRed As Boolean
    Private m_DisableText As Boolean
    Private m_DpName As String = ""
    Private m_GrpIndex As Integer
    Private m_SpareGroupIndex As Integer
    Private m_DpArrayIndex As Integer
    Private m_DpIndex As Integer = -1
    Private m_Access As Byte

    Public Event PercentChanged As EventHandler
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Sub New()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

#Region "Properties"
    ''' <summary>The level shown, 0 to 100.</summary>
    Public Property Percent() As Integer
        Get
            Return m_Percent
        End Get
        Set(ByVal value As Integer)
            value = Math.Max(0, Math.Min(100, value))
            If value = m_Percent Then Return
            m_Percent = value
            Me.Invalidate()
            RaiseEvent PercentChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Public Property FillColor() As Color
        Get
            Return m_FillColor
        End Get
        Set(ByVal value As Color)
            m_FillColor = value
            Me.Invalidate()
        End Set
    End Property

    Public Property Scaling() As BarScale
        Get
            Return m_Scaling
        End Get
        Set(ByVal value As BarScale)
            m_Scaling = value
            Me.Invalidate()
        End Set
    End Property

    Public Property PercentageInRed() As Boolean
        Get
            Return m_PercentageInRed
        End Get
        Set(ByVal value As Boolean)
            m_PercentageInRed = value
            Me.Invalidate()
        End Set
    End Property

    Public Property valrevexDisableText() As Boolean
        Get
            Return m_DisableText
        End Get
        Set(ByVal value As Boolean)
            m_DisableText = value
            Me.Invalidate()
        End Set
    End Property

    Public Property valrevexDpName() As String
        Get
            Return m_DpName
        End Get
        Set(ByVal value As String)
            m_DpName = value
        End Set
    End Property

    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_GrpIndex
        End Get
        Set(ByVal value As Integer)
            m_GrpIndex = value
        End Set
    End Property

    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return m_SpareGroupIndex
        End Get
        Set(ByVal value As Integer)
            m_SpareGroupIndex = value
        End Set
    End Property

    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return m_DpArrayIndex
        End Get
        Set(ByVal value As Integer)
            m_DpArrayIndex = value
        End Set
    End Property
#End Region

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim r As Rectangle = New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        g.Clear(Me.BackColor)
        Dim fill As Integer = r.Height * m_Percent \ 100
        Using b As New SolidBrush(m_FillColor)
            g.FillRectangle(b, r.X, r.Bottom - fill, r.Width, fill)
        End Using
        Dim stepPercent As Integer = If(m_Scaling = BarScale.Scale_25, 25, If(m_Scaling = BarScale.Percent, 10, 0))
        If stepPercent > 0 Then
            For p As Integer = stepPercent To 100 - stepPercent Step stepPercent
                Dim y As Integer = r.Bottom - r.Height * p \ 100
                g.DrawLine(SystemPens.ControlDark, r.X, y, r.X + r.Width \ 4, y)
            Next
        End If
        g.DrawRectangle(SystemPens.ControlDarkDark, r)
        If Not m_DisableText Then
            Dim text As String = m_Percent.ToString() & " %"
            Using b As New SolidBrush(If(m_PercentageInRed, Color.Red, Me.ForeColor))
                Dim size As SizeF = g.MeasureString(text, Me.Font)
                g.DrawString(text, Me.Font, b, (Me.Width - size.Width) / 2, (Me.Height - size.Height) / 2)
            End Using
        End If
    End Sub

#Region "DatapointCustomControl"
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Label
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_GrpIndex
        End Get
    End Property

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return CType(m_Access, DatapointAccess)
        End Get
    End Property

    ''' <summary>The bar shows a value only: nothing is edited, configured or undone.</summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            If m_DpIndex < 0 Then Return Nothing
            Dim ind(0, 1) As Integer
            ind(0, 0) = m_DpIndex
            ind(0, 1) = m_DpArrayIndex
            Return ind
        End Get
    End Property

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            If unit Is Nothing OrElse String.IsNullOrEmpty(m_DpName) Then Return
            m_DpIndex = unit.DatapointIndexByName(m_GrpIndex - 1, m_DpName)
            If m_DpIndex < 0 Then
                Me.Enabled = False
                Return
            End If
            m_Access = unit.Datapoint(m_GrpIndex - 1, m_DpIndex).Access
            Me.Enabled = True
            If Data IsNot Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal Va As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Va Is Nothing OrElse m_DpIndex < 0 Then Return
            Dim items As Array = CType(Va.GetValue(m_DpIndex), Array)
            If m_DpArrayIndex < items.Length Then
                Dim level As Double
                If Double.TryParse(Convert.ToString(items.GetValue(m_DpArrayIndex)), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, level) Then
                    Me.Percent = CInt(Math.Round(level))
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub
#End Region

End Class
