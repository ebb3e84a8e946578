' Shows a dialog listing the first seven rows of NaibanPaintDB, filled through the main form's
' oleDaNaibanPaint adapter, and lets the user pick one by clicking its button. Load fills the
' dataset, and showNaibanPaintData copies each row's Bui, Naiyo, Memo and the column chosen by
' g_Kokyaku.sD_Syasyu into a pair of labels and a button. A button click clears the caller form's
' detail fields through PMCler and writes a fixed number, the row's label text and the button's
' value into frmPM. It then has KoutinKeisan compute an amount from the rates in g_Denpyo and
' closes the dialog. Closing clears and disposes the dataset and the dialog.
Option Strict On
Option Explicit On


Public Class dlgNaiban

    ''' <summary>
    ''' Taken once when the dialog is built, so frmMain must be the active form at that moment; if
    ''' another form type is active, the CType cast throws.
    ''' </summary>
    Private frmM As frmMain = CType(System.Windows.Forms.Form.ActiveForm, frmMain)
    Dim PaintRate As Integer = g_Denpyo.PRate

#Region "Bypassコンストラクタ"
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Field initializers run before this body, so frmPM first holds a new frmPaintMain and is then
    ''' replaced by the caller's form. With the parameterless constructor, that fresh instance stays
    ''' and receives every value the buttons write.
    ''' </summary>
    Sub New(ByVal fPM As frmPaintMain)

        InitializeComponent()
        frmPM = fPM ' 呼び出し元 Formのデータ

    End Sub

#End Region

    '呼び元のフォームデータ
    Private frmPM As New frmPaintMain

    Private Sub dlgNaiban_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing first keeps rows from an earlier fill from mixing with the newly loaded ones.
        DsNaibanPaint1.Clear()
        frmM.oleDaNaibanPaint.Fill(DsNaibanPaint1)
        ' The title ends with the customer's sD_Syasyu, the same value that picks the price column
        ' in showNaibanPaintData.
        Me.Text = Me.Text & " - " & g_Kokyaku.sD_Syasyu

        Call Me.showNaibanPaintData()

    End Sub

    ''' <summary>
    ''' Reads rows 0 to 6 by position, so NaibanPaintDB must hold at least seven rows or Rows(i)
    ''' throws, and the adapter's row order decides which row each button stands for. Row 0 feeds
    ''' Label1, Label3 and btn1, row 1 feeds lbl4, lbl6 and btn2, and so on up to row 6 with lbl19,
    ''' lbl21 and btn7.
    ''' </summary>
    Private Sub showNaibanPaintData()

        Dim mySyasyu As String = Nothing
        Dim i As Integer = 0

        ' Only the exact string 軽自動車 selects the Keijidousya column; any other value, including
        ' Nothing, selects Jyouyou.
        If g_Kokyaku.sD_Syasyu = "軽自動車" Then
            mySyasyu = "Keijidousya"
        Else
            mySyasyu = "Jyouyou"
        End If

        i = 0
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            Label1.Text = Nothing
        Else
            Label1.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        ' Naiyo is appended after a space, so Bui A and Naiyo B give "A B"; when Bui is null and
        ' Naiyo is not, the label starts with the space.
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            Label1.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            Label3.Text = Nothing
        Else
            Label3.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        ' A null value shows as "0", which the matching click handler then parses as 0.
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn1.Text = "0"
        Else
            btn1.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 1
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl4.Text = Nothing
        Else
            lbl4.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl4.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl6.Text = Nothing
        Else
            lbl6.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn2.Text = "0"
        Else
            btn2.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 2
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl7.Text = Nothing
        Else
            lbl7.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl7.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl9.Text = Nothing
        Else
            lbl9.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn3.Text = "0"
        Else
            btn3.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 3
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl10.Text = Nothing
        Else
            lbl10.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl10.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl12.Text = Nothing
        Else
            lbl12.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn4.Text = "0"
        Else
            btn4.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 4
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl13.Text = Nothing
        Else
            lbl13.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl13.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl15.Text = Nothing
        Else
            lbl15.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn5.Text = "0"
        Else
            btn5.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 5
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl16.Text = Nothing
        Else
            lbl16.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl16.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl18.Text = Nothing
        Else
            lbl18.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn6.Text = "0"
        Else
            btn6.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

        i = 6
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui") Is DBNull.Value Then
            lbl19.Text = Nothing
        Else
            lbl19.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Bui"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo") IsNot DBNull.Value Then
            lbl19.Text += " " & CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Naiyo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo") Is DBNull.Value Then
            lbl21.Text = Nothing
        Else
            lbl21.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item("Memo"))
        End If
        If DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu) Is DBNull.Value Then
            btn7.Text = "0"
        Else
            btn7.Text = CStr(DsNaibanPaint1.NaibanPaintDB.Rows(i).Item(mySyasyu))
        End If

    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        'ロジック
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the Me.Close at the end of each button handler, so the
    ''' dataset and the dialog are released however the user leaves.
    ''' </summary>
    Private Sub dlgNaiban_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        'ロジック
        DsNaibanPaint1.Clear()
        DsNaibanPaint1.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Must run before the handlers set new values, because MytxtBuhinName is then extended with
    ''' +=; without the reset, the previous name would stay in front of the new one. MytxtPKotin is
    ''' not reset here and is set only in KoutinKeisan.
    ''' </summary>
    Private Sub PMCler()
        '見積明細を初期化するおまじない
        frmPM.MylblPBNo = Nothing
        frmPM.MytxtBuhinName = Nothing
        frmPM.MytxtPSisu = Nothing
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click

        ' Each button writes its own fixed number as MylblPBNo, from 20000010 here up to 20000070
        ' for btn7.
        Dim myPBNo As String = "20000010"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        ' After PMCler this leaves MytxtBuhinName equal to the label text, that is Bui plus any
        ' Naiyo.
        frmPM.MytxtBuhinName += Label1.Text
        ' In VB an empty Text compares equal to Nothing, so an empty button leaves sisu at 0; any
        ' other non-numeric text makes CDbl throw.
        If btn1.Text <> Nothing Then
            sisu = CDbl(btn1.Text)
        End If
        ' The F format gives fixed point with the culture's default number of decimals, so 1.5
        ' becomes "1.50" where that default is two.
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click

        Dim myPBNo As String = "20000020"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl4.Text
        If btn2.Text <> Nothing Then
            sisu = CDbl(btn2.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub


    ''' <summary>
    ''' Same steps as btn1_Click, using row 2's label lbl7 and button btn3.
    ''' </summary>
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click

        Dim myPBNo As String = "20000030"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl7.Text
        If btn3.Text <> Nothing Then
            sisu = CDbl(btn3.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click

        Dim myPBNo As String = "20000040"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl10.Text
        If btn4.Text <> Nothing Then
            sisu = CDbl(btn4.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub


    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click

        Dim myPBNo As String = "20000050"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl13.Text
        If btn5.Text <> Nothing Then
            sisu = CDbl(btn5.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click

        Dim myPBNo As String = "20000060"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl16.Text
        If btn6.Text <> Nothing Then
            sisu = CDbl(btn6.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub
    ''' <summary>
    ''' Same steps as btn1_Click, using row 6's label lbl19 and button btn7.
    ''' </summary>
    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click

        Dim myPBNo As String = "20000070"
        Dim sisu As Double = 0

        Call Me.PMCler()
        frmPM.MylblPBNo = myPBNo
        frmPM.MytxtBuhinName += lbl19.Text
        If btn7.Text <> Nothing Then
            sisu = CDbl(btn7.Text)
        End If
        frmPM.MytxtPSisu = sisu.ToString("F")
        Call KoutinKeisan(sisu)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Passes sisu with g_Denpyo's PRate, fKeta and fRound to GoukeiKeisan.koutin and shows the
    ''' Long result in frmPM.MytxtPKotin.
    ''' </summary>
    Private Sub KoutinKeisan(ByVal sisu As Double)

        Dim Kotin As Long
        Dim kei As New classCalculation.GoukeiKeisan

        If IsNumeric(sisu) Then
            Kotin = kei.koutin(sisu, g_Denpyo.PRate, g_Denpyo.fKeta, g_Denpyo.fRound)
            ' The #,### format adds group separators, so 12345 shows as 12,345, while a result of
            ' 0 shows as an empty string because # prints no zero.
            frmPM.MytxtPKotin = Kotin.ToString("#,###")
        End If
        kei = Nothing

    End Sub
End Class
