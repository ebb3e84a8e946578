Imports System.IO
Imports DranoRix
Imports Xunit

' 002 の印刷プレビュー: 見積書・塗装明細書 (frmMPrev) と顧客一覧 (frmKPrv)
Public Class PrintTests

    Private ReadOnly m_dir As String = TestData.Folder002()
    Private m As frmMain

    ' 作業・費用・塗装の行のある見積を作り、保存せずに印刷メニュー (menu) でプレビューを開く
    Private Function Preview(ByVal menu As Func(Of frmMitsumori, MenuItem)) As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim mi As frmMitsumori = Nothing
        Ui.Run(Sub()
                   m = New frmMain
                   m.Show()
                   Ui.Activate(m)
                   m.mnuNew.PerformClick()
                   mi = CType(m.ActiveMdiChild, frmMitsumori)
                   ' The customer name and the first non-taxable line are set only in memory; the
                   ' same 17,650 item is also inserted into tbl_HKZ below.
                   g_Kokyaku.Name = "山田太郎"
                   g_Hkazei(0).HZKomoku = "自賠責保険"
                   g_Hkazei(0).HZKingaku = 17650
               End Sub)
        ' Read after the new estimate exists, so every insert below uses its number.
        Dim dno As String = g_Denpyo.DNo
        TestData.Sqlite(Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"),
            "INSERT INTO Tbl_BKN_SS (Bno, BDPNo, BBNo_A, BBNo_B, BSBui, Bktin, Buhin) VALUES (1, '" & dno & "', 2026, 1, 'フロントバンパー', 10000, 5000);" &
            "INSERT INTO tbl_Hiyou (HiNo, HiDPNo, HiyoKomoku, HiyoKingaku) VALUES ('1', '" & dno & "', '検査手数料', 2000);" &
            "INSERT INTO tbl_HKZ (HDPNo, HKNo, HKZKomoku, Kingaku) VALUES ('" & dno & "', 1, '自賠責保険', 17650);" &
            "INSERT INTO tbl_PaintKK (PKKNo, Kiso_KS, Pint_Kotin_Ssum, Pint_Zairyo_Sum, Paint_Sum) VALUES ('" & dno & "', 1.5, 12000, 3000, 15000);")
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportClass = Nothing
        Ui.Run(Sub()
                   menu(mi).PerformClick()
                   Ui.Pump()
                   rpt = CType(CType(m.ActiveMdiChild, frmMPrev).crpMitsumoriVew.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass)
               End Sub)
        Return rpt
    End Function

    ''' <summary>
    ''' Reads the stored company name and wraps it in single quotes, the form in which the report's
    ''' formula text holds it.
    ''' </summary>
    Private Function Company() As String
        Return "'" & TestData.Sqlite(Path.Combine(m_dir, "DataDN", "BasicData.mdb"), "SELECT Jisyamei FROM Jisya_Jyouhou;") & "'"
    End Function

    ''' <summary>
    ''' Returns the formula text of the named field, which holds string literals such as "'2,000'".
    ''' </summary>
    Private Function F(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportClass, ByVal name As String) As String
        Return rpt.DataDefinition.FormulaFields(name).Text
    End Function

    <Fact>
    Public Sub EstimatePreviewShowsTheCompanyCostLinesAndRows()
        Dim rpt = Preview(Function(mi) mi.mnuMPrintM)
        Assert.IsType(Of rptPrintM1)(rpt)
        Assert.Equal(Company(), F(rpt, "fldJisyaN"))
        Assert.Equal("'検査手数料'", F(rpt, "fldHiyou1"))
        Assert.Equal("'2,000'", F(rpt, "fldHiyoKingaku1"))
        Assert.Equal("'2,000'", F(rpt, "fldHiyouSum"))
        Assert.Equal("'自賠責保険'", F(rpt, "fldHKZKo1"))
        Assert.Equal("'17,650'", F(rpt, "fldHKZKa1"))
        Dim dp As DataTable = rpt.DataSource.Tables("DP")
        Assert.Equal(1, dp.Rows.Count)
        Assert.Equal("山田太郎", dp.Rows(0)("Namae"))
        Assert.Equal("フロントバンパー", dp.Rows(0)("BSBui"))
        ' 10,000 + 5,000 + 塗装 15,000 + 費用 2,000 = 32,000、税 3,200、非課税 17,650
        Assert.Equal(52850, dp.Rows(0)("Gsum"))
        ' Previewing an unsaved estimate must not write an estimate file into MitsumoriDN.
        Assert.Empty(Directory.GetFiles(Path.Combine(m_dir, "MitsumoriDN")))
        Ui.Run(Sub() m.Dispose())
    End Sub

    <Fact>
    Public Sub PaintPreviewTakesTheLabourFromThePaintRows()
        Dim rpt = Preview(Function(mi) mi.mnuMPrintP)
        Assert.IsType(Of rptPrintP1)(rpt)
        Assert.Equal(Company(), F(rpt, "fldJisyaN"))
        ' 基礎指数 1.5 × 塗装レート 8,000
        Assert.Equal("'12,000'", F(rpt, "formulaKKS"))
        ' 保存していない画面の塗装工賃が DP にある
        Assert.Equal(12000, CInt(rpt.DataSource.Tables("DP").Rows(0)("PaintSum")))
        Ui.Run(Sub() m.Dispose())
    End Sub

    <Fact>
    Public Sub CustomerListHoldsTheCustomers()
        ' Two customers but only one vehicle row, so the customer table counts 2 and the vehicle
        ' table holds just that row.
        TestData.Sqlite(Path.Combine(m_dir, "DataDN", "KokyakuDB.mdb"),
            "INSERT INTO Kokyaku_Jyouhou (KNo, Namae, KKubun) VALUES (1, '山田太郎', 0), (2, '佐藤花子', 0);" &
            "INSERT INTO Kokyaku_Syaryou (SNo, KNo, Syamei) VALUES (1, 1, 'プリウス');")
        Ui.Run(Sub()
                   Dim f As New frmKPrv
                   f.Show()
                   ' The report source is already set once Show returns, so it can be read right
                   ' away.
                   Dim rpt = CType(f.crKJVew.ReportSource, rptKokyakuJ)
                   Assert.Equal(2, rpt.DataSource.Tables("Kokyaku_Jyouhou").Rows.Count)
                   Assert.Equal("プリウス", rpt.DataSource.Tables("Kokyaku_Syaryou").Rows(0)("Syamei"))
                   f.Close()
               End Sub)
    End Sub

End Class
