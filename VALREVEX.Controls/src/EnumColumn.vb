''' <summary>
''' Row-number column beside a grid: row N shows Prefix followed by N, for every row of the
''' column (NumberOfRows and ItemHeight as in GridColumn).
''' </summary>
Public Class EnumColumn
    Inherits GridColumn

    Private m_Prefix As String = ""

    Public Sub New()
        MyBase.New()
        Me.BlockMode = False
        FillNumbers()
    End Sub

    Public Property Prefix() As String
        Get
            Return m_Prefix
        End Get
        Set(ByVal value As String)
            m_Prefix = value
            FillNumbers()
        End Set
    End Property

    Public Shadows Property NumberOfRows() As Integer
        Get
            Return MyBase.NumberOfRows
        End Get
        Set(ByVal value As Integer)
            MyBase.NumberOfRows = value
            FillNumbers()
        End Set
    End Property

    Private Sub FillNumbers()
        For row As Integer = 1 To MyBase.NumberOfRows
            Me.RowText(row) = m_Prefix & CStr(row)
        Next
    End Sub
End Class
