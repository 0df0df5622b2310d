Imports VALREVEX.valrevexGbePortInfo
Imports VALREVEX.cEth1000

<CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl
End Class
