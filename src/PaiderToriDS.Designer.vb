Option Strict Off
Option Explicit On

' The PAIDTORI list the forms bind to. Its tables are those of PaiderNewDataSet, so
' PaiderToriDS.PAIDTORIDataTable is PaiderNewDataSet.PAIDTORIDataTable.
Partial Public Class PaiderToriDS
    Inherits PaiderNewDataSet
End Class
