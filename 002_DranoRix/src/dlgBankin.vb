''' <summary>
''' Works out a sheet-metal area from two typed dimensions and looks up the A, B and C rank prices
''' for it in a table that is loaded through frmMain's adapter when the dialog opens. Choosing a
''' rank turns its price into a labour charge using the rate and rounding settings in g_Denpyo. The
''' price, a rank caption and the charge are then written into the target frmSakusei before the
''' dialog closes. The Closed handler clears the dataset and disposes the dialog on every close.
''' </summary>
Public Class dlgBankin

    ''' <summary>
    ''' Takes whichever form is active when the dialog is constructed, cast to frmMain; Load needs
    ''' it for the oleDaBankinSisu adapter.
    ''' </summary>
    Private frmM As frmMain = Me.ActiveForm
    ''' <summary>
    ''' Replaced by the constructor that takes an frmSakusei. With the parameterless constructor,
    ''' results go to this fresh instance instead of a caller's form.
    ''' </summary>
    Private frmSS As frmSakusei = New frmSakusei

    Private mBankinsisu As Double = 0 '板金計算仮数格納用
    Private mBankin As String = Nothing '板金計算データ格納用
    Private mBankinKoutin As Long = 0   '板金計算公賃 

    Public Sub New()
        MyBase.New()

        'このメソッド呼び出しは、Windows フォーム デザイナでは必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Use this constructor so stBankinDat writes its results into the caller's frmSakusei.
    ''' </summary>
    Public Sub New(ByVal fSS As frmSakusei)
        MyBase.New()

        'このメソッド呼び出しは、Windows フォーム デザイナでは必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加してください。
        frmSS = fSS
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub dlgBankin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'DataSet の消去
        With frmM
            Dim DB As frmMain = frmM
            ' Fill appends rows, so clearing first keeps rows from an earlier load from being
            ' duplicated.
            DsBankinsisu1.Clear()
            DB.oleDaBankinSisu.Fill(DsBankinsisu1)
            DB = Nothing
        End With
    End Sub

    Private Sub btnKakezan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKakezan.Click
        Dim iMenseki As Integer = 0
        Dim dMenseki As Double
        Dim iTate, iYoko As Integer
        iTate = 0
        iYoko = 0
        dMenseki = 0
        ' An empty box leaves its dimension at 0. The KeyPress handlers only let digits be typed.
        If txtTate.Text <> Nothing Then iTate = CInt(txtTate.Text)
        If txtYoko.Text <> Nothing Then iYoko = CInt(txtYoko.Text)
        ' For example, 25 by 30 gives 750 / 100 = 7.5, which rounds to 8. Math.Round rounds halves
        ' to even, so 25 by 10 gives 2.5, which rounds to 2.
        dMenseki = (iTate * iYoko) / 100
        ' A tiny area such as 5 by 10 = 0.5 becomes 1, so any positive area shows at least 1.
        If dMenseki > 0 And dMenseki <= 1 Then dMenseki = 1
        iMenseki = CInt(Math.Round(dMenseki, 0))

        ' Zero means a dimension is empty or zero. Clearing the labels fires their TextChanged
        ' handlers, which disable the rank buttons.
        If iMenseki = 0 Then
            lblMenseki.Text = Nothing
            lblA.Text = Nothing
            lblB.Text = Nothing
            lblC.Text = Nothing
        Else
            lblMenseki.Text = iMenseki.ToString

        End If
        '板金仕様材
        If lblMenseki.Text = Nothing Then Exit Sub
        filBankinSisu(iMenseki)

    End Sub
    Private Sub filBankinSisu(ByVal menseki As Integer)
        If menseki = 0 Then Exit Sub
        ' Areas above 40 use the row for 40, so 55 is priced as 40.
        If menseki > 40 Then menseki = 40
        Dim dAlank As Double = 0
        Dim dBlank As Double = 0
        Dim dCalnk As Double = 0
        Dim darBD As DataRow()

        ' The matching rows are expected to hold the rank letter in column 2 and the price in
        ' column 3.
        darBD = DsBankinsisu1.M_BankinSisu.Select("Area=" & menseki)

        Dim iCount As Integer
        '面積からAランクの単価を得る
        For iCount = 0 To 2
            ' Each loop checks the first three matching rows for one rank letter. A rank that is
            ' not found stays 0 and still shows as a number.
            If CStr(darBD(iCount)(2)) = "A" Then dAlank = CDbl(darBD(iCount)(3)) : Exit For
        Next
        For iCount = 0 To 2
            If CStr(darBD(iCount)(2)) = "B" Then dBlank = CDbl(darBD(iCount)(3)) : Exit For
        Next
        For iCount = 0 To 2
            If CStr(darBD(iCount)(2)) = "C" Then dCalnk = CDbl(darBD(iCount)(3)) : Exit For
        Next
        ' These strings are parsed back with CDbl when a rank button is pressed.
        lblA.Text = dAlank.ToString("F")
        lblB.Text = dBlank.ToString("F")
        lblC.Text = dCalnk.ToString("F")
        Array.Clear(darBD, 0, darBD.Length)
        darBD = Nothing

    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        Me.Close()
    End Sub

    Private Sub dlgBankin_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        DsBankinsisu1.Clear()
        Me.Dispose()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mBankin = Nothing
        If lblA.Text = Nothing Then
            mBankinsisu = 0
        Else
            mBankinsisu = CDbl(lblA.Text)
        End If
        mBankin = lblMenseki.Text & " d㎡　( A )"
        stBankinDat()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as Button1, for rank B.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        mBankin = Nothing
        If lblB.Text = Nothing Then
            mBankinsisu = 0
        Else
            mBankinsisu = CDbl(lblB.Text)
        End If
        mBankin = lblMenseki.Text & " d㎡　( B )"
        stBankinDat()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same as Button1, for rank C.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        mBankin = Nothing
        If lblC.Text = Nothing Then
            mBankinsisu = 0
        Else
            mBankinsisu = CDbl(lblC.Text)
        End If
        mBankin = lblMenseki.Text & " d㎡　( C )"
        stBankinDat()
        Me.Close()
    End Sub
    Private Sub stBankinDat() '板金計算公賃をフォーカス先に納品

        ' The charge comes from GoukeiKeisan.koutin, fed the chosen price and the RRate, fKeta and
        ' fRound values from g_Denpyo.
        If IsNumeric(mBankinsisu) Then
            Dim gk As New classCalculation.GoukeiKeisan
            Dim c As Integer = g_Denpyo.RRate
            Dim d As Short = g_Denpyo.fRound
            mBankinKoutin = gk.koutin(mBankinsisu, c, g_Denpyo.fKeta, d)
            gk = Nothing
        End If

        frmSS.MylblBankinsisu = mBankinsisu.ToString("F")
        frmSS.MylblBankinsisuRank = mBankin
        ' The "#,###" format gives 12345 as "12,345" and gives a zero charge as an empty string.
        frmSS.MylblBankinsisuKoutin = mBankinKoutin.ToString("#,###")
    End Sub

    Private Sub txtTate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTate.KeyPress
        ' Every non-digit is rejected first. Backspace and Enter are then let through again, and
        ' Enter also sends Tab to move focus.
        If e.KeyChar < "0" Or e.KeyChar > "9" Then e.Handled = True
        If e.KeyChar = vbBack Then e.Handled = False
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = False
            SendKeys.Send(vbTab)
        End If

    End Sub

    ''' <summary>
    ''' Same filtering as txtTate.
    ''' </summary>
    Private Sub txtYoko_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYoko.KeyPress
        If e.KeyChar < "0" Or e.KeyChar > "9" Then e.Handled = True
        If e.KeyChar = vbBack Then e.Handled = False
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = False
            SendKeys.Send(vbTab)
        End If

    End Sub

    ''' <summary>
    ''' A rank button is enabled only while its price label has text.
    ''' </summary>
    Private Sub lblA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA.TextChanged
        If lblA.Text = Nothing Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub lblB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblB.TextChanged
        If lblB.Text = Nothing Then
            Button2.Enabled = False
        Else
            Button2.Enabled = True
        End If

    End Sub

    Private Sub lblC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblC.TextChanged
        If lblC.Text = Nothing Then
            Button3.Enabled = False
        Else
            Button3.Enabled = True
        End If
    End Sub

    Private Sub txtTate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTate.TextChanged

    End Sub
End Class
