' Shows a print preview of one of two Crystal Reports documents, chosen by g_Print.PrintTyouhyou.
' On load the form takes the named mutex "frmMitsumori", fills its typed datasets through the data
' adapters of the main form, and then calls one builder: setPrintMitsumori for value 1 or
' setPaintPrint for value 2. Each builder binds a dataset to a new report, writes values into
' formula fields as quoted string literals, shows or hides objects from global print settings, and
' hands the report to the crpMitsumoriVew viewer. On close the report is detached, closed and
' disposed, and the mutex is released so another preview can open.
Option Strict On
Option Explicit On 
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmMPrev
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Captured when the form is constructed, so a frmMain must be the active form at that moment.
	''' Every adapter used in Load comes from this reference.
	''' </summary>
	Dim frmM As frmMain = CType(System.Windows.Forms.Form.ActiveForm, DranoRix.frmMain)
	''' <summary>
	''' Set only after WaitOne succeeds, so it is non-Nothing exactly when this instance owns the
	''' mutex, and the Closed handler releases it only in that case.
	''' </summary>
	Private m_Mutex As Mutex

    Private Sub frmPrev_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim flgBool As Boolean = True
        Dim Mutex As Mutex
        ' WaitOne(0) does not block. It returns False when another thread or process holds the
        ' named mutex, and then this handle is closed and the form closes itself without building
        ' a report.
        Mutex = New Mutex(False, "frmMitsumori")
        If Mutex.WaitOne(0, False) = False Then
            Mutex.Close()
            ' m_Mutex is still Nothing at this point, so no release is attempted for a mutex this
            ' form never owned.
            Me.Close()
            Exit Sub
        End If
        m_Mutex = Mutex

        Me.Cursor = Cursors.WaitCursor

        ' Inverts whatever ControlBox value the designer set, rather than forcing a fixed value.
        Me.ControlBox = Not (Me.ControlBox)

        ' Only 1 and 2 are handled. Any other value loads nothing and leaves the viewer empty and
        ' the title unchanged.
        Select Case g_Print.PrintTyouhyou

            Case 1  '見積帳票

                ' Each dataset is cleared before its Fill because Fill adds rows to whatever is
                ' already there. A load error is shown in a message box, and building continues
                ' with whatever rows did load.
                Try
                    '見積帳票へ必要なデータの読込み'========================================================
                    DsJJyohou1.Clear()
                    Me.frmM.OleDaMJisya.Fill(Me.DsJJyohou1)                     'Ds-自社情報

                    DsHKZ1.Clear()
                    Me.frmM.OleDaHKZ.Fill(Me.DsHKZ1)                            'Ds-保険金情報

                    DsHiyouDP1.Clear()
                    Me.frmM.oleDaHiyouDP.Fill(Me.DsHiyouDP1)                    'Ds-費用情報

                    ' Both adapters fill DsPrintM1, the report's data source. The False branch
                    ' names the target table "DP" explicitly, and the True branch relies on
                    ' OleDaPrintM2's own table mapping.
                    Select Case g_Denpyo.BSort

                        Case False
                            DsPrintM1.Clear()
                            Me.frmM.OleDaPrintM.Fill(Me.DsPrintM1, "DP")
                        Case True
                            DsPrintM1.Clear()
                            Me.frmM.OleDaPrintM2.Fill(Me.DsPrintM1)
                    End Select
                    Me.Text = "見積帳票プレビュー"
                Catch oExcept As Exception
                    MsgBox(oExcept.Message)
                End Try


                ' Runs even if loading failed. setPrintMitsumori reads row 0 of Jisya_Jyouhou
                ' outside any Try, so that table needs at least one row.
                Call setPrintMitsumori()


            ' The painting statement needs only the company data and DsPrintP1, and it reads every
            ' value from row 0 of the DP table.
            Case 2  '塗装明細書

                Try
                    '塗装明細書へ必要なデータの読込み'==================================================
                    DsJJyohou1.Clear()
                    Me.frmM.OleDaMJisya.Fill(Me.DsJJyohou1)                     'Ds-自社情報

                    DsPrintP1.Clear()
                    Me.frmM.oleDaPrintP.Fill(Me.DsPrintP1)                      'Ds-塗装明細書へプリントデータの読込み

                    Me.Text = "塗装明細書プレビュー"
                Catch oExcept As Exception
                    MsgBox(oExcept.Message)
                End Try

                Call setPaintPrint()

        End Select

        Me.Cursor = Cursors.Default

    End Sub

#Region "見積帳票プレビュー"
    ''' <summary>
    ''' Builds an rptPrintM1 report in a fixed order. It first recolours fields, lines and boxes
    ''' with c_color, and uses flgL to decide whether Field5, Field119 and Line6 show. It then binds
    ''' DsPrintM1 and fills the company, bank, expense and insurance formulas. Finally it applies
    ''' the print flags and section heights and passes the report to the viewer.
    ''' </summary>
    Private Sub setPrintMitsumori()

        Dim flgBool As Boolean = True

        Dim rptDoc As New rptPrintM1
        Dim rcFm As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition
        Dim lnObj1 As CrystalDecisions.CrystalReports.Engine.LineObject
        Dim lgfield As CrystalDecisions.CrystalReports.Engine.FieldObject
        Dim boxObj As BoxObject
        Dim stDP As String = Nothing
        Dim stDPKokaiKakaku As Integer = 0
        Dim KakakuField As String = Nothing
        Dim moji As String = Nothing
        Dim lngTop As Integer = 60
        Dim lngWidth As Long

        '保険/自己負担'===========================================================================

        Dim c As Color  'Boxの色を指定する
        ' This one colour is applied to every recoloured field, line and box below.
        c = c_color

        '上段'
        For i As Integer = 2 To 16
            ' Worked through for 2 to 16: fields 2, 3, 4, 15 and 16 are recoloured, fields 5, 7
            ' and 8 are laid out by flgL, and fields 6 and 9 to 14 are left as designed. The
            ' layout block runs once for each of i = 5, 7 and 8 and writes the same values each
            ' time.
            If i < 5 Or i > 14 Then
                Try
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field" & i.ToString), FieldObject)
                    lgfield.Color = c
                Catch ex As Exception
                    MsgBox("2-4")
                End Try
            ElseIf i = 5 Or i = 7 Or i = 8 Then
                ' With Field5 shown, Field7 and Field8 move right: Field8 starts at 1575 and is
                ' 2600 wide, ending at 4175. With Field5 hidden, Field8 starts at 860 and is 3300
                ' wide, ending at 4160, so its right edge stays close to the same place in both
                ' cases.
                If flgL = True Then
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field5"), FieldObject)
                    lgfield.ObjectFormat.EnableSuppress = False
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field7"), FieldObject)
                    lgfield.Left = 930
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field8"), FieldObject)
                    lgfield.Left = 1575
                    lgfield.Width = 2600
                Else
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field5"), FieldObject)
                    lgfield.ObjectFormat.EnableSuppress = True
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field7"), FieldObject)
                    lgfield.Left = 0
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field8"), FieldObject)
                    lgfield.Left = 860
                    lgfield.Width = 3300
                End If
            End If
        Next

        '下段'
        For i As Integer = 24 To 32
            ' Recolours fields 24, 25 and 29 to 32. Fields 26 to 28 are skipped, and a missing
            ' field only produces a message box.
            If i < 26 Or i > 28 Then
                Try
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field" & i.ToString), FieldObject)
                    lgfield.Color = c
                Catch ex As Exception
                    MsgBox("29-32")
                End Try
            End If

        Next

        ' Fields 59 to 65 are all recoloured, each inside its own Try.
        For i As Integer = 59 To 65
            Try
                lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field" & i.ToString), FieldObject)
                lgfield.Color = c
            Catch ex As Exception
                MsgBox("29-32")
            End Try
        Next

        ' Fields 78, 79 and 102 are set outside any Try, so these objects must exist in the
        ' report.
        lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field78"), FieldObject)
        lgfield.Color = c
        lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field79"), FieldObject)
        lgfield.Color = c

        For i As Integer = 82 To 98
            ' Recolours fields 82 to 93 plus 97 and 98. Fields 94 to 96 keep their designed
            ' colour.
            If i < 94 Or i > 96 Then
                Try
                    lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field" & i.ToString), FieldObject)
                    lgfield.Color = c
                Catch ex As Exception
                    MsgBox("85-98")
                End Try
            End If
        Next

        lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field102"), FieldObject)
        lgfield.Color = c


        ' Field119 is recoloured and then shown or hidden by flgL. Because both steps share one
        ' Try, a failed recolour also skips the visibility change.
        For i As Integer = 107 To 122
            Try
                lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field" & i.ToString), FieldObject)
                lgfield.Color = c

                If i = 119 Then
                    If flgL = False Then
                        lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field119"), FieldObject)
                        lgfield.ObjectFormat.EnableSuppress = True
                    Else
                        lgfield = CType(rptDoc.ReportDefinition.ReportObjects.Item("Field119"), FieldObject)
                        lgfield.ObjectFormat.EnableSuppress = False
                    End If
                End If
            Catch ex As Exception
                MsgBox("107-122")
            End Try
        Next

        '罫線の色 Line1～Line45
        For i As Integer = 1 To 45
            ' Lines that do not exist are skipped silently, so the numbering Line1 to Line45 may
            ' have gaps.
            Try
                lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line" & i.ToString), LineObject)
                lnObj1.LineColor = c
            Catch ex As Exception
                '何もしない。
            End Try
        Next

        ' Runs after the recolouring loop and outside a Try, so Line6 must exist. Its visibility
        ' follows the same flgL flag as Field5 and Field119.
        lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line6"), LineObject)
        If flgL = False Then
            lnObj1.ObjectFormat.EnableSuppress = True
        Else
            lnObj1.ObjectFormat.EnableSuppress = False
        End If

        ' Box1 to Box10 get the same colour as the lines, and missing boxes are ignored.
        For i As Integer = 1 To 10
            Try
                boxObj = CType(rptDoc.ReportDefinition.ReportObjects.Item("Box" & i.ToString), BoxObject)
                boxObj.LineColor = c
            Catch ex As Exception
                '何もしない。
            End Try
        Next


        ' Each formula below is set to a Crystal string literal in single quotes, so the report
        ' shows the inserted text as it is. A single quote inside company text is doubled.
        rptDoc.SetDataSource(DsPrintM1)

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldToryoM")
        rcFm.Text = "'" + g_PaintKs.Toryou + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaComm")
        rcFm.Text = "'" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Coment"), String).Replace("'", "''") + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaN")
        rcFm.Text = "'" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Jisyamei"), String).Replace("'", "''") + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaPost")
        rcFm.Text = "'〒" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("JPost"), String) + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaJ")
        rcFm.Text = "'" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("JJyusyo"), String).Replace("'", "''") + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaTel")
        rcFm.Text = "'TEL " + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("JTEL"), String) + "'"

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaFax")
        rcFm.Text = "'FAX " + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("JFAX"), String) + "'"

        ' When PrintBank is True, the three bank formulas keep the text designed into the report.
        Select Case g_Print.PrintBank
            Case False
                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldGinko")
                rcFm.Text = "'振込先　" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Ginkou"), String) + " " + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Siten"), String) + "'"
                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldKoza")
                rcFm.Text = "'口　座　（" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Kouza"), String) + "） " + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("KozaNo"), String) + "'"
                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldKozaN")
                rcFm.Text = "'口座名　" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("KozaName"), String) + "'"
            Case True
        End Select

        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldTyouhyouBun")
        rcFm.Text = "'" + g_Denpyo.HDaiBun + "'"

        '費用項目・金額の出力
        For i As Integer = 0 To 7

            '費用項目の出力'
            Try
                ' Handles eight expense slots. Slot i writes formulas fldHiyou(i+1) and
                ' fldHiyoKingaku(i+1), so row 0 goes to fldHiyou1. If tbl_Hiyou has no row i, or
                ' the item is DBNull, the cast throws and the Catch leaves that slot exactly as
                ' designed.
                stDP = Nothing
                stDP = CType(DsHiyouDP1.tbl_Hiyou.Rows(i).Item("HiyoKomoku"), String)
                KakakuField = "fldHiyou" & (i + 1).ToString
                rcFm = rptDoc.DataDefinition.FormulaFields.Item(KakakuField)
                ' VB compares Nothing to a string as "", so an empty item also counts as absent.
                ' Such a slot is collapsed by giving its Section16 object, which has the same name
                ' as the formula, zero top and zero height.
                If stDP <> Nothing Then
                    rcFm.Text = "'" & stDP & "'"
                    lngTop = lngTop + 210
                Else
                    rptDoc.Section16.ReportObjects.Item(KakakuField).Top = 0
                    rptDoc.Section16.ReportObjects.Item(KakakuField).Height = 0
                End If
            Catch ex As Exception
                '
            End Try

            '費用金額の出力'
            Try
                stDPKokaiKakaku = 0
                stDPKokaiKakaku = CType(DsHiyouDP1.tbl_Hiyou.Rows(i).Item("HiyoKingaku"), Integer)
                moji = "fldHiyoKingaku" & (i + 1).ToString
                rcFm = rptDoc.DataDefinition.FormulaFields.Item(moji)
                ' A positive amount prints with separators, so 1234567 becomes "1,234,567". Zero
                ' or a negative amount collapses the slot the same way as an empty item.
                If stDPKokaiKakaku > 0 Then
                    rcFm.Text = "'" & stDPKokaiKakaku.ToString("#,###") & "'"
                Else
                    rptDoc.Section16.ReportObjects.Item(moji).Top = 0
                    rptDoc.Section16.ReportObjects.Item(moji).Height = 0
                End If
            Catch ex As Exception
                '
            End Try

        Next
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHiyouSum")
        ' "#,###" turns 0 into an empty string, so a zero total is written as '0' explicitly. A
        ' negative total such as -1500 prints as "-1,500".
        If g_HiyouSum <> 0 Then
            rcFm.Text = "'" & g_HiyouSum.ToString("#,###") & "'"
        Else
            rcFm.Text = "'0'"
        End If


        '保険金関係'
        Try
            ' The six insurance rows are each wrapped separately. A table with three rows fills
            ' fldHKZKo1 to fldHKZKo3, and the rest keep their report default.
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo1")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(0).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo2")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(1).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo3")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(2).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo4")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(3).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo5")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(4).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKo6")
            rcFm.Text = "'" + CType(DsHKZ1.tbl_HKZ.Rows(5).Item("HKZKomoku"), String) + "'"
        Catch ex As Exception
            '
        End Try

        '---(2)補償金額の設定 
        lngWidth = 0
        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa1")
            ' lngWidth is reused here to hold the insured amount. Because "#,###" renders 0 as
            ' empty text, a zero amount prints blank.
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(0).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa2")
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(1).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa3")
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(2).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa4")
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(3).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa5")
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(4).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        Try
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldHKZKa6")
            lngWidth = CType(DsHKZ1.tbl_HKZ.Rows(5).Item("Kingaku"), Long)
            rcFm.Text = "'" & lngWidth.ToString("#,###") & "'"
        Catch ex As Exception
            '
        End Try

        lngWidth = 0

        '見積フォント'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldFontFlg")
        ' Font and pattern are passed as quoted text, so report formulas can branch on these
        ' string values.
        rcFm.Text = "'" + g_Print.PrintFont + "'"

        '見積パターン'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaPattarn")
        rcFm.Text = "'" + g_Print.PrintPattern + "'"

        '会社登録非表示'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaHihyouji")
        rcFm.Text = "'" + CStr(g_Print.PrintKaisyaNull) + "'"

        'Ver Noを表示
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldSollatiaV2Ver")
        ' The version shown is the running assembly's product version, read when each report is
        ' built.
        rcFm.Text = "'DranoRix - Ver " & Application.ProductVersion() & "'"


        '行送が1行の場合は行送は表示しない/2行の場合は行送論理を表示する
        Select Case g_Print.PrintGyouOkuri
            ' Section3 is 300 high when lines advance by one row and 450 when they advance by two.
            Case False
                rptDoc.Section3.Height = 300
            Case True
                rptDoc.Section3.Height = 450
        End Select

        '作業ページの印刷 true印刷する false印刷しない
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldSisuFlg")
        ' The report receives the flag as its CStr text, and Line25 below follows the same flag:
        ' it is shown when PrintSisu is False and hidden when it is True.
        rcFm.Text = "'" + CStr(g_Print.PrintSisu) + "'"

        '作業ページの印刷・不印刷

        Select Case g_Print.PrintSisu
            Case False
                lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line25"), LineObject)
                lnObj1.ObjectFormat.EnableSuppress = False
            Case True
                lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line25"), LineObject)
                lnObj1.ObjectFormat.EnableSuppress = True
        End Select

        ' The viewer now holds the report, and the Closed handler closes and disposes it. Zoom 2
        ' fits the page width, while the painting statement uses 1 for a whole page.
        Me.crpMitsumoriVew.ReportSource = rptDoc
        Me.crpMitsumoriVew.Zoom(2)

    End Sub

#End Region

#Region "塗装明細書プレビュー"
    ''' <summary>
    ''' Builds an rptPrintP1 report from DsPrintP1. Each labour item reads an index from row 0 of DP
    ''' and converts it to an amount with KoutinKeisan. The front and rear bumper sections are sized
    ''' and labelled, surcharge labels are set, and the same font, pattern and flag formulas as the
    ''' estimate are applied. Each item has its own Try, so a missing column or a DBNull value
    ''' leaves only that formula at its report default.
    ''' </summary>
    Private Sub setPaintPrint()

        Dim flgBool As Boolean = True
        Dim rptDoc As New rptPrintP1
        Dim rcFm As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition
        Dim lnObj1 As CrystalDecisions.CrystalReports.Engine.LineObject
        Dim dblKS As Double = 0.0
        Dim lngDP As Long = 0
        Dim stDP As String = Nothing

        ' The data source is bound before any formula text is set, and the formulas then override
        ' individual printed values.
        rptDoc.SetDataSource(DsPrintP1)

        Try
            '自社名'======================================================================
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldJisyaN")
            rcFm.Text = "'" + CType(DsJJyohou1.Jisya_Jyouhou.Rows.Item(0).Item("Jisyamei"), String).Replace("'", "''") + "'"
        Catch oExcept As Exception
            '
        End Try


        Try
            '工賃(板金)'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Kiso_KS"), Double)
            ' The index is converted with the rate and rounding settings from g_Denpyo. An amount
            ' of 0 prints as empty text because of the "#,###" format.
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaKKS")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try
        
        Try
            '工賃(パテ)'==========================================================================
            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Kiso_KS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaKKS")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            '基本工賃-低圧平-KS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Teiinpei_KS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fomulaKiso_Teiinpei")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            '基本工賃-2コート-FS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("2S_KS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fomulaKiso_2coto")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            '2度塗り-FS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("2T_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("fomula2Tone")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'ドア差輪'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("DSS_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaDoorSasyu")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'ボデーストライプ-FS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("BStrp_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaBodyStripe")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'ボデーシール-FS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Bsring_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaBodySheel")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'ボデーワックス-FS'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Bwax_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaWax")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'ブース-FS'========================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("Both_FS"), Double)
            lngDP = KoutinKeisan(dblKS)
            rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaBooth")
            rcFm.Text = "'" & lngDP.ToString("#,###") & "'"
        Catch oExcept As Exception
            '
        End Try

        Try
            'Frバンパー工数'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("FrBampaSisu"), Double)
            ' A zero index collapses Section9 to height 0 so the front bumper line takes no space.
            ' Otherwise the label is built from codes. For example, shape 2, colour 3 and Sibori 1
            ' append the standard-size text, then the two-colour text, then the pattern text.
            ' Codes outside the listed cases add nothing.
            If dblKS = 0 Then
                rptDoc.Section9.Height = 0
            Else
                rptDoc.Section9.Height = 250

                stDP = "Frバンパー     "
                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("FrBampaKeijyou"), Long)
                Select Case lngDP
                    Case 1
                        stDP = stDP + "  大型"
                    Case 2
                        stDP = stDP + "  標準"
                End Select

                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("FrBampaColor"), Long)
                Select Case lngDP
                    Case 1
                        stDP = stDP + " / １色"
                    Case 2
                        stDP = stDP + " / 黒ライン"
                    Case 3
                        stDP = stDP + " / ２色"
                End Select

                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("FrBampaSibori"), Long)
                If lngDP = 1 Then
                    stDP = stDP + " / 絞模様"
                End If

                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldTFrBampa")
                rcFm.Text = "'" & stDP & "'"
            End If
        Catch oExcept As Exception
            '
        End Try

        Try
            'Rrバンパー工数'======================================================================

            dblKS = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("RrBampaSisu"), Double)
            ' Same rules as the front bumper, applied to Section10 and the Rr columns.
            If dblKS = 0 Then
                rptDoc.Section10.Height = 0
            Else
                rptDoc.Section10.Height = 250

                stDP = "Rrバンパー     "
                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("RrBampaKeijyou"), Long)
                Select Case lngDP
                    Case 1
                        stDP = stDP + "  大型"
                    Case 2
                        stDP = stDP + "  標準"
                End Select

                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("RrBampaColor"), Long)
                Select Case lngDP
                    Case 1
                        stDP = stDP + " / １色"
                    Case 2
                        stDP = stDP + " / 黒ライン"
                    Case 3
                        stDP = stDP + " / ２色"
                End Select

                lngDP = CType(Me.DsPrintP1.DP.Rows.Item(0).Item("RrBampaSibori"), Long)
                If lngDP = 1 Then
                    stDP = stDP + " / 絞模様"
                End If

                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldTRrBampa")
                rcFm.Text = "'" & stDP & "'"
            End If
        Catch oExcept As Exception
            '
        End Try

        Try
            'バンパー別調色割増し'======================================================================
            If CType(Me.DsPrintP1.DP.Rows.Item(0).Item("BampaBetuChyousyoku"), Boolean) = True Then
                stDP = "バンパー別調色割増し"
                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldBampaBetuChyo")
                rcFm.Text = "'" & stDP & "'"
            End If
        Catch oExcept As Exception
            '
        End Try

        Try
            'バンパー単体塗装割増し'===================================================================
            If CType(Me.DsPrintP1.DP.Rows.Item(0).Item("BanpaTantai"), Boolean) = True Then
                stDP = "バンパー単体塗装割増し"
                rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldBampaTantai")
                rcFm.Text = "'" & stDP & "'"
            End If
        Catch oExcept As Exception
            '
        End Try


        '作業ページの印刷 true印刷する false印刷しない
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldSisuFlg")
        ' Same flag handling as the estimate, but here it controls Line9 of this report.
        rcFm.Text = "'" + CStr(g_Print.PrintSisu) + "'"

        '作業ページの印刷・不印刷
        Select Case g_Print.PrintSisu
            Case False
                lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line9"), LineObject)
                lnObj1.ObjectFormat.EnableSuppress = False
            Case True
                lnObj1 = CType(rptDoc.ReportDefinition.ReportObjects.Item("Line9"), LineObject)
                lnObj1.ObjectFormat.EnableSuppress = True
        End Select


        '見積フォント'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldFontFlg")
        rcFm.Text = "'" + g_Print.PrintFont + "'"

        '見積パターン'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaPattarn")
        rcFm.Text = "'" + g_Print.PrintPattern + "'"

        '会社登録非表示'
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("formulaHihyouji")
        rcFm.Text = "'" + CStr(g_Print.PrintKaisyaNull) + "'"

        'Ver Noを表示
        rcFm = rptDoc.DataDefinition.FormulaFields.Item("fldSollatiaV2Ver")
        rcFm.Text = "'DranoRix - Ver " & Application.ProductVersion.ToString & "'"


        ' Zoom 1 shows the whole page. The Closed handler disposes this report the same way as the
        ' estimate.
        Me.crpMitsumoriVew.ReportSource = rptDoc
        Me.crpMitsumoriVew.Zoom(1)
    End Sub

    '工賃計算'
    Private Function KoutinKeisan(ByVal sisu As Double) As Long

        ' The amount comes from GoukeiKeisan.koutin using PRate, fKeta and fRound from g_Denpyo.
        ' If this branch were not taken, the function would return 0, the default Long.
        If IsNumeric(sisu) Then
            Dim kcalGoukei As New classCalculation.GoukeiKeisan
            Dim dbl1 As Double = CType(sisu, Double)
            Dim lng1 As Long = 0

            lng1 = kcalGoukei.koutin(dbl1, g_Denpyo.PRate, g_Denpyo.fKeta, g_Denpyo.fRound)

            kcalGoukei = Nothing

            Return lng1

        End If
    End Function

#End Region

    ''' <summary>
    ''' Closing here raises Closed, which does all the cleanup.
    ''' </summary>
    Private Sub mnuMPExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMPExit.Click
        Me.Close()
    End Sub

    Private Sub frmMPrev_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The report is detached from the viewer before Close and Dispose, so the viewer does not
        ' keep a disposed document. An empty or non-ReportDocument source is left alone.
        If TypeOf Me.crpMitsumoriVew.ReportSource Is ReportDocument Then
            Dim rpt As ReportDocument = CType(Me.crpMitsumoriVew.ReportSource, ReportDocument)
            Me.crpMitsumoriVew.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
        ' ReleaseMutex must run on the owning thread, and Load and Closed both run on the form's
        ' UI thread. Setting the field to Nothing prevents a second release.
        If Not m_Mutex Is Nothing Then
            m_Mutex.ReleaseMutex()
            m_Mutex.Close()
            m_Mutex = Nothing
        End If
        ' Disposed last, after the report and the mutex are released.
        Me.Dispose()
    End Sub
End Class
