' stand-in: Crystal Reports viewer (CrystalDecisions.Windows.Forms.CrystalReportViewer). It does not
' lay out a page: it shows, plainly, what it was handed - the report's name, its formula field texts,
' the parameter values and the rows of the DataSet given to SetDataSource.
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private Const WIDE As Integer = 40
        Private ReadOnly m_text As New TextBox()
        Private m_source As Object
        Private m_parameters As ParameterFields

        Public Sub New()
            m_text.Multiline = True
            m_text.ReadOnly = True
            m_text.WordWrap = False
            m_text.ScrollBars = ScrollBars.Both
            m_text.BackColor = Color.White
            m_text.Dock = DockStyle.Fill
            Controls.Add(m_text)
        End Sub

        Public Property ActiveViewIndex() As Integer
        ''' <summary>
        ''' These settings have no effect in this stub, unlike Crystal's viewer, where they show or
        ''' hide parts such as the group tree and toolbar buttons.
        ''' </summary>
        Public Property DisplayGroupTree() As Boolean
        Public Property DisplayBackgroundEdge() As Boolean
        Public Property EnableDrillDown() As Boolean
        ''' <summary>
        ''' Both selection formulas are only stored here, and ShowReport filters by the report's own
        ''' RecordSelectionFormula. Crystal's viewer narrows the records by SelectionFormula.
        ''' </summary>
        Public Property SelectionFormula() As String = ""
        Public Property ViewTimeSelectionFormula() As String = ""
        Public Property ShowCloseButton() As Boolean
        Public Property ShowGotoPageButton() As Boolean
        Public Property ShowGroupTreeButton() As Boolean
        Public Property ShowRefreshButton() As Boolean
        Public Property ShowTextSearchButton() As Boolean

        Public Property ReportSource() As Object
            Get
                Return m_source
            End Get
            Set(ByVal value As Object)
                m_source = value
                ShowReport()
            End Set
        End Property

        Public Property ParameterFieldInfo() As ParameterFields
            Get
                Return m_parameters
            End Get
            Set(ByVal value As ParameterFields)
                m_parameters = value
                ShowReport()
            End Set
        End Property

        ' 1 はページ幅、2 はページ全体に合わせる (文字の大きさはそのまま)。それ以外は倍率 (%)
        Public Sub Zoom(ByVal zoomLevel As Integer)
            If zoomLevel > 2 Then m_text.Font = New Font(Font.FontFamily, Font.Size * zoomLevel / 100.0F)
        End Sub

        ' 渡された帳票の名前・式・パラメータ・データを行ごとに書き出す
        Private Sub ShowReport()
            Dim sb As New StringBuilder()
            Dim rpt As ReportDocument = TryCast(m_source, ReportDocument)
            If rpt IsNot Nothing Then
                sb.AppendLine("帳票: " & rpt.GetType().Name)
                If rpt.DataDefinition.FormulaFields.Count > 0 Then
                    sb.AppendLine()
                    sb.AppendLine("[式]")
                End If
                For Each f As FormulaFieldDefinition In rpt.DataDefinition.FormulaFields
                    sb.AppendLine(f.Name & " = " & f.Text)
                Next
            End If
            If m_parameters IsNot Nothing AndAlso m_parameters.Count > 0 Then
                sb.AppendLine()
                sb.AppendLine("[パラメータ]")
                For Each p As ParameterField In m_parameters
                    For Each v As ParameterValue In p.CurrentValues
                        Dim r As ParameterRangeValue = TryCast(v, ParameterRangeValue)
                        ' Only range values are shown or put into the filter, and discrete
                        ' parameter values are ignored; Crystal uses both kinds.
                        If r IsNot Nothing Then sb.AppendLine(p.ParameterFieldName & " = " & CStr(r.StartValue) & " .. " & CStr(r.EndValue))
                    Next
                Next
            End If
            If rpt IsNot Nothing AndAlso rpt.DataSource IsNot Nothing Then
                Dim filter As String = SelectionFilter(rpt)
                For Each t As DataTable In rpt.DataSource.Tables
                    Dim rows As DataRow() = t.Select()
                    If filter <> "" AndAlso t Is rpt.DataSource.Tables(0) Then
                        Try
                            rows = t.Select(filter)
                        Catch ex As InvalidExpressionException
                            ' 評価できない選択式では、帳票は行を選ばない
                            rows = New DataRow() {}
                            sb.AppendLine()
                            sb.AppendLine("選択式を評価できません: " & filter)
                        End Try
                    End If
                    sb.AppendLine()
                    sb.AppendLine("[データ] " & t.TableName & " (" & rows.Length & " 行)")
                    If t.Columns.Count > WIDE Then
                        ' 列の多い表は 1 行ずつ「列名 = 値」で（空の値は省く）
                        For i As Integer = 0 To rows.Length - 1
                            sb.AppendLine("--- " & (i + 1) & " ---")
                            For Each c As DataColumn In t.Columns
                                Dim v As String = Convert.ToString(rows(i)(c))
                                If v <> "" Then sb.AppendLine(c.ColumnName & " = " & v)
                            Next
                        Next
                        Continue For
                    End If
                    Dim names As New List(Of String)
                    For Each c As DataColumn In t.Columns
                        names.Add(c.ColumnName)
                    Next
                    sb.AppendLine(String.Join(vbTab, names))
                    For Each row As DataRow In rows
                        Dim cells As New List(Of String)
                        For Each v As Object In row.ItemArray
                            cells.Add(Convert.ToString(v))
                        Next
                        sb.AppendLine(String.Join(vbTab, cells))
                    Next
                Next
            End If
            m_text.Text = sb.ToString()
            m_text.Select(0, 0)
        End Sub

        ' 帳票の選択式に、渡されたパラメータの値 (数字はそのまま、他は文字列) を入れる
        Private Function SelectionFilter(ByVal rpt As ReportDocument) As String
            Dim f As String = rpt.RecordSelectionFormula
            If f = "" OrElse m_parameters Is Nothing Then Return f
            For Each p As ParameterField In m_parameters
                For Each v As ParameterValue In p.CurrentValues
                    Dim r As ParameterRangeValue = TryCast(v, ParameterRangeValue)
                    If r Is Nothing Then Continue For
                    f = f.Replace("{?" & p.ParameterFieldName & ".Start}", Literal(r.StartValue))
                    f = f.Replace("{?" & p.ParameterFieldName & ".End}", Literal(r.EndValue))
                Next
            Next
            Return f
        End Function

        Private Shared Function Literal(ByVal value As Object) As String
            Dim s As String = Convert.ToString(value)
            Dim d As Double
            If Double.TryParse(s, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then Return s
            Return "'" & s.Replace("'", "''") & "'"
        End Function
    End Class

End Namespace
