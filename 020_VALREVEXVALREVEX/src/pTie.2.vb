Imports Valrevex.GlobalData

Imports VALREVEX.VALREVEXTestBlkGlobalData
Imports VALREVEX.VALREVEXTestDataDef
Imports VALREVEX.VALREVEXTestTypeDef
Imports VALREVEX.VALREVEXTestDisplayDef
Imports VALREVEX.VALREVEXConnectorDef

Imports Valrevex.Controls.UnitTypeDeclaration
Imports VALREVEX.DiscoveryTestGroupDef

Imports Valrevex.Controls.UnitComponent
Imports Valrevex.Controls.UnitCard
Imports Valrevex.Controls.UnitBaseControl


Partial Public Class pTie
    Inherits UnitBaseControl


End Class
