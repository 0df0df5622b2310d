' ChTblJifs2, the channel table JIFS shows for a unit whose lower option is above 1
' (JIFS names it as Global.VALREVEX.ChTblJifs2 and nothing defined it). Written from JIFS's use:
' a holder of the 018 channel table without modes (valrevexChTblJifsNoMode), whose child JIFS
' registers in the port's collection; valrevexJifsNoModeGrpIndex is that table's group, and
' valrevexModeGrpIndex the group of the channel modes.
Namespace Global.VALREVEX

    Public Class ChTblJifs2
        Inherits System.Windows.Forms.UserControl

        Private WithEvents m_Table As New Global.VALREVEX.VALREVEX.valrevexChTblJifsNoMode
        Private m_ModeGrpIndex As Integer

        Public Sub New()
            m_Table.Name = "ChTblJifsNoMode"
            m_Table.Dock = System.Windows.Forms.DockStyle.Fill
            Me.Controls.Add(m_Table)
        End Sub

        Public Property IsSdh() As Boolean
            Get
                Return m_Table.IsSdh
            End Get
            Set(ByVal value As Boolean)
                m_Table.IsSdh = value
            End Set
        End Property

        Public Property PortIndex() As Integer
            Get
                Return m_Table.PortIndex
            End Get
            Set(ByVal value As Integer)
                m_Table.PortIndex = value
            End Set
        End Property

        Public Property valrevexJifsNoModeGrpIndex() As Integer
            Get
                Return m_Table.valrevexGrpIndex
            End Get
            Set(ByVal value As Integer)
                m_Table.valrevexGrpIndex = value
            End Set
        End Property

        Public Property valrevexModeGrpIndex() As Integer
            Get
                Return m_ModeGrpIndex
            End Get
            Set(ByVal value As Integer)
                m_ModeGrpIndex = value
            End Set
        End Property

    End Class

End Namespace
