' Loads the customer information and customer vehicle tables from an Access database into a
' dataset, hands that dataset to a customer report, and shows the report in the viewer. The report
' object is disposed when the form closes.
Imports System.Windows.Forms
Public Class frmKPrv

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Private frmM As frmMain = CType(Form.ActiveForm, frmMain)

    Private taKokyakuJ As New DsKokyakuDB1TableAdapters.Kokyaku_JyouhouTableAdapter()
    Private taKokyakuS As New DsKokyakuDB1TableAdapters.Kokyaku_SyaryouTableAdapter()

    Private Sub frmKPrv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim crRpt As New rptKokyakuJ
        Dim db_t As String = CurDir()

        Try
            ' Both adapters point at the same file under DataDN in the process's current working
            ' directory. The connection strings must be set before Fill runs.
            taKokyakuJ.Connection.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" + db_t + "\DataDN\KokyakuDB.mdb"
            taKokyakuS.Connection.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" + db_t + "\DataDN\KokyakuDB.mdb"

            taKokyakuJ.Fill(DsKokyakuDB1.Kokyaku_Jyouhou)
            taKokyakuS.Fill(DsKokyakuDB1.Kokyaku_Syaryou)

            crRpt.SetDataSource(DsKokyakuDB1)

            crKJVew.ReportSource = crRpt

        Catch exp As Exception
            ' Any failure while loading or binding shows its message and closes the preview
            ' instead of showing an empty report.
            MsgBox(exp.Message)
            Me.Close()
        End Try

    End Sub

    Private Sub frmKPrv_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The type check means a report is disposed only if Load got far enough to set
        ' ReportSource.
        If TypeOf crKJVew.ReportSource Is rptKokyakuJ Then CType(crKJVew.ReportSource, rptKokyakuJ).Dispose()
    End Sub
End Class
