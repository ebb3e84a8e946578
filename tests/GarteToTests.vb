Imports System.IO
Imports Xunit

' 001: 売上の一覧表プレビューと売上グラフ
Public Class GarteToTests

    ''' <summary>
    ''' Four rows are set up so that the filters give different counts. Only S3 matches 2026, month
    ''' 12 and 一般修理, which gives the 1-row result. S3 and S4 both fall in month 12 within 2025–2026,
    ''' which gives the 2-row result once the category filter is dropped.
    ''' </summary>
    Private Const SALES As String = "INSERT INTO tbl_Uriage (SalesNo, UriageY, UriageM, UriageD, Name, classified, [Sum]) VALUES " &
        "('S1', 2025, 11, 3, '山田', '一般修理', 55000), ('S2', 2026, 3, 15, '佐藤', '保険修理', 132000), " &
        "('S3', 2026, 12, 1, '鈴木', '一般修理', 33000), ('S4', 2026, 12, 10, '田中', '車検・整備', 88000);"

    ' 001 のデータ フォルダー (DataDN\Uriage.mdb) を作ってカレントにし、主画面を出す
    Private Function ShowMain(ByVal sql As String) As GarteTo.frmMain
        Dim dir As String = TestData.NewFolder("001_GarteTo/src", "DataDN")
        ' An empty sql skips seeding, so the database in the new folder is used without extra
        ' sales rows.
        If sql <> "" Then TestData.Sqlite(Path.Combine(dir, "DataDN", "Uriage.mdb"), sql)
        Directory.SetCurrentDirectory(dir)
        ' The form is created, shown and activated inside the delegate given to Ui.Get, and that
        ' delegate's return value is the form the tests drive.
        Return Ui.Get(Function()
                          Dim m As New GarteTo.frmMain
                          m.Show()
                          Ui.Activate(m)
                          Return m
                      End Function)
    End Function

    ''' <summary>
    ''' Flattens the viewer's parameters into "name=start..end" pairs joined by single spaces, so a
    ''' whole set of range filters can be compared as one string. Each field's first current value
    ''' is cast to a range value, and CType throws for any other kind of value.
    ''' </summary>
    Private Function Parameters(ByVal v As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String
        Dim s As New List(Of String)
        For Each p As CrystalDecisions.Shared.ParameterField In v.ParameterFieldInfo
            Dim r = CType(p.CurrentValues(0), CrystalDecisions.Shared.ParameterRangeValue)
            s.Add(p.ParameterFieldName & "=" & CStr(r.StartValue) & ".." & CStr(r.EndValue))
        Next
        Return String.Join(" ", s)
    End Function

    <Fact>
    Public Sub PreviewSendsTheChosenRangesAndTheCompanyToTheReport()
        ' These values come back as the selected ranges prmYer=2026..2026 and prmMonth=12..12
        ' asserted below.
        GarteTo.Module1.g_Qre = {"2026", "12", "1"}
        Dim m As GarteTo.frmMain = ShowMain(SALES)
        Ui.Run(Sub()
                   m.btnPrvw.PerformClick()
                   Ui.Pump()
                   ' The preview opens as an MDI child while the main panel is hidden; Button1
                   ' makes the panel visible again further down.
                   Dim p = CType(m.ActiveMdiChild, GarteTo.frmPrvw1)
                   Assert.False(m.pnlMain.Visible)
                   ' The year list is ALL followed by the years that have sales, here 2025 and
                   ' 2026.
                   Assert.Equal({"ALL", "2025", "2026"}, p.cboNen.Items.Cast(Of String)())
                   Dim rpt = CType(p.crPrv.ReportSource, GarteTo.rptUriage1)
                   Assert.Equal("'架空自動車整備'", rpt.DataDefinition.FormulaFields("fldJisya").Text)
                   Assert.Equal("prmYer=2026..2026 prmMonth=12..12 prmKubun=一般修理..一般修理", Parameters(p.crPrv))
                   Assert.Contains("tbl_Uriage (1 行)", p.crPrv.Controls(0).Text)

                   ' 全年・全区分で検索すると区分なしの帳票になる
                   p.cboNen.SelectedIndex = 0
                   p.cboKubun.SelectedIndex = 0
                   p.Button2.PerformClick()
                   Assert.IsType(Of GarteTo.rptUriage2)(p.crPrv.ReportSource)
                   Assert.Equal("prmYer=2025..2026 prmMonth=12..12", Parameters(p.crPrv))
                   Assert.Contains("tbl_Uriage (2 行)", p.crPrv.Controls(0).Text)

                   ' Closing the preview with Button1 brings pnlMain back.
                   p.Button1.PerformClick()
                   Assert.True(m.pnlMain.Visible)
                   m.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub GraphReceivesTheSalesRows()
        Dim m As GarteTo.frmMain = ShowMain(SALES)
        Ui.Run(Sub()
                   m.btnGrp.PerformClick()
                   Ui.Pump()
                   Dim g = CType(m.ActiveMdiChild, GarteTo.frmGrp)
                   Dim rpt = CType(g.crVwGrp.ReportSource, GarteTo.rptUriageGrp)
                   Assert.Equal(4, rpt.DataSource.Tables("tbl_Uriage").Rows.Count)
                   m.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub AYearWithoutSalesShowsTheReportWithNoRows()
        ' 今年の売上がないと年は選ばれず、選択式は評価できない: 帳票は行を選ばない
        GarteTo.Module1.g_Qre = {"2030", "1", "1"}
        Dim m As GarteTo.frmMain = ShowMain(SALES)
        Ui.Run(Sub()
                   m.btnPrvw.PerformClick()
                   Ui.Pump()
                   Dim p = CType(m.ActiveMdiChild, GarteTo.frmPrvw1)
                   ' No listed year equals 2030, so nothing is selected and SelectedIndex stays at
                   ' -1.
                   Assert.Equal(-1, p.cboNen.SelectedIndex)
                   Assert.IsType(Of GarteTo.rptUriage1)(p.crPrv.ReportSource)
                   Assert.Contains("選択式を評価できません", p.crPrv.Controls(0).Text)
                   Assert.Contains("tbl_Uriage (0 行)", p.crPrv.Controls(0).Text)
                   m.Dispose()
               End Sub)
    End Sub

End Class
