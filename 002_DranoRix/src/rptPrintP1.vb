Imports CrystalDecisions.CrystalReports.Engine

'*** 塗装明細書（帳票）：DsPrintP の DP を印刷する ***
Public Class rptPrintP1
    Inherits ReportClass

    Private m_Section9 As Section
    Private m_Section10 As Section

    Public Sub New()
        MyBase.New()

        ' Section1 holds only Line9. Section9 and Section10 are created empty and handed out
        ' through the properties below.
        Dim sec As New Section("Section1", 4000, Me.ReportDefinition, New LineObject("Line9"))
        m_Section9 = New Section("Section9", 250, Me.ReportDefinition)
        m_Section10 = New Section("Section10", 250, Me.ReportDefinition)

        '式フィールド
        For Each sName As String In New String() {"fldJisyaN", "formulaKKS", "fomulaKiso_Teiinpei", "fomulaKiso_2coto", "fomula2Tone", _
                                                  "formulaDoorSasyu", "formulaBodyStripe", "formulaBodySheel", "formulaWax", "formulaBooth", _
                                                  "fldTFrBampa", "fldTRrBampa", "fldBampaBetuChyo", "fldBampaTantai", "fldSisuFlg", _
                                                  "fldFontFlg", "formulaPattarn", "formulaHihyouji", "fldSollatiaV2Ver"}
            ' This registers nineteen formula fields. Six of the names (fldJisyaN, fldSisuFlg,
            ' fldFontFlg, formulaPattarn, formulaHihyouji, fldSollatiaV2Ver) are also registered
            ' by rptPrintM1.
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition(sName))
        Next
    End Sub

    'Frバンパー
    Public ReadOnly Property Section9() As Section
        Get
            Return m_Section9
        End Get
    End Property

    'Rrバンパー
    Public ReadOnly Property Section10() As Section
        Get
            Return m_Section10
        End Get
    End Property
End Class
