Option Strict Off
Option Explicit On

' The PAIDSENDHEAD lookups of PaidFuriMeisaiForm. Its tables are those of PaiderNewDataSet, so
' PaiderSendHeadDS.PAIDSENDHEADDataTable is PaiderNewDataSet.PAIDSENDHEADDataTable.
Partial Public Class PaiderSendHeadDS
    Inherits PaiderNewDataSet
End Class
