' Lets the user build the part lines for one vehicle: three linked list boxes pick a category, a
' sub-category and a part from a per-maker Access database, text boxes take price, quantity, an
' index value and labour, and each confirmed entry becomes a row of DsBankin1.Tbl_BKN_SS, which is
' shown in DG2. Load takes a named mutex so that only one copy of the form runs. It then fills the
' category list and the parent form's data sets and seeds the row counter. Choosing a category
' runs selctBunrui, and choosing a sub-category runs selctKubun. Choosing a part copies its name
' and number into the entry fields. btnAdd either appends a row through datAdd or overwrites the
' current grid row through datIns; both re-sort the table, clear the fields with clrCtl and
' recompute the totals with clk.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmSakusei
    Inherits System.Windows.Forms.Form

    Private frmM As frmMain '親フォーム
    ''' <summary>
    ''' Folder that holds the maker databases, set in Load from the application path plus "\DataDN".
    ''' </summary>
    Private m_sDBF As String
#Region " ADO "
    ''' <summary>
    ''' One connection shared by all three list queries; each query opens it only if it is closed
    ''' and closes it again afterwards.
    ''' </summary>
    Private oCon As OleDb.OleDbConnection
    Private oDaBunrui As OleDbDataAdapter
    Private oDaKubn As OleDbDataAdapter
    Private oDaBuhin As OleDbDataAdapter
    ''' <summary>
    ''' Unlike DsKubun and DsBuhin, this one is created only in Load, so Closed uses Nothing here to
    ''' tell that Load gave up at the mutex check.
    ''' </summary>
    Private DsBunrui As DataSet
    Private DsKubun As New DataSet   '未選択のまま閉じても Closed で使える
    Private DsBuhin As New DataSet
    Private sTBL As String
    Private cmd1 As OleDbCommand
    Private cmd2 As OleDbCommand
    Private cmd3 As OleDbCommand
    ''' <summary>
    ''' Last Bno handed out; Load seeds it from the table, and each datAdd adds 1 before using it,
    ''' so rows continue the existing numbering.
    ''' </summary>
    Private m_RCount As Long
#End Region

    ''' <summary>
    ''' When True, btnAdd overwrites the grid's current row through datIns instead of appending one
    ''' through datAdd.
    ''' </summary>
    Dim flgIns As Boolean
    ''' <summary>
    ''' Named mutex held for the whole life of the form; it is released only in Closed and only if
    ''' Load acquired it.
    ''' </summary>
    Private mu As System.Threading.Mutex

    Friend WithEvents lstBunrui As System.Windows.Forms.ListBox
    Friend WithEvents lstKubn As System.Windows.Forms.ListBox
    Friend WithEvents lstBuhin As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents DsBI1 As DsBI
    Friend WithEvents DsSgy1 As DsSgy
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DsBankin1 As DsBankin
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblBNo As System.Windows.Forms.Label
    ''' <summary>
    ''' clk reads the totals from this grid by column position (8 and 10), so reordering the grid's
    ''' columns changes what gets summed.
    ''' </summary>
    Friend WithEvents DG2 As System.Windows.Forms.DataGrid
    Friend WithEvents btnIns As System.Windows.Forms.Button

    ''' <summary>
    ''' Exposes the index text box (TextBox5) to other code; its Validated handler derives TextBox6
    ''' from this value.
    ''' </summary>
    Public Property MylblBankinsisu() As String
        Get
            Return TextBox5.Text
        End Get
        Set(ByVal Value As String)
            TextBox5.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes TextBox2, whose text datAdd and datIns store as BuhinBG, or DBNull when it is empty.
    ''' </summary>
    Public Property MylblBankinsisuRank() As String
        Get
            Return TextBox2.Text
        End Get
        Set(ByVal Value As String)
            TextBox2.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the labour text box (TextBox6), which is either derived from TextBox5 or typed over
    ''' by hand.
    ''' </summary>
    Public Property MylblBankinsisuKoutin() As String
        Get
            Return TextBox6.Text
        End Get
        Set(ByVal Value As String)
            TextBox6.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' Runs the startup sequence: the single-instance check, database binding of the category list,
    ''' filling the parent's data sets, seeding the counter, then the header labels and the cleared
    ''' entry fields.
    ''' </summary>
    Private Sub frmSakusei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '多重起動状態か？
        Dim i As Integer
        ' The mutex name is fixed, so any second window that opens it with this name counts as a
        ' second instance.
        mu = New System.Threading.Mutex(False, "frmMitsumori")
        Dim in_val As Int32 = 0
        ' A zero timeout makes WaitOne return at once; False means another holder owns the mutex,
        ' so this form closes before anything else is created.
        If mu.WaitOne(in_val, False) = False Then
            mu.Close()
            mu = Nothing
            Me.Close()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' From here on the form must be an MDI child of frmMain; the parent's menu item is hidden
        ' while this form is open.
        frmM = Me.MdiParent
        frmM.mnuSakusei.Visible = False
        i = 0
        '部品データ：メーカーファイルのフォルダーと車種テーブル名
        m_sDBF = m_strAppPath & "\DataDN"
        sTBL = g_Kokyaku.dat_Syasyu
        'CSV取込行の部品番号（西暦年＋連番）
        iX = Today.Year * 100
        Dim MDBS As String
        ' The database file is named after g_Kokyaku.dat_Maka, and the table queried is named
        ' after g_Kokyaku.dat_Syasyu.
        MDBS = m_sDBF & "\" & g_Kokyaku.dat_Maka & ".mdb"

        ' 接続オブジェクトを作成（インスタンス化）
        oCon = New OleDb.OleDbConnection
        ' 初期化
        oCon.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & MDBS

        ' DataAdapter を作成（インスタンス化）して初期化
        oDaBunrui = New OleDb.OleDbDataAdapter
        cmd1 = New OleDbCommand
        cmd1.Connection = oCon
        cmd1.CommandText = "SELECT DISTINCT 分類, BNum FROM " & sTBL & " ORDER BY BNum"
        oDaBunrui.SelectCommand = cmd1
        DsBunrui = New DataSet
        ' This adds an empty table named after the vehicle table; Fill below puts the rows into a
        ' separate table, "Bunrui", which it creates.
        DsBunrui.Tables.Add(sTBL)
        Try
            oCon.Open()
            'Bunrui分類データを取得
            DsBunrui.Clear()
            ' DISTINCT with ORDER BY BNum gives one entry per category, in BNum order; the list
            ' shows the category and also uses it as its value.
            oDaBunrui.Fill(DsBunrui, "Bunrui")
            lstBunrui.DataSource = DsBunrui.Tables("Bunrui")
            lstBunrui.DisplayMember = ("分類")
            lstBunrui.ValueMember = ("分類")

            ' These data sets are filled through the parent form's adapters, so they reuse
            ' frmMain's connection settings rather than oCon.
            DsBI1.Clear()
            DsSgy1.Clear()
            frmM.oleDaBI.Fill(DsBI1)
            frmM.oleDaSgy.Fill(DsSgy1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Closed outside the Try, so a failed query still leaves the connection shut.
        oCon.Close()

        DsBankin1.Clear()
        frmM.oleDaBankin.Fill(Me.DsBankin1)

        ' The sort runs before the counter is read, so m_RCount comes from the last row in sorted
        ' order.
        DtSort(g_Denpyo.BSort)

        ' With an empty table m_RCount stays 0, so the first added row gets Bno 1; with 12 rows
        ' whose last Bno is 12, the next row gets 13.
        i = Me.DsBankin1.Tbl_BKN_SS.Count
        If i > 0 Then
            m_RCount = Me.DsBankin1.Tbl_BKN_SS.Rows(i - 1).Item("Bno")
        End If


        Label1.Text = "車名：" & g_Kokyaku.Meka & " / " & g_Kokyaku.Syamei
        Label2.Text = "初年度：" & g_Kokyaku.Syonendo
        Label3.Text = "登録番号：" & g_Kokyaku.Touroku
        Label4.Text = "車体番号：" & g_Kokyaku.Katasiki & " - " & g_Kokyaku.SyataiNo

        ' TextBox7 is hidden and lblBNo shown, so the part number is displayed read-only and is
        ' set only by picking a part or by clrCtl.
        TextBox7.Hide()
        lblBNo.Show()
        Label105.Text = "昇"

        'フォームコントロールの初期化
        clrCtl()
        '金額の計算、表示
        clk()

        '追加ボタンはすぐには不要
        GroupBox2.Visible = False

        ' Removes the title-bar buttons, so the form can only be closed through the menu;
        ' SizeChanged also keeps it maximized.
        ControlBox = False

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Any change to Minimized or Normal is turned straight back into Maximized, so the form always
    ''' fills the MDI area.
    ''' </summary>
    Private Sub frmSakusei_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Select Case Me.WindowState
            Case FormWindowState.Minimized
                WindowState = FormWindowState.Maximized
            Case FormWindowState.Normal
                WindowState = FormWindowState.Maximized
        End Select
    End Sub

    Private Sub mnuS_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuS_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks about unsaved rows before closing: Yes writes DsBankin1 through the parent's adapter,
    ''' No discards the changes, and Cancel keeps the form open.
    ''' </summary>
    Private Sub frmSakusei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '' 変更があったかの検査

        Dim rRtn1 As DialogResult
        ' HasChanges covers rows added by datAdd and fields changed by datIns, because both edit
        ' DsBankin1 in memory only.
        If DsBankin1.HasChanges Then
            rRtn1 = MessageBox.Show("データが変更されております。保存しますか？", "保存", _
                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case rRtn1
                Case DialogResult.Yes
                    ' If this Update throws, the exception is not caught here, and the close
                    ' proceeds only if it succeeds.
                    Me.frmM.oleDaBankin.Update(Me.DsBankin1)
                Case DialogResult.No
                    ' Closeボタンの処理を進む
                Case DialogResult.Cancel
                    ' Cancelling here stops Closed from running, so the mutex and the database
                    ' objects stay held.
                    e.Cancel = True
            End Select
        Else
            ' Closeボタンの処理を進む
        End If
    End Sub

    ''' <summary>
    ''' Releases the mutex, then unbinds the lists and disposes the data sets, the connection and
    ''' the form itself.
    ''' </summary>
    Private Sub frmSakusei_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' mu is Nothing when Load lost the single-instance check, so only an instance that owns
        ' the mutex releases it.
        If mu IsNot Nothing Then
            mu.ReleaseMutex()
            mu.Close()
            mu = Nothing
        End If
        ' If Load exited at the mutex check, none of the database objects exist, so the cleanup
        ' below is skipped.
        If DsBunrui Is Nothing Then Exit Sub
        DsBunrui.Clear()
        If DsKubun IsNot Nothing Then DsKubun.Clear()
        If DsBuhin IsNot Nothing Then DsBuhin.Clear()
        ' Normally already closed by each query, but checked in case a query left it open.
        If oCon.State = ConnectionState.Open Then
            oCon.Close()
        End If
        ' Each list is unbound before its data set is disposed, so the lists do not redraw from
        ' disposed tables.
        lstBunrui.DataSource = Nothing
        lstKubn.DataSource = Nothing
        lstBuhin.DataSource = Nothing
        DsBunrui.Dispose()
        If DsKubun IsNot Nothing Then DsKubun.Dispose()
        If DsBuhin IsNot Nothing Then DsBuhin.Dispose()
        cmd1.Dispose()
        oDaBunrui.Dispose()
        oCon.Dispose()

        ' Disposing the form here means it cannot be shown again; a new instance has to be
        ' created.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reloads the sub-category list for category s; an empty s does nothing, and any error is
    ''' shown in a message box while the list stays unbound.
    ''' </summary>
    Private Sub selctBunrui(ByVal s As String)
        If s = vbNullString Then Exit Sub
        Dim err1 As Exception
        Try
            ' Members and source are cleared first, so binding the new table does not briefly show
            ' old column names against the new rows.
            lstKubn.ValueMember = Nothing
            lstKubn.DisplayMember = Nothing
            lstKubn.DataSource = Nothing
            oDaKubn = New OleDb.OleDbDataAdapter
            cmd2 = New OleDbCommand
            cmd2.Connection = oCon
            ' OLE DB parameters are positional, so the single "?" takes the value added below and
            ' the name "@Bunrui" is only a label.
            cmd2.CommandText = "SELECT DISTINCT 分類,区分, KNum FROM " & sTBL & " WHERE 分類=? ORDER BY KNum"
            cmd2.Parameters.AddWithValue("@Bunrui", s)
            oDaKubn.SelectCommand = cmd2
            DsKubun = New DataSet
            DsKubun.Tables.Add("Kubun")
            ' The connection is opened only if needed and closed after the Try, so this also works
            ' when a previous query left it open.
            If oCon.State = ConnectionState.Closed Then oCon.Open()
            'Kubun区分データを取得
            DsKubun.Clear()
            oDaKubn.Fill(DsKubun, "Kubun")
            lstKubn.DataSource = DsKubun.Tables("Kubun")
            lstKubn.DisplayMember = "区分"
            lstKubn.ValueMember = "区分"
        Catch err1
            MsgBox(err1.Message)
        End Try
        ' The command and adapter are disposed after each query; a new pair is built on the next
        ' selection.
        If oCon.State = ConnectionState.Open Then oCon.Close()
        cmd2.Dispose()
        oDaKubn.Dispose()
    End Sub

    ''' <summary>
    ''' Reloads the part list for sub-category s in the same way; ValueMember is set to Num, so a
    ''' selected part yields its Num as SelectedValue.
    ''' </summary>
    Private Sub selctKubun(ByVal s As String)
        If s = vbNullString Then Exit Sub
        Dim err1 As Exception
        Try
            lstBuhin.ValueMember = Nothing
            lstBuhin.DisplayMember = Nothing
            lstBuhin.DataSource = Nothing
            oDaBuhin = New OleDb.OleDbDataAdapter
            cmd3 = New OleDbCommand
            cmd3.Connection = oCon
            ' Filters on 区分 only, not on 分類 as well, so parts come from every category that shares
            ' this sub-category name.
            cmd3.CommandText = "SELECT DISTINCT 部品名,区分, Num FROM " & sTBL & " WHERE 区分=? ORDER BY Num"
            cmd3.Parameters.AddWithValue("@Kubun", s)
            oDaBuhin.SelectCommand = cmd3
            DsBuhin = New DataSet
            DsBuhin.Tables.Add("Buhin")
            If oCon.State = ConnectionState.Closed Then oCon.Open()
            'buhin　部品データを取得
            DsBuhin.Clear()
            oDaBuhin.Fill(DsBuhin, "Buhin")
            lstBuhin.DataSource = DsBuhin.Tables("Buhin")
            lstBuhin.DisplayMember = "部品名"
            lstBuhin.ValueMember = "Num"
            lstBuhin.ValueMember = "Num"
            lstBuhin.DisplayMember = "部品名"
        Catch err1
            MsgBox(err1.Message)
        End Try
        If oCon.State = ConnectionState.Open Then oCon.Close()
        cmd3.Dispose()
        oDaBuhin.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the parts for the chosen sub-category; empty text is ignored.
    ''' </summary>
    Private Sub lstKubn_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstKubn.SelectedIndexChanged

        If lstKubn.Text = vbNullString Then Exit Sub
        Dim s As String
        ' Text starting with "System" is a row object's type name, which appears while the list is
        ' bound but before DisplayMember takes effect, so that case is skipped.
        If lstKubn.Text.Length > 6 Then
            s = lstKubn.Text.Substring(0, 6)
            If s = "System" Then Exit Sub
        End If
        s = lstKubn.Text
        selctKubun(s)
    End Sub

    ' Bunruiの選択
    Private Sub lstBunrui_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBunrui.SelectedIndexChanged
        ' Loads the sub-categories for the chosen category, with the same checks for empty text
        ' and "System" text as the sub-category handler.
        If lstBunrui.Text = vbNullString Then Exit Sub
        Dim s As String
        If lstBunrui.Text.Length > 6 Then
            s = lstBunrui.Text.Substring(0, 6)
            If s = "System" Then Exit Sub
        End If
        s = lstBunrui.Text
        ' The part list is unbound first, so parts from the previous category are not left on
        ' screen while sub-categories reload.
        lstBuhin.DataSource = Nothing
        selctBunrui(s)
    End Sub

    ''' <summary>
    ''' Lets through only digits, '.', Backspace and Enter: 'a' is marked handled and dropped, while
    ''' '.' is first blocked and then let through again.
    ''' </summary>
    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = "."c Or e.KeyChar = vbBack Then
            e.Handled = False
        End If
        ' Enter is turned into a Tab through SendKeys, so pressing Enter moves focus to the next
        ' control.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the index box, but it allows '-' instead of '.', so labour can be a negative
    ''' whole number.
    ''' </summary>
    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = vbBack Or e.KeyChar = "-"c Then
            e.Handled = False
        End If
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Quantity filter: digits, '.' and Backspace pass; Enter moves to the next control.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = "."c Or e.KeyChar = vbBack Then
            e.Handled = False
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Unit price filter: digits, '-' and Backspace pass, so prices are whole numbers that may be
    ''' negative.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = "-"c Or e.KeyChar = vbBack Then
            e.Handled = False
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Reformats a numeric index with the "F" format, e.g. "3" becomes "3.00"; non-numeric text is
    ''' selected so the user can retype it.
    ''' </summary>
    Private Sub TextBox5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.Leave
        Dim d As Double
        Dim s As String

        s = TextBox5.Text
        If s = vbNullString Then Exit Sub

        If IsNumeric(s) = True Then
            d = CDbl(s) : TextBox5.Text = d.ToString("F")
        Else
            TextBox5.Select() : TextBox5.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Reformats the quantity with "#.0": "2" becomes "2.0", and "0.5" becomes ".5" because '#'
    ''' drops a leading zero.
    ''' </summary>
    Private Sub TextBox4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Leave
        Dim d As Double

        If TextBox4.Text = vbNullString Then Exit Sub

        If IsNumeric(TextBox4.Text) = True Then
            d = CDbl(TextBox4.Text) : TextBox4.Text = d.ToString("#.0")
        End If
    End Sub

    ''' <summary>
    ''' After a valid index is entered, derives the labour amount from it with the rate settings in
    ''' g_Denpyo and puts the result in both TextBox6 and Label22.
    ''' </summary>
    Private Sub TextBox5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.Validated
        If TextBox5.Text = vbNullString Then Exit Sub

        If IsNumeric(TextBox5.Text) = True Then
            Dim kei As classCalculation.GoukeiKeisan
            kei = New classCalculation.GoukeiKeisan
            Dim d As Double
            Dim Rate As Integer
            Dim dk As Long
            Dim dFr As Short
            d = CDbl(TextBox5.Text)
            Rate = g_Denpyo.RRate
            dk = 0
            dFr = g_Denpyo.fRound
            ' koutin gets the index, g_Denpyo.RRate, g_Denpyo.fKeta and g_Denpyo.fRound, and
            ' returns a Long.
            dk = kei.koutin(d, Rate, g_Denpyo.fKeta, dFr)
            ' "#,###;-#,###" turns 12345 into "12,345" and -500 into "-500", and a result of 0
            ' shows as an empty box.
            TextBox6.Text = dk.ToString("#,###;-#,###")
            Label22.Text = dk.ToString("#,###")
        End If
    End Sub

    ''' <summary>
    ''' Decides whether the labour box still holds the derived figure: Label22 keeps the derived
    ''' text, so any difference means the user typed their own amount.
    ''' </summary>
    Private Sub TextBox6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.Leave
        Dim iKo As Integer

        If TextBox6.Text = vbNullString Then Exit Sub
        If Not IsNumeric(TextBox6.Text) Then
            TextBox6.Select() : TextBox6.SelectAll()
            Exit Sub
        End If

        iKo = CInt(TextBox6.Text)
        ' A hand-typed amount breaks the link to the index, so TextBox5 and Label22 are cleared
        ' and the amount is reformatted.
        If TextBox6.Text <> Label22.Text Then
            TextBox5.Text = vbNullString
            TextBox6.Text = iKo.ToString("#,###;-#,###")

            Label22.Text = vbNullString


            ' Negative labour is drawn in red and anything else in black; TextBox3_Leave applies
            ' the same rule to the unit price.
            If iKo < 0 Then
                TextBox6.ForeColor = Color.Red
            Else
                TextBox6.ForeColor = Color.Black
            End If
        Else
            If TextBox6.Text = vbNullString Then
                TextBox6.Text = iKo.ToString("#,###;-#,###")

                TextBox5.Text = vbNullString
                Label22.Text = vbNullString

                If iKo < 0 Then
                    TextBox6.ForeColor = Color.Red
                Else
                    TextBox6.ForeColor = Color.Black
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reformats a numeric unit price with thousands separators and colours it red when it is
    ''' negative; non-numeric text is left as it is.
    ''' </summary>
    Private Sub TextBox3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        Dim iKa As Integer
        If TextBox3.Text = vbNullString Then Exit Sub

        If IsNumeric(TextBox3.Text) = True Then
            iKa = CInt(TextBox3.Text)
            TextBox3.Text = iKa.ToString("#,###;-#,###")
            If iKa < 0 Then
                TextBox3.ForeColor = Color.Red
            Else
                TextBox3.ForeColor = Color.Black
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the part cost, price × quantity, rounded to a whole number.
    ''' </summary>
    Private Function matBuhin(ByVal t As Integer, ByVal k As Double) As Long
        Dim d As Long
        ' CLng rounds halves to the even number: 101 × 0.5 = 50.5 gives 50, and 333 × 1.5 = 499.5
        ' gives 500.
        d = CLng(t * k)
        Return d
    End Function

    ''' <summary>
    ''' Recomputes the part cost in Label14 whenever the price changes; when the price or the
    ''' quantity is empty, the cost is blanked.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim t As Integer
        Dim k As Double
        Dim m As Long

        If TextBox3.Text = vbNullString Or TextBox4.Text = vbNullString Then Label14.Text = vbNullString : Exit Sub
        ' A lone "-" is the start of a negative price, so the cost is blanked instead of the text
        ' being rejected.
        If TextBox3.Text = "-" Then Label14.Text = vbNullString : Exit Sub
        ' Non-numeric text is wiped, which raises this handler again with empty text and so also
        ' blanks Label14.
        If Not IsNumeric(TextBox3.Text) Then
            TextBox3.Text = vbNullString
            TextBox3.Select()
            Exit Sub
        End If

        t = CInt(TextBox3.Text)
        k = CDbl(TextBox4.Text)
        m = matBuhin(t, k)
        Label14.Text = m.ToString("#,###;-#,###")
    End Sub

    ''' <summary>
    ''' Same recomputation, triggered by the quantity box; a price that is still empty blanks the
    ''' cost.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Dim t As Integer
        Dim k As Double
        Dim m As Long

        If TextBox3.Text = vbNullString Or TextBox4.Text = vbNullString Then Label14.Text = vbNullString : Exit Sub
        If Not IsNumeric(TextBox4.Text) Then
            TextBox4.Text = vbNullString
            TextBox4.Select()
            Exit Sub
        End If

        t = CInt(TextBox3.Text)
        k = CDbl(TextBox4.Text)
        m = matBuhin(t, k)
        Label14.Text = m.ToString("#,###;-#,###")
    End Sub

    ''' <summary>
    ''' Clearing the index also clears the labour box; if no rate is set (RRate 0), dlgRate is shown
    ''' modally and the entry is blanked, because the labour cannot be derived.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If TextBox5.Text = vbNullString Then TextBox6.Text = vbNullString : Exit Sub
        If g_Denpyo.RRate = 0 Then
            Dim dlg As New dlgRate
            dlg.ShowDialog()
            TextBox5.Text = vbNullString
        End If

    End Sub

    ' 呼び出し時：リスト部品名を選択
    Private Sub lstBuhin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBuhin.SelectedIndexChanged
        ' Copies the picked part's name and number into TextBox1 and lblBNo; errors during
        ' rebinding are caught and leave both unchanged.
        Dim i As Integer = -1
        Dim iBNo As Integer
        Try
            ' SelectedValue is the row's Num, because selctKubun sets ValueMember to Num.
            iBNo = lstBuhin.SelectedValue
            i = lstBuhin.SelectedIndex
            ' The name comes from column 0 of the row at the list's index, which is 部品名 in
            ' selctKubun's query.
            TextBox1.Text = DsBuhin.Tables(0).Rows(i).Item(0)
            lblBNo.Text = iBNo.ToString
        Catch exc As Exception
            iBNo = 0
        End Try
    End Sub

    ''' <summary>
    ''' Resets the entry fields after each add or insert and at load time; setting TextBox3 to empty
    ''' also blanks Label14 through its TextChanged handler.
    ''' </summary>
    Private Sub clrCtl()
        ' lblBNo gets a fixed six-character value, so datAdd and datIns can always split it into 4
        ' + 2 digits: here 9999 and 1.
        lblBNo.Text = "999901"
        TextBox1.Text = vbNullString
        TextBox2.Text = vbNullString
        TextBox3.Text = vbNullString
        TextBox4.Text = vbNullString
        TextBox5.Text = vbNullString
        TextBox6.Text = vbNullString
        Label14.Text = vbNullString
    End Sub

    ''' <summary>
    ''' The button has two roles, chosen by flgIns: False appends a new row, and True overwrites the
    ''' grid's current row and then switches back to add mode.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim i As Integer
        Const IS_INSERT As Boolean = True
        Const IS_ADD As Boolean = False

        '**************************************************
        ' フラグにより、入力MODEを判断し、追加か挿入かを決定
        '**************************************************
        Select Case flgIns
            Case IS_ADD    ' フラグが"off"の場合
                datAdd()
            Case IS_INSERT     ' フラグが"on"の場合
                i = -1
                '***************************************************
                'INSERTの実行
                flgIns = False  ' INSERTフラグを"OFF"
                btnAdd.Text = "追加"
                btnIns.Visible = False

                '　選択データはクリア
                i = DG2.CurrentRowIndex

                ' The row to overwrite is whatever row DG2 has current at the moment of the click.
                datIns(i)      ' INSERT実行
                DG2.UnSelect(i)
        End Select
    End Sub

    'データ追加
    Private Sub datAdd()
        ' Appends a row built from the entry fields; nothing happens if the part number or part
        ' name is empty, and a missing name also beeps.
        If lblBNo.Text = vbNullString Then Exit Sub
        Dim Ro As DataRow
        Dim ia, ib As Integer
        Dim i As Integer

        '表の最終行
        i = DsBankin1.Tbl_BKN_SS.Rows.Count    'シートの行数
        ia = 0
        ib = 0

        If TextBox1.Text = vbNullString Then
            Beep()
            Exit Sub
        End If

        ' Bno and BNum both take the next counter value, so a new row sorts after the existing
        ' ones when the sort uses BNum.
        m_RCount = m_RCount + 1
        Ro = DsBankin1.Tbl_BKN_SS.NewRow
        Ro("BDPNo") = g_Denpyo.DNo
        Ro("Bno") = m_RCount        'Bno
        Ro("BNum") = m_RCount       'この行をソートする
        ' lblBNo must be numeric and at least six characters long, because CInt and the two
        ' Substring calls below fail otherwise.
        Ro("BBNo") = CInt(lblBNo.Text)     '部品番号
        ' The first four characters go into BBNo_A and the next two into BBNo_B; for "999901" that
        ' gives 9999 and 1.
        ia = CInt(lblBNo.Text.Substring(0, 4))
        Ro("BBNo_A") = ia
        ib = CInt(lblBNo.Text.Substring(4, 2))
        Ro("BBNo_B") = ib

        ' ListBox1 and ListBox2 supply their SelectedValue as-is; with nothing selected, that
        ' value is Nothing.
        Ro("Bbui") = ListBox1.SelectedValue     '部品分類

        Ro("BSBui") = TextBox1.Text    '部品名
        ' Each empty entry field is stored as DBNull rather than 0 or "", so an empty field stays
        ' distinct from a zero value in the table.
        If TextBox2.Text = vbNullString Then      '2014/01/31
            Ro("BuhinBG") = System.DBNull.Value
        Else
            Ro("BuhinBG") = TextBox2.Text
        End If
        Ro("BSG") = ListBox2.SelectedValue   'BSG
        If TextBox5.Text = vbNullString Then      '2014/01/31
            Ro("BSisu") = System.DBNull.Value
        Else
            Ro("BSisu") = TextBox5.Text   '車体指数
        End If
        If TextBox3.Text = vbNullString Then      '2014/01/31
            Ro("Btnka") = System.DBNull.Value
        Else
            Ro("Btnka") = CInt(TextBox3.Text)    '単価
        End If
        If TextBox4.Text = vbNullString Then      '2014/01/31
            Ro("Bkosu") = System.DBNull.Value
        Else
            Ro("Bkosu") = CDbl(TextBox4.Text)
        End If
        If TextBox6.Text = vbNullString Then      '2014/01/31
            Ro("Bktin") = System.DBNull.Value
        Else
            Ro("Bktin") = CInt(TextBox6.Text)    '工賃
        End If
        If Label14.Text = vbNullString Then      '2014/01/31
            Ro("Buhin") = System.DBNull.Value
        Else
            Ro("Buhin") = CLng(Label14.Text)    '部品代
        End If

        ' The row is added only to the in-memory table; it is written to the database only by the
        ' Yes answer when the form closes.
        DsBankin1.Tbl_BKN_SS.Rows.Add(Ro)
        ' i is the row count before the add, so it points at the new row until DtSort reorders the
        ' table.
        DG2.CurrentRowIndex = i

        DtSort(g_Denpyo.BSort)

        clrCtl()    ' Form　コントロールのクリア

        clk()       '金額の計算、表示
    End Sub

    '追加データの挿入
    Private Sub datIns(ByVal idx As Integer)
        ' Writes the entry fields over the existing row at index idx instead of adding a row; it
        ' has the same empty-field checks as datAdd.
        If lblBNo.Text = vbNullString Then Exit Sub

        Dim ia, ib As Integer
        Dim i As Integer

        '表の最終行
        i = DsBankin1.Tbl_BKN_SS.Rows.Count    'シートの行数
        ia = 0
        ib = 0

        If TextBox1.Text = vbNullString Then
            Beep()
            Exit Sub
        End If

        ' The counter is advanced, but this row keeps its existing Bno and BNum.
        m_RCount = m_RCount + 1
        ' idx must be a valid row index; a value outside the table raises an exception here.
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BDPNo") = g_Denpyo.DNo
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BBNo") = CInt(lblBNo.Text)     '部品番号
        ia = CInt(lblBNo.Text.Substring(0, 4))
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BBNo_A") = ia
        ib = CInt(lblBNo.Text.Substring(4, 2))
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BBNo_B") = ib
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Bbui") = ListBox1.SelectedValue     '部品分類

        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BSBui") = TextBox1.Text    '部品名
        If TextBox2.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BuhinBG") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BuhinBG") = TextBox2.Text
        End If
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BSG") = ListBox2.SelectedValue
        If TextBox5.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BSisu") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("BSisu") = TextBox5.Text   '車体指数
        End If
        If TextBox3.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Btnka") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Btnka") = CInt(TextBox3.Text)    '単価
        End If
        If TextBox4.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Bkosu") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Bkosu") = CDbl(TextBox4.Text)
        End If
        If TextBox6.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Bktin") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Bktin") = CInt(TextBox6.Text)    '工賃
        End If

        ' ********部品代
        If Label14.Text = vbNullString Then      '2014/01/31
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Buhin") = System.DBNull.Value
        Else
            DsBankin1.Tbl_BKN_SS.Rows.Item(idx).Item("Buhin") = CLng(Label14.Text)
        End If

        ' EndEdit commits the row's changes before the table is re-sorted.
        DsBankin1.Tbl_BKN_SS.Rows.Item(idx).EndEdit()
        DtSort(g_Denpyo.BSort)

        clrCtl()    ' Form　コントロールのクリア

        clk()       ' 金額の計算
    End Sub

    '金額計算
    Private Sub clk()
        ' Adds up grid columns 8 and 10 over every row, treating DBNull as 0, and shows the two
        ' sums and their total.
        Dim d1, d2 As Long
        Dim i, IRwC As Integer
        d1 = 0 : d2 = 0
        IRwC = DsBankin1.Tbl_BKN_SS.Count

        ' The loop uses the table's row count, so DG2 must show the same number of rows as
        ' Tbl_BKN_SS.
        For i = 0 To IRwC - 1
            If DG2.Item(i, 8) Is System.DBNull.Value Then
                d1 += 0
            Else
                d1 += CLng(DG2.Item(i, 8))
            End If
            If DG2.Item(i, 10) Is System.DBNull.Value Then
                d2 += 0
            Else
                d2 += CLng(DG2.Item(i, 10))
            End If
        Next
        ' With values 1,000 and empty in column 8 and 500 in column 10, this shows "1,000", "500"
        ' and "1,500"; a sum of 0 appears blank because of the format.
        Label15.Text = (d1).ToString("#,###;-#,###")
        Label17.Text = (d2).ToString("#,###;-#,###")
        Label19.Text = (d1 + d2).ToString("#,###;-#,###")
    End Sub

End Class
