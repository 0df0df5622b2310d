Imports VALREVEX.Defs.VALREVEX_DEF
Imports ValrevexDefs = VALREVEX.Defs.VALREVEX_DEF

Partial Public Class STM1
	Inherits UnitBaseControl

#Region "Attributes"
	Dim m_OpticLevelAlarm As Boolean = False
	Dim m_OpticLevelFailAlarm As Boolean = False
#End Region

#Region "GET/SET"

#End Region

#Region "Constructores"


	Public Sub New()
		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Agregue cualquier inicialización después de la llamada a InitializeComponent().
		' By default Opticlevel values are false
		m_OpticLevelAlarm = False
		m_OpticLevelFailAlarm = False

		'N Collectiones en el primer nivel. N Tabs.
		SetCollectionsNumber(MainTabControl.TabPages.Count)
		''opticlevelalarm"	"bit"	0
		AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)
		''opticlevelfailalarm"	"bit"	0
		AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)

		Dim i As Integer = 0
		For Each TabPageX As TabPage In MainTabControl.TabPages()
			' tabTsi registers its own controls. Other tabs register only the children of each
			' top-level control, so a control placed directly on those tabs is skipped.
			If TabPageX.Name = "tabTsi" Then
				For Each Ctx As Control In TabPageX.Controls
					AddDpControl(Ctx, i)
				Next
			Else
				For Each tpx As Control In TabPageX.Controls
					For Each ctx As Control In tpx.Controls
						AddDpControl(ctx, i)
					Next
				Next
			End If
			' The collection index follows tab order, matching the count given to
			' SetCollectionsNumber.
			i = i + 1
		Next

		AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
	End Sub
#End Region

End Class
