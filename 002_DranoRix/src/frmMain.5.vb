' Runs the main MDI window of an estimate application: on load it lets only one copy run, points
' each OLE DB connection at a Jet database under the startup folder, fills the address,
' print-setting and customer datasets, and starts a one-second clock in the status bar. Menu
' handlers open child forms or dialogs. New and open estimates both load their data through stCon
' from one shared working-copy path. Closing is refused unless infEndflg is set first, which only
' the exit menu and the duplicate-instance path do. Global structures and flags such as g_Kokyaku
' and g_flg are shared with the child forms.
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form



#Region "コントロール宣言"


#End Region
	''' <summary>
	''' Kept as a field rather than a local, so the mutex object stays reachable for as long as the
	''' form exists.
	''' </summary>
	Private dp As System.Threading.Mutex

	Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' A second running copy finds this mutex already held, because its name is this form's
		' full type name, and calls Application.Exit. The form keeps the mutex while it runs.
		dp = New System.Threading.Mutex(False, Me.GetType.FullName)
		If dp.WaitOne(0, False) = False Then
			' Set before Application.Exit so that frmMain_Closing does not cancel the close it
			' causes.
			infEndflg = True
			Application.Exit()
			Exit Sub
		End If				'***ＧＯ***

		Dim lngCnt As Long = 0
		'*** ﾀｲﾄﾙの×を無効にする ***
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		' Removing SC_CLOSE from the system menu disables the title-bar close button, so closing
		' goes through mnuExit, which sets infEndflg.
		Dim hMenu As IntPtr = GetSystemMenu(Me.Handle, 0)
		RemoveMenu(hMenu, SC_CLOSE, MF_BYCOMMAND)

		Dim w_file, w_file2, w_file3, w_file4, w_file5 As String

		'*** V2.0.0.4 ***
		'***  Basicデータの接続文字列作成  ****************************************
		Dim curdr As String = CurDir()
		'CurDir()関数の返り値を格納しておく(Add1で使用)
		m_strAppPath = curdr
		' Every path is built from CurDir, the current directory at startup; for "C:\App" this
		' gives "C:\App\DataDN\BasicData.mdb". m_strAppPath keeps the same base for the later file
		' and help paths.
		w_file5 = curdr + "\DataDN\BasicData.mdb"
		oleMBasicCon.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & w_file5

		'***  顧客ファイルの接続文字列作成  ****************************************
		w_file4 = curdr & "\DataDN" & "\" & "KokyakuDB.mdb"
		oleConKokyaku.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & w_file4

		'***  ValueMateデータの接続文字列作成  ****************************************
		w_file3 = curdr & "\DataDN" & "\" & "CarSet.mdb"
		oleCn_Carset.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & w_file3

		'*****　塗装材料　*************************************************
		w_file2 = curdr & "\DataDN" & "\" & "PartDB.mdb"
        oConPaint.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & w_file2

		'*** FileNameテーブルの接続文字列作成 ********************************
		'*** V2.0.0.4 ***
		w_file = curdr & "\FilDN" & "\" & "FileName.mdb"
		oleCnFileName.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & w_file

		' Any failure while loading the address tables only shows a message, and startup goes on
		' without that data.
		Try
			'*** ZIPファイル情報の接続文字列作成 ******************************
			'*** V2.0.0.4 ***
			oCnZIP.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & curdr & "\FilDN" & "\" & "zipsrch.mdb"
			DsZipVer1.Clear()
			Me.oleDaZipVer.Fill(Me.DsZipVer1)
			DsZipKen1.Clear()
			Me.oleDaZipKen.Fill(Me.DsZipKen1)


			' Rows(0) needs at least one T_Version row; if the table is empty this throws and the
			' Catch below handles it.
			g_SetKenmei = Me.DsZipVer1.T_Version.Rows(0).Item("VLDATA")		''ZIP住所マスタ用　設定時の県名情報
			g_flgTDFKen = Me.DsZipVer1.T_Version.Rows(0).Item("REVISION")	''ZIP住所マスタ用　判定用　旧データ　０　

			''***	★住所マスタMDBテーブル（ZIPDATA）のオープン時に読み込み**********************************************
			''ZIPDATA住所マスタMDBテーブルクリアー
			DsZipMain1.Clear()
            ''2009/10/25
            oleDaZipMain.SelectCommand.CommandText = "SELECT ID, コメントカナ, コメント漢字, [地方自治体コード], 市区町村名カタカナ, 市区町村名漢字, 新郵便番号, 町域名カタカナ, 町域名漢字, 都道府県名カタカナ, 都道府県名漢字 " & _
            "FROM ZIPDATA WHERE 都道府県名漢字 = ?"
            oleDaZipMain.SelectCommand.Parameters.Clear()
            ' The ZIPDATA query filters on this one parameter, and If(...) turns a Nothing
            ' g_SetKenmei into a non-null value so the parameter always has one.
            oleDaZipMain.SelectCommand.Parameters.AddWithValue("都道府県名漢字", If(g_SetKenmei, String.Empty))

            oleDaZipMain.Fill(DsZipMain1)
			''*********************************************************************

			''**  V3 F_NAME TABLE ADAPTER   ***********************************************************************

			Ta_tblFileName.Connection.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & curdr & "\FilDN" & "\" & "FileName.mdb"
			'''******************************************************************************
		Catch ex As Exception
			''●2005/4/7　ZIPDATAでエラー発生時
			MsgBox(ex.Message & " - Not Zip DATA")
		End Try


        '**********************************
        HlpPV.HelpNamespace = m_strAppPath + "\FilDN\自動車修理見積書V2.chm"
        '**********************************
        ''V2
        DsPrintSetting1.Clear()
        ' These Fill calls are outside any Try, so a missing database file here stops the rest of
        ' the load.
        Me.oleDaPrintSetting.Fill(Me.DsPrintSetting1)
        '----------------------------------

        '***　顧客データモード設定　****************************************

        '顧客データ読み込み
		DsKokyaku1.Clear()
		Me.oleDaKokyaku.Fill(Me.DsKokyaku1)

        '件数カウント


        Try
            ' If Count fails, lngCnt keeps its starting 0 and the branch below treats the customer
            ' table as empty.
            lngCnt = Me.DsKokyaku1.Kokyaku_Jyouhou.Count()
        Catch ex As Exception

        End Try


        ' Customer input is offered only while there are no customer records; once any record
        ' exists the menu is disabled.
        If lngCnt = 0 Then					        '顧客0件なら顧客入力へ
            mnuKDInp.Enabled = True
        Else									    '0件以外ならメニュー使用不可
            mnuKDInp.Enabled = False
        End If
		'*** システム時刻更新 ***
		tim1.Interval = 1000						'１秒間隔
		tim1.Enabled = True							'タイマ開始
		' The clock panels sbp2 and sbp3 are filled by tim1_Tick once each second from here on.
		stbM.ShowPanels = True
		Me.Cursor = System.Windows.Forms.Cursors.Default

	End Sub

	Private Sub frmMain_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
		Dim a_frm As Form
		a_frm = ActiveMdiChild
		' With no MDI child open, the estimate menu is hidden so it cannot act on a form that is
		' not there.
		If a_frm Is Nothing Then
			mnuSakusei.Visible = False
		End If
	End Sub

	Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
		Me.Dispose()
		Application.Exit()
	End Sub

#Region "メニューメソッド"
	'***	新規見積	***
	Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
		' Opens a blank estimate from the template file.
		shoNewFile()
	End Sub

	'***	新規メソッド	***
	Private Sub shoNewFile()
		Dim nw_file, nw_file2 As String
		Dim frmMitsumori As New frmMitsumori
		' nw_file is the template and nw_file2 the working copy; both are relative to the startup
		' folder.
		nw_file = m_strAppPath & g_nw_FN
		nw_file2 = m_strAppPath & g_cp_FN
		'＊　子画面要素　＊
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		frmMitsumori.MdiParent = Me

		'*** 構造体の初期化 ***
		g_Kokyaku = Nothing
		' Assigning Nothing resets each global to its default, so nothing from the previous
		' estimate or customer carries over.
		g_Denpyo = Nothing
		' Gives the array indices 0 to 7, eight cleared elements.
		ReDim g_Hkazei(7)
		g_Nebiki = Nothing
		g_PaintKs = Nothing
		g_BampaPaint = Nothing

		'***印刷指示情報の初期化追加 96.04.24 ***
		g_Print = Nothing

		' The template is copied over the working copy only when the template exists; a stale copy
		' is deleted first, because File.Copy without overwrite fails on an existing target.
		If IO.File.Exists(nw_file) Then
			If IO.File.Exists(nw_file2) Then
				MsgBox("古いTempファイルが有りますので削除します。")
				IO.File.Delete(nw_file2)
			End If
			IO.File.Copy(nw_file, nw_file2)
		End If

		' The estimate datasets are then read from the fresh copy, not from the template.
		stCon(nw_file2)

		stbM.Panels(4).Text = "新規見積作成"
		m_blnNew = True
		mnuSakusei.Visible = True

		' Stamped after the reset above, so a new estimate always starts with the current time.
		g_Denpyo.SDay = Now
		frmMitsumori.Show()
		Me.Cursor = System.Windows.Forms.Cursors.Default

	End Sub

	Private Sub stCon(ByVal s As String)
		'*** データセットのクリア ***
		Dim ds As String

		ds = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & s
		' The connection string is changed before any Fill, so adapters that use oleCnMFile read
		' the newly chosen file. Each dataset is cleared before filling so rows from the previous
		' file do not mix with the new ones.
		oleCnMFile.ConnectionString = ds

		DsBankin1.Clear()
		Me.oleDaBankin.Fill(Me.DsBankin1)

		DsDP1.Clear()
		Me.oleDaDP.Fill(Me.DsDP1)

		DsPaint1.Clear()
		Me.oleDaPaint.Fill(Me.DsPaint1)

		DsNebiki1.Clear()
		Me.oleDaNebiki.Fill(Me.DsNebiki1)

		DsBampaFile1.Clear()
		Me.oleDaBampaFile.Fill(Me.DsBampaFile1)

		DsHKZ1.Clear()
		Me.oleDaHKZ.Fill(Me.DsHKZ1)

		DsKJ1.Clear()
		Me.oleDaKJ.Fill(Me.DsKJ1)


		DsPaintKisoFile1.Clear()
		Me.oleDaPaintKisoFile.Fill(Me.DsPaintKisoFile1)

		DsHiyouDP1.Clear()
		Me.oleDaHiyouDP.Fill(Me.DsHiyouDP1)


		DsPrintM1.Clear()
		Me.oleDaPrintM.Fill(Me.DsPrintM1)

    End Sub

    '***	終了	***
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
		infEndflg = True
		' infEndflg must be True before Close, or frmMain_Closing cancels it.
		Me.Close()

	End Sub

	'*** システム時刻セット***
	Private Sub tim1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim1.Tick

		sbp2.Text = DateTime.Now.ToLongDateString
		sbp3.Text = DateTime.Now.ToLongTimeString

	End Sub

	'***  顧客メニュー　データ入力・修正　***
	Private Sub mnuKData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKData.Click
		shoKokyaku()

    End Sub

	Private Sub shoKokyaku()

		Dim frmKokyaku As New frmKokyaku

		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		frmKokyaku.MdiParent = Me
		frmKokyaku.Show()
		mnuSakusei.Visible = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub mnuSagyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSagyo.Click
		shoSagyo()

    End Sub

	Private Sub shoSagyo()

		' The work form opens only after a customer with vehicle data has been chosen; shoNewFile
		' clears g_Kokyaku, so this blocks until a customer is selected again.
		If g_Kokyaku.dat_Maka = vbNullString Then
			Dim result As DialogResult = MessageBox.Show("顧客情報を選択してください。", "車両データ不明", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If
		Dim frmSakusei As New frmSakusei

		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

		frmSakusei.MdiParent = Me
		frmSakusei.Show()

		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub mnuJisya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuJisya.Click
		Dim dlgJisya As New dlgJisya

		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		dlgJisya.ShowDialog()
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub mnuKokyakuDat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKokyakuDat.Click

		shoKokyaku()

    End Sub

	Private Sub mnuKDInp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKDInp.Click
		Dim dlgKDInp As New dlgKDInp
		' The dialog's owner is whichever form is active at the time, which may be an MDI child.
		dlgKDInp.ShowDialog(Form.ActiveForm)
	End Sub

	Private Sub mnuHZei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHZei.Click

		shoHKZ()

    End Sub

	Private Sub shoHKZ()

		Dim dlgHZei As New dlgHZei
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		' Unlike the other dialogs, this one runs as a non-modal MDI child.
		dlgHZei.MdiParent = Me
		dlgHZei.Show()
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub


	Private Sub mnuPaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaint.Click

		shoPaint()

    End Sub

	Private Sub shoPaint()

		' Uses the same customer check as shoSagyo before the paint form opens.
		If g_Kokyaku.dat_Maka = vbNullString Then
			Dim result As DialogResult = MessageBox.Show("顧客情報を選択してください。", "車両データ不明", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If

		Dim frmPaintMain As New frmPaintMain
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

		frmPaintMain.MdiParent = Me
		frmPaintMain.Show()
		mnuSakusei.Visible = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
		If infEndflg Then
		Else
			' Every close is cancelled unless infEndflg was set first.
			e.Cancel = True
		End If
	End Sub

    '***	ファイル開く	***
    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        shoOpenFile()
	End Sub

	Private Sub shoOpenFile()
		Dim frmMitsumori As frmMitsumori
		Dim frmFile As New frmFile
		Dim w_file As String

		' Uses the same working-copy path that shoNewFile fills, so an opened estimate is read
		' from that file.
		w_file = m_strAppPath & g_cp_FN
		g_flgFile = False
		' The menus are hidden while the file dialog runs and are set again by whichever branch
		' follows.
		mnuF.Visible = False
		'***	見積作成メニューを表示するかしないかのチェックを追加	***
		mnuSakusei.Visible = False
		mnuSet.Visible = False
		'########################################################################
		'  ファイル画面の起動	Start
		'########################################################################
		frmFile.ShowDialog(Me)
		' A True g_flg after the dialog means no estimate is opened: the file and setting menus
		' come back, and the flag is cleared so the next open behaves normally.
		If g_flg = True Then
			mnuF.Visible = True
			mnuSakusei.Visible = False
			mnuSet.Visible = True
            g_flg = False
            Exit Sub
		End If
		stCon(w_file)				'ファイル名検査

		'ファイルオープン後のメニュー切替
		'    *　子画面要素　*
		frmMitsumori = New frmMitsumori
		frmMitsumori.MdiParent = Me

		stbM.Panels(4).Text = "見積編集"
		m_blnNew = False
		mnuSakusei.Visible = True
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Unlike a new estimate, an edited one is shown without a control box, so it cannot be
        ' closed from its own title bar.
        frmMitsumori.ControlBox = False

        frmMitsumori.Show()
		Me.Cursor = System.Windows.Forms.Cursors.Default

	End Sub

	Private Sub mnuFileDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileDel.Click
		Dim frmFileDel As New frmFileDel
		' These menus stay hidden after the dialog closes; this handler does not show them again.
		mnuF.Visible = False
		mnuSakusei.Visible = False
		mnuSet.Visible = False
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		frmFileDel.ShowDialog(Me)
		Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

	Private Sub mnuKeisyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKeisyo.Click
		Dim frmSetting1 As New frmSetting1
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		frmSetting1.ShowDialog(Me)
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click

        '*** ヘルプ表示処理 *** 2017/04/13 修正

        Dim b As String = HlpPV.HelpNamespace.ToString()

        ' Uses the help path set during load, under the startup folder's FilDN directory.
        Help.ShowHelp(Me, b)
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHiyouKoumoku.Click
        Dim frmHiyou As New frmHiyo
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        frmHiyou.MdiParent = Me
        frmHiyou.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim dlgSagyouF As New frmPass

        ' g_flg is shared with shoOpenFile, which treats a True value as "do not open an
        ' estimate", so it is set back when the dialog closes.
        g_flg = True
        dlgSagyouF.ShowDialog(Me)
        g_flg = False
    End Sub

    ' Under Mono, mnuF.Visible = True also shows each item of the menu, the hidden copy item
    ' too, so that item is hidden again whenever the File menu opens.
    Private Sub mnuF_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuF.Popup
        MenuItem9.Visible = False
    End Sub

    Private Sub MenuItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ' No MdiParent is set, so this form opens as its own top-level window outside the MDI
        ' area.
        Dim frmClone As New frmClone
        frmClone.Show()
    End Sub

    Private Sub oleDaPrintM_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles oleDaPrintM.RowUpdated

    End Sub
#End Region
End Class
