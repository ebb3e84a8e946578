' Imports a user-chosen CSV file with 16 columns into DsBankin1.Tbl_BKN_SS, adding one new row per
' CSV line. The menu handler reads the file's folder through the Jet OLE DB text driver, fills a
' DataTable, maps fixed column positions to row fields, and derives amounts through matBuhin and
' GoukeiKeisan.koutin. Row numbers continue from the shared counter m_RCount and the base value
' iX, so a second import keeps counting upward. After the loop the table is re-sorted with DtSort
' and clk is called, and ReplaceCC normalizes any text that contains half-width katakana.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports classCalculation

Imports System.IO

Partial Public Class frmSakusei
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields hold the import objects only while MenuItem1_Click runs, and the handler sets
    ''' them to Nothing when it finishes.
    ''' </summary>
    Private conString As String
    Private con As OleDb.OleDbConnection
    Private commText As String
    Private da As OleDb.OleDbDataAdapter
    Private dt As DataTable
    ''' <summary>
    ''' iX is the base for the BBNo row numbers, and its first four characters become BBNo_A.
    ''' </summary>
    Private iX As Integer

#Region " Windows フォーム デザイナーで生成されたコード "

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim gcount, snum, bcount As Integer
        Dim Dname, Fname As String
        Dim openFD As New OpenFileDialog
        Dim pDSRow As DataRow
        Dim checkN As Boolean
        Dim sNm, Knns, tanka, isuu, kKrow, bKsc, Buhinn As Integer
        Dim isuNum As Double
        Dim _BuhinTnka As Long
        Dim _kei As GoukeiKeisan
        Dim tnka, totalRcount As Integer
        Dim rRnd As Short
        Dim _Dname As String

        Dim _fname As String = Nothing

        _Dname = Nothing
        Dname = "C:\" ' 取込データのフォルダーを設定
        Fname = "test.csv"  '   取込みファイル名の設定

        totalRcount = 0
        bcount = 0
        gcount = 0
        snum = 0 'SB 番号

        checkN = False

        _kei = New GoukeiKeisan

        isuNum = 0D
        ' The rate and rounding mode come from the current slip and are passed to koutin for each
        ' row.
        tnka = g_Denpyo.RRate 'Tanka  Round Up Setting
        rRnd = g_Denpyo.fRound  'Round
        _BuhinTnka = 0L
        Dim imbZm As String = Nothing

        Knns = 0
        isuu = 0
        Buhinn = 0
        tanka = 0
        kKrow = 0
        sNm = 0
        bKsc = 0

        openFD.Filter = "CSVﾃｷｽﾄﾌｧｲﾙ(*.csv)|*.csv"
        openFD.Title = "開くファイルを選択してください"
        openFD.RestoreDirectory = True
        openFD.CheckFileExists = True
        openFD.CheckPathExists = True

        ' Nothing is imported if the dialog is cancelled.
        If openFD.ShowDialog = DialogResult.OK Then
            _fname = System.IO.Path.GetFileName(openFD.FileName)
            _Dname = System.IO.Path.GetDirectoryName(openFD.FileName)

            'データベースへの接続文字列
            conString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _Dname + ";" + "Extended Properties=" + """text;HDR=No;FMT=Delimited""" + ""
            con = New OleDb.OleDbConnection
            con.ConnectionString = conString

            'データベースに接続する命令文
            commText = "SELECT * FROM [" & _fname & "]"

            'データベースに接続するアダプタの作成
            da = New OleDb.OleDbDataAdapter(commText, con)

            '【3】データテーブルへの取り込み
            dt = New DataTable
            ' Fill opens and closes the connection itself, so no explicit Open or Close is needed.
            da.Fill(dt)

            '   *** First, Check the csv file's number of rows
            totalRcount = dt.Rows.Count
            bcount = dt.Columns.Count

            ' Only a 16-column file is accepted. The positions are offsets from the column count,
            ' so with 16 columns Knns=12, isuu=Buhinn=13, tanka=10, sNm=14 and kKrow=15.
            Select Case bcount

                Case 16
                    Knns = bcount - 4   'SJyori
                    isuu = bcount - 3   'SU
                    Buhinn = bcount - 3    '
                    tanka = bcount - 6   'T 作業
                    kKrow = bcount - 1   'TNKA
                    sNm = bcount - 2    'KOSU

                Case Else
                    MsgBox("インポート　エラー　-frmSAKSEI_2636-")
                    Exit Sub
            End Select

            For k As Integer = 0 To totalRcount - 1
                Dim su As String = Nothing

                Try

                    ' m_RCount goes up before the row is built, so the first imported row of an
                    ' empty table gets Bno 1.
                    m_RCount += 1

                    pDSRow = DsBankin1.Tbl_BKN_SS.NewRow

                    pDSRow.Item("BDPNo") = g_Denpyo.DNo
                    pDSRow.Item("Bno") = m_RCount
                    pDSRow.Item("BNum") = m_RCount
                    pDSRow.Item("BBNo") = iX + m_RCount
                    ' If iX has fewer than four digits, Substring throws, and the outer Catch ends
                    ' the whole import.
                    pDSRow.Item("BBNo_A") = CInt(CStr(iX).Substring(0, 4))
                    pDSRow.Item("BBNo_B") = m_RCount
                    pDSRow.Item("Bbui") = ""

                    ' Column 10 decides the row type. "作業" rows take a multiplier from column 13,
                    ' and "部品" rows take a part text from the same column.
                    Select Case CStr(dt.Rows(k).Item(tanka))
                        Case "作業"

                            Try
                                imbZm = CStr(dt.Rows(k).Item(Knns))
                                ' Any stretch of text containing a character in U+FF61–U+FF9F is
                                ' rewritten by ReplaceCC.
                                imbZm = Regex.Replace(imbZm, ".*[\uff61-\uff9f].*", AddressOf ReplaceCC)
                                pDSRow.Item("BSBui") = imbZm

                            Catch ex As Exception
                                pDSRow.Item("BSBui") = DBNull.Value

                            End Try

                            Try
                                'SB Isu

                                su = CStr(dt.Rows(k).Item(isuu))

                                ' Dollar signs are removed so that CDbl can parse values such as
                                ' "$1.5".
                                su = su.Replace("$", "")

                                pDSRow.Item("BSisu") = CDbl(su)

                            Catch ex As Exception
                                pDSRow.Item("BSisu") = DBNull.Value

                            End Try

                        Case "部品"
                            Try
                                imbZm = CStr(dt.Rows(k).Item(Knns))
                                imbZm = Regex.Replace(imbZm, ".*[\uff61-\uff9f].*", AddressOf ReplaceCC)
                                pDSRow.Item("BSBui") = imbZm

                            Catch ex As Exception
                                pDSRow.Item("BSBui") = DBNull.Value

                            End Try

                            Try
                                pDSRow.Item("BuhinBG") = CStr(dt.Rows(k).Item(Buhinn))

                            Catch ex As Exception
                                pDSRow.Item("BuhinBG") = DBNull.Value

                            End Try

                    End Select

                    Try
                        pDSRow.Item("BSG") = CStr(dt.Rows(k).Item(tanka))         'SB
                    Catch ex As Exception
                        pDSRow.Item("BSG") = DBNull.Value

                    End Try

                    Try
                        pDSRow.Item("Btnka") = CInt(dt.Rows(k).Item(kKrow)) 'Tanka
                    Catch ex As Exception
                        pDSRow.Item("Btnka") = DBNull.Value

                    End Try

                    Try
                        Dim tankN As Integer = 0
                        Dim isu2 As Double = 0D
                        Dim Buhin_Nka As Long = 0L

                        ' If the quantity (column 14) is empty but the price (column 15) is
                        ' present, the quantity counts as 1. If both are empty, Bkosu is null and
                        ' matBuhin gets 0 and 0.
                        If dt.Rows(k).Item(sNm) Is DBNull.Value Then

                            If dt.Rows(k).Item(kKrow) Is DBNull.Value Then

                                pDSRow.Item("Bkosu") = DBNull.Value
                            Else
                                tankN = CInt(dt.Rows(k).Item(kKrow))
                                isu2 = 1
                                pDSRow.Item("Bkosu") = 1
                            End If
                        Else
                            Try
                                tankN = CInt(dt.Rows(k).Item(kKrow))
                                isu2 = CDbl(dt.Rows(k).Item(sNm))        'SB

                                pDSRow.Item("Bkosu") = CDbl(dt.Rows(k).Item(sNm))
                            Catch ex As Exception
                                pDSRow.Item("Bkosu") = DBNull.Value
                                tankN = 0
                                isu2 = 0D
                            End Try
                        End If

                        Buhin_Nka = matBuhin(tankN, isu2)
                        pDSRow.Item("Buhin") = Buhin_Nka

                    Catch ex As Exception
                        pDSRow.Item("Buhin") = DBNull.Value

                    End Try

                    Try
                        ' su is only filled for "作業" rows, so every other row ends with isuNum 0.
                        isuNum = CDbl(su)
                    Catch ex As Exception
                        isuNum = 0D

                    End Try

                    Try
                        _BuhinTnka = _kei.koutin(isuNum, tnka, g_Denpyo.fKeta, rRnd)

                        ' A zero or negative result from koutin is stored as null, never as a
                        ' number.
                        If _BuhinTnka <= 0 Then
                            pDSRow.Item("Bktin") = DBNull.Value
                            Exit Try
                        ElseIf _BuhinTnka > 0 Then
                            pDSRow.Item("Bktin") = _BuhinTnka
                        End If

                    Catch ex As Exception
                        pDSRow.Item("Bktin") = DBNull.Value

                    End Try

                    ' The row is added only after every field has been set. Any field failure is
                    ' caught above, so the row is still added with a null in that field.
                    DsBankin1.Tbl_BKN_SS.Rows.Add(pDSRow)

                Catch ex As Exception
                    ' An unexpected error stops the loop, but rows added before it stay in the
                    ' table.
                    MsgBox("インポート失敗")
                    Exit For
                End Try

            Next

            ' Sorting and clk run once, after all rows have been added.
            DtSort(g_Denpyo.BSort)
            clk()

            'Close objects
            conString = Nothing
            con = Nothing
            commText = Nothing
            da = Nothing
            dt = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Used as the MatchEvaluator for the katakana regex. StrConv with Narrow and Katakana turns
    ''' wide characters into narrow ones and hiragana into katakana, so the matched text comes back
    ''' in one consistent form.
    ''' </summary>
    Private Function ReplaceCC(ByVal m As Match) As String
        Dim StrVal As String = m.ToString
        StrVal = StrConv(StrVal, VbStrConv.Narrow Or VbStrConv.Katakana)
        Return StrVal
    End Function
#End Region

End Class
