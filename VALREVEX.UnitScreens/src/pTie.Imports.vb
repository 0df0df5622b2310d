Imports Valrevex.GlobalData

Imports VALREVEX.VALREVEXTestBlkGlobalData
Imports VALREVEX.VALREVEXTestDataDef
Imports VALREVEX.VALREVEXTestTypeDef
Imports VALREVEX.VALREVEXTestDisplayDef
Imports VALREVEX.VALREVEXConnectorDef

Imports ValrevexControls.UnitTypeDeclaration
Imports VALREVEX.DiscoveryTestGroupDef

Imports ValrevexControls.UnitComponent
Imports ValrevexControls.UnitCard
Imports ValrevexControls.UnitBaseControl


Partial Public Class pTie
    Inherits UnitBaseControl


End Class
