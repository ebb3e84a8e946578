Imports CrystalDecisions.CrystalReports.Engine

'*** 顧客一覧（帳票）：DsKokyakuDB1 の顧客と車両を印刷する ***
Public Class rptKokyakuJ
    Inherits ReportClass
End Class
