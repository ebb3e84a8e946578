Imports CrystalDecisions.CrystalReports.Engine

'*** 見積書（帳票）：DsPrintM の DP を明細に印刷する ***
Public Class rptPrintM1
    Inherits ReportClass

    ''' <summary>
    ''' These are kept so the Section3 and Section16 properties can hand the sections out; Section1
    ''' is built only as a local.
    ''' </summary>
    Private m_Section3 As Section
    Private m_Section16 As Section

    Public Sub New()
        MyBase.New()

        Dim sName As String
        ' hdr collects the objects placed in Section1, and hiyou collects those placed in
        ' Section16.
        Dim hdr As New List(Of ReportObject)
        Dim hiyou As New List(Of ReportObject)

        '見出し：項目・罫線・枠
        For Each i As Integer In New Integer() {2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 24, 25, 26, 27, 28, 29, 30, 31, 32, _
                                                59, 60, 61, 62, 63, 64, 65, 78, 79, 82, 83, 84, 85, 86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 102}
            ' Each header field is named "Field" plus a number from this list, so the names run
            ' Field2 to Field16 and then from Field24 on. The next loop adds Field107 to Field122.
            hdr.Add(New FieldObject("Field" & i))
        Next
        For i As Integer = 107 To 122
            hdr.Add(New FieldObject("Field" & i))
        Next
        For i As Integer = 1 To 45
            hdr.Add(New LineObject("Line" & i))
        Next
        For i As Integer = 1 To 10
            hdr.Add(New BoxObject("Box" & i))
        Next

        '費用項目（８行）
        For i As Integer = 1 To 8
            ' There are eight name and amount pairs, matching the eight-item limit in
            ' frmHiyo.btnAdd.
            hiyou.Add(New FieldObject("fldHiyou" & i))
            hiyou.Add(New FieldObject("fldHiyoKingaku" & i))
        Next

        Dim sec As New Section("Section1", 4000, Me.ReportDefinition, hdr.ToArray())
        m_Section3 = New Section("Section3", 300, Me.ReportDefinition)
        m_Section16 = New Section("Section16", 1900, Me.ReportDefinition, hiyou.ToArray())

        '式フィールド
        For Each sName In New String() {"fldToryoM", "fldJisyaComm", "fldJisyaN", "fldJisyaPost", "fldJisyaJ", "fldJisyaTel", "fldJisyaFax", _
                                        "fldGinko", "fldKoza", "fldKozaN", "fldTyouhyouBun", "fldHiyouSum", "fldFontFlg", "formulaPattarn", _
                                        "formulaHihyouji", "fldSollatiaV2Ver", "fldSisuFlg"}
            ' Formula fields are registered by name. The fee formulas below reuse fldHiyou1..8 and
            ' fldHiyoKingaku1..8, the names given to the Section16 objects.
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition(sName))
        Next
        For i As Integer = 1 To 8
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldHiyou" & i))
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldHiyoKingaku" & i))
        Next
        For i As Integer = 1 To 6
            ' This adds six pairs of fldHKZKo and fldHKZKa formulas, numbered 1 to 6.
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldHKZKo" & i))
            Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldHKZKa" & i))
        Next
    End Sub

    '明細（行送り）
    Public ReadOnly Property Section3() As Section
        Get
            Return m_Section3
        End Get
    End Property

    '費用項目
    Public ReadOnly Property Section16() As Section
        Get
            Return m_Section16
        End Get
    End Property
End Class
