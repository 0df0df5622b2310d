Imports VALREVEX.valrevexGbePortInfo
Imports VALREVEX.cEth1000

Partial Public Class Eth1000
    Inherits UnitBaseControl
End Class
