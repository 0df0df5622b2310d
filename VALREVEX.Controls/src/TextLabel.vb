''' <summary>
''' Label that shows a value followed by its units (Postfix), the base of valrevexTextLabel. A value
''' of Nothing shows an empty label.
''' </summary>
Public Class TextLabel
    Inherits System.Windows.Forms.Label

    Private m_Value As Object
    Private m_Postfix As String

    Public Property Value() As Object
        Get
            Return m_Value
        End Get
        Set(ByVal value As Object)
            m_Value = value
            ShowValue()
        End Set
    End Property

    Public Property Postfix() As String
        Get
            Return m_Postfix
        End Get
        Set(ByVal value As String)
            m_Postfix = value
            ShowValue()
        End Set
    End Property

    Private Sub ShowValue()
        If m_Value Is Nothing Then
            MyBase.Text = ""
        Else
            MyBase.Text = CStr(m_Value) & m_Postfix
        End If
    End Sub
End Class
