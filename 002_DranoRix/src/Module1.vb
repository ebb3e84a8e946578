Option Strict Off
Option Explicit On

''' <summary>
''' Process-wide state shared by the forms. Each g_ structure holds exactly one current customer,
''' estimate, paint calculation and print setting, so loading another estimate overwrites the
''' previous values in place.
''' </summary>
Module Module1

#Region "顧客・車両情報"
    ''' <summary>
    ''' KokyakuT is a structure and therefore a value type. Assigning g_Kokyaku to a local copies
    ''' every field, and edits to that copy do not reach the global until it is assigned back.
    ''' </summary>
    Public Structure KokyakuT
        Dim KNo As Integer          '顧客番号
        Dim Kubun As Boolean        '個人・会社区分
        Dim Name As String          '氏名
        Dim Keisyo As String        '敬称
        Dim Post As String
        Dim Jyusyo1 As String
        Dim Jyusyo2 As String
        Dim TEL As String
        Dim FAX As String
        Dim CLL As String
        Dim KName As String         '会社名
        Dim KPost As String
        Dim KJyusyo1 As String
        Dim KJyusyo2 As String
        Dim KTEL As String
        Dim KFAX As String
        Dim KCELL As String
        Dim Memo As String
        Dim SNo As Integer          '車両番号
        Dim Syonendo As String      '初年度登録
        Dim Katasiki As String      '型式
        Dim SyataiNo As String      '車台番号
        Dim Meka As String          'メーカー
        Dim Syamei As String        '車名
        Dim Touroku As String       '登録番号
        Dim Eg As String            'エンジン型式
        Dim Kg As Double            '車両重量
        Dim KataSitei As String     '型式指定番号
        Dim Ruibetu As String       '類別区分番号
        ''' <summary>
        ''' Until a value is assigned, YukoDay and NyuDay hold Date's default value, Date.MinValue.
        ''' </summary>
        Dim YukoDay As Date         '有効期限
        Dim IroNo As String         'カラーNo.
        Dim IroSyurui As String     '塗装種類
        Dim IroID As String         '塗装種類ID
        Dim Koukinou As String      '高機能塗装
        Dim Km As Double            '走行距離
        Dim Bikou As String         '備考
        Dim NyuDay As Date          '入庫日
        Dim dat_Maka As String      '部品データ（メーカーファイル名）
        Dim sD_Maka As String
        Dim dat_Syasyu As String    '部品データ（車種テーブル名）
        Dim sD_Syasyu As String
        Dim sD_Syaryou As String
        Dim sD_SyaryouID As String
    End Structure
    Public g_Kokyaku As KokyakuT
#End Region

#Region "伝票（見積）情報"
    ''' <summary>
    ''' All money fields here are Integer, so a total above Integer.MaxValue (about 2.1 billion)
    ''' throws on assignment. HkazeiT amounts are Long and must be narrowed with CInt before they
    ''' reach HZSum.
    ''' </summary>
    Public Structure DenpyoT
        Dim DNo As String           '見積番号
        Dim HDai As String          '表題
        Dim HDaiBun As String       '表題文
        Dim SDay As Date            '作成日
        Dim DMemo As String         'メモ
        Dim RRate As Integer        '工賃レート
        Dim PRate As Integer        '塗装レート
        Dim fKeta As Short          '端数処理の桁（0:1の位 1:10の位 2:100の位）
        Dim fRound As Short         '端数処理（0:四捨五入 1:切り上げ 2:切り捨て）
        Dim KSSum As Integer        '工賃合計
        Dim BSSum As Integer        '部品合計
        Dim PaintSum As Integer     '塗装工賃
        Dim PaintZairyo As Integer  '塗装材料
        Dim PaintBump As Integer    'バンパー塗装
        Dim PaintGSum As Integer    '塗装合計
        Dim SSum As Integer         '小計
        Dim KNebiki As Integer      '値引き額
        Dim KNebikiritu As Integer  '値引き率
        Dim NebikiGSum As Integer   '値引き後小計
        Dim SZei As Integer         '消費税率（％）
        Dim SZeiGaku As Integer     '消費税額
        Dim ZKomiSum As Integer     '税込み合計
        Dim HZSum As Integer        '非課税合計
        Dim Sum As Integer          '合計
        Dim Azukari As Integer      '預かり金
        Dim GSum As Integer         '総合計
        Dim PSort As Boolean
        Dim BSort As Boolean        '作業の並び順
    End Structure
    ''' <summary>
    ''' A single global estimate. The totals stored in it stay as last written until some code
    ''' assigns them again.
    ''' </summary>
    Public g_Denpyo As DenpyoT

    '値引き
    Public Structure NebikiT
        ''' <summary>
        ''' Each of the three areas (paint, labour, parts) has a rate field and an amount field side
        ''' by side.
        ''' </summary>
        Dim Paint_NebikiRitu As Integer
        Dim Paint_NebikiGaku As Integer
        Dim Kotin_NebikiRitu As Integer
        Dim Kotin_NebikiGaku As Integer
        Dim Buhin_NebikiRitu As Integer
        Dim Buhin_NebikiGaku As Integer
    End Structure
    Public g_Nebiki As NebikiT

    '非課税項目（８項目）
    Public Structure HkazeiT
        Dim HZKomoku As String
        Dim HZKingaku As Long
    End Structure
    ''' <summary>
    ''' The bound 7 declares eight elements, 0 to 7. dlgHZei maps them in the same order to tbl_HKZ
    ''' rows HKNo 1 to 8 and to its eight combo and text-box pairs.
    ''' </summary>
    Public g_Hkazei(7) As HkazeiT

    '費用項目の合計
    Public g_HiyouSum As Long
#End Region

#Region "塗装情報"
    Public Structure PaintKsT
        Dim PKNo As String
        Dim Syasyu As Integer
        Dim SyasyuID As String
        Dim Toryou As String
        Dim Kiso_KS As Double
        Dim Kiso_Maisu As Integer
        Dim Teiinpei_KS As Double
        Dim KS_2S As Double
        Dim Syurui_2T As String
        Dim Mai_2T As Integer
        Dim FS_2T As Double
        Dim DSS_Maisu As Integer
        Dim DSS_FS As Double
        Dim BStrp_Maisu As Integer
        Dim BStrp_FS As Double
        Dim Bsring_Mai As Integer
        Dim Bsring_FS As Double
        Dim Bwax_Maisu As Integer
        Dim Bwax_FS As Double
        Dim Both_Bln As Boolean
        Dim Both_FS As Double
        Dim FS_Ssum As Double
        Dim KK_Ssum As Integer
        Dim Pint_Kotin_Ssum As Integer
        Dim Pint_Kotin_Sum As Integer
        Dim Pint_Zairyo_Sum As Integer
        Dim Paint_Sum As Integer
    End Structure
    Public g_PaintKs As PaintKsT

    ''' <summary>
    ''' Front and rear bumpers use matching sets of fields. A separate block holds the colour-match
    ''' values.
    ''' </summary>
    Public Structure BampaPaintT
        Dim BDNo As String
        Dim FrBampaSyuri As String
        Dim FrBampaKeijyou As Short
        Dim FrBampaColor As Short
        Dim FrBampaSibori As Short
        Dim FrBampaSisu As Double
        Dim FrBampaKoutin As Long
        Dim RrBampaSyuri As String
        Dim RrBampaKeijyou As Short
        Dim RrBampaColor As Short
        Dim RrBampaSibori As Short
        Dim RrBampaSisu As Double
        Dim RrBampaKoutin As Long
        Dim BanpaTantai As Boolean
        Dim BampaBetuChyousyoku As Boolean
        Dim BetuChyousyoku_SinsyaHappyo As Boolean
        Dim BetuChosyoku_Color As String
        Dim BetuChosyoku_ColorIdx As Short
        Dim BetuChyousyoku_Sisu As Double
        Dim BetuChyousyoku_Koutin As Long
        Dim BampaSisu_Sum As Double
        Dim BampaKoutin_Sum As Long
    End Structure
    Public g_BampaPaint As BampaPaintT

    ''' <summary>
    ''' These two indexes start at 0 and 50 when the module initialises and keep those values until
    ''' some form assigns them.
    ''' </summary>
    Public g_TeiinpeiIdx As Integer = 0
    Public g_2SoridIdx As Integer = 50
#End Region

#Region "印刷指示"
    Public Structure PrintT
        Dim PrintTyouhyou As Integer    '1:見積帳票 2:塗装明細書
        Dim PrintBank As Boolean
        Dim PrintKaisyaNull As Boolean
        Dim PrintGyouOkuri As Boolean
        Dim PrintSisu As Boolean
        Dim PrintFont As String
        Dim PrintPattern As String
    End Structure
    Public g_Print As PrintT
    ''' <summary>
    ''' Because it is a module-level value, changing it affects every estimate printed later in the
    ''' same run.
    ''' </summary>
    Public c_color As System.Drawing.Color = System.Drawing.Color.Black '見積書の罫線・文字の色
    Public flgL As Boolean = False                                      '見積書の見出しの配置
#End Region

#Region "ファイル"
    ''' <summary>
    ''' g_nw_FN and g_cp_FN begin with a backslash. Joining one to a folder path therefore needs
    ''' that path to have no trailing separator, giving folder plus \FilDN\NewFile.mdb.
    ''' </summary>
    Public m_strAppPath As String                       'アプリケーションのフォルダー
    Public g_nw_FN As String = "\FilDN\NewFile.mdb"     '新規見積の雛形
    Public g_cp_FN As String = "\FilDN\CP_NewFile.mdb"  '作業中の見積
    Public m_blnNew As Boolean                          '未保存の新規見積
    Public g_flgFile As Boolean                         'frmFile True:保存 False:開く
    Public g_flgNameSaveFile As Boolean                 '名前を付けて保存
    Public g_glnFileEdit As Boolean
    Public g_blnFileOn As Boolean
    Public g_OPEN_FileName As String
    Public g_OPEN_FileAdress As String
    Public g_FileNameIndex As Integer
    ''' <summary>
    ''' g_InDay and g_OutDay hold Date.MinValue until a form assigns them.
    ''' </summary>
    Public g_InDay As Date                              '入庫日
    Public g_OutDay As Date                             '出庫日
#End Region

#Region "画面間の受け渡し"
    ''' <summary>
    ''' A single shared flag: each dialog that sets it overwrites the previous dialog's result, so
    ''' the opener must read it right after its dialog closes.
    ''' </summary>
    Public g_flg As Boolean             'ダイアログの取り消し
    Public g_flgSet As Boolean
    ''' <summary>
    ''' Nothing until some form assigns an array, so reading an element before then throws.
    ''' </summary>
    Public g_arr1() As String           '選択ダイアログの一覧
    Public g_SetKenmei As String        '郵便番号検索の県名
    Public g_flgTDFKen As Short         '住所に県名を付ける
    Public g_flgZipText As Short        '1:個人住所 2:会社住所
#End Region

    '*** 日付を yyyy/MM/dd の文字列に ***
    Public Function g_DFormat(ByVal s As String) As String
        ' The / in the pattern is the current culture's date separator, so the output follows the
        ' system locale. Text that IsDate rejects is returned exactly as given.
        If IsDate(s) Then
            Return Format(CDate(s), "yyyy/MM/dd")
        End If
        Return s
    End Function

    '*** 数値を３桁区切りの文字列に ***
    Public Function g_Keta(ByVal s As String) As String
        ' Fractions are rounded by the #,##0 pattern: 1234.6 gives "1,235" and 1234567 gives
        ' "1,234,567". Text that IsNumeric rejects is returned unchanged.
        If IsNumeric(s) Then
            Return Format(CDbl(s), "#,##0")
        End If
        Return s
    End Function

End Module
