' Works out a sales total: the subtotal less the discount, consumption tax on the discounted
' amount, the tax-included amount, then that plus the non-taxable amount minus the deposit.
' Callers set the inputs through the write-only properties and then read the results in order:
' Nebikigo, Syouhizei, Zeikomi, Sougoukei. Each getter stores its result in a field that the next
' getter reads instead of recomputing it, so reading out of order uses stale or zero values. The
' default koutin property stands apart from this chain, and it shares only the dRound rounding
' helper.
Namespace Global.classCalculation
Public Class GoukeiKeisan
    '変数
    Dim m_Syoukei As Long = 0   '小計
    Dim m_Nebiki As Long = 0   '値引き額
    Dim m_NebikiGo As Long = 0   '値引き後小計
    Dim m_Zeiritu As Double = 0    '消費税率
    Dim m_SyouhiZ As Long = 0   '消費税額
    Dim m_Zeikomi As Long = 0   '税込み金額
    Dim m_Hikazei As Long = 0   '非課税
    Dim m_Azukari As Long = 0   '預かり金
    Dim m_SouSum As Long = 0   '総合計
    ''' <summary>
    ''' Holds the unrounded tax from the last Syouhizei read.
    ''' </summary>
    Protected Friend m_xx As Double = 0     '計算用の内部変数
    Protected m_kotin As Long = 0     '計算用の内部変数

    '計算結果の取り出し：金種
    Default Public ReadOnly Property koutin(ByVal Sisu As Double, ByVal rate As Long, ByVal flgKeta As Short, ByVal flgRound As Short) As Long
        Get
            Dim kk As Short

            Select Case flgKeta
                Case 0  '1の位
                    kk = 0
                Case 1  '10
                    kk = -1
                Case 2  '100
                    kk = -2
            End Select

            '計算式
            ' kk is a negative power of ten. For example, 1.5 × 4350 = 6525, and flgKeta 1 with
            ' half-up rounding gives 6530. Any other flgKeta leaves kk at 0.
            m_kotin = CLng(dRound(CDec(Sisu) * rate, kk, flgRound))

            Return m_kotin
        End Get

    End Property

    '計算結果の取り出し：値引き後小計
    Public ReadOnly Property Nebikigo() As Long
        Get
            ' This getter is the only place m_NebikiGo is set, so Syouhizei and Zeikomi work from
            ' 0 until it has been read.
            m_NebikiGo = m_Syoukei - m_Nebiki       ' 値引き後小計 = 小計 - 値引き金額
            Return m_NebikiGo
        End Get
    End Property

    '計算結果の取り出し：消費税額
    Public ReadOnly Property Syouhizei(ByVal flgKeta As Short, ByVal flgRound As Short) As Long
        Get
            ' flgKeta goes straight to dRound as the exponent, so 0 rounds to whole units; 1234 at
            ' a rate of 0.1 gives 123.4, which becomes 123 when rounded half-up and 124 when
            ' rounded up.
            m_xx = m_NebikiGo * CDec(m_Zeiritu)     ' 値引き後小計 * 消費税率
            m_SyouhiZ = CLng(dRound(m_xx, flgKeta, flgRound))   ' 消費税額
            Return m_SyouhiZ
        End Get
    End Property

    '計算結果の取り出し：税込み金額
    Public ReadOnly Property Zeikomi() As Long
        Get
            m_Zeikomi = m_NebikiGo + m_SyouhiZ  ' 値引き後小計 + 消費税額
            Return m_Zeikomi
        End Get
    End Property

    '計算結果の取り出し：総合計
    Public ReadOnly Property Sougoukei() As Long
        Get
            ' This uses the cached m_Zeikomi, so Zeikomi must be read first; 1357 + 200 − 2000
            ' gives −443.
            m_SouSum = m_Zeikomi + m_Hikazei - m_Azukari    ' 税込み金額 + 非課税 - 預かり金
            Return m_SouSum
        End Get
    End Property

    '値の設定項目
    Public WriteOnly Property Syoukei() As Long             '小計（書き込み専用）
        Set(ByVal Value As Long)
            m_Syoukei = Value
        End Set
    End Property

    Public WriteOnly Property NebikiGaku() As Long             '値引き金額（書き込み専用）
        Set(ByVal Value As Long)
            m_Nebiki = Value
        End Set
    End Property

    Public WriteOnly Property SyouhiZeiritu() As Double             '消費税率（書き込み専用）
        Set(ByVal Value As Double)
            m_Zeiritu = Value
        End Set
    End Property

    Public WriteOnly Property HKZ() As Long             '非課税（書き込み専用）
        Set(ByVal Value As Long)
            m_Hikazei = Value
        End Set
    End Property

    Public WriteOnly Property Azukari() As Long             '預かり（書き込み専用）
        Set(ByVal Value As Long)
            m_Azukari = Value
        End Set
    End Property

    '共通メソッド
    '端数処理（IKは桁数、RdはROUNDの設定ｂ）
    Private Shared Function dRound(ByVal dN As Double, ByVal iK As Integer, _
         ByVal rd As Short) As Double
        ' j moves the digit being kept into the units place; with iK −2, j is 0.01, so 12345
        ' becomes 123.45, which is rounded to 123 and scaled back to 12300.
        Dim j As Double = Math.Pow(10, iK)

        Select Case rd
            Case 0  '四捨五入
                ' The sign branches mirror each other, so each mode acts on the magnitude: half-up
                ' turns −2.5 into −3, rounding up turns −2.1 into −3, and truncation turns −2.9
                ' into −2.
                If dN > 0 Then
                    dRound = Math.Floor(dN * j + 0.5) / j
                Else
                    dRound = Math.Ceiling(dN * j - 0.5) / j
                End If
            Case 1  '切り上げ
                If dN > 0 Then
                    dRound = Math.Ceiling(dN * j) / j
                Else
                    dRound = Math.Floor(dN * j) / j
                End If
            Case 2  '切り捨て
                If dN > 0 Then
                    dRound = Math.Floor(dN * j) / j
                Else
                    dRound = Math.Ceiling(dN * j) / j
                End If

        End Select
    End Function
End Class
End Namespace
