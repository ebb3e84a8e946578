Imports CrystalDecisions.CrystalReports.Engine

'*** 売上一覧表（年・月・区分）***
Public Class rptUriage1
    Inherits ReportClass

    ''' <summary>
    ''' Registers the company-name formula field and three range parameters: year, month and
    ''' category.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldJisya"))
        Me.DataDefinition.ParameterFields.Add(New ParameterFieldDefinition("prmYer"))
        Me.DataDefinition.ParameterFields.Add(New ParameterFieldDefinition("prmMonth"))
        Me.DataDefinition.ParameterFields.Add(New ParameterFieldDefinition("prmKubun"))
        ' Year and month are compared against each parameter's Start and End, so a single month
        ' needs equal Start and End values. An empty category Start keeps every classified value;
        ' any other value keeps only the rows whose classified equals it.
        Me.RecordSelectionFormula = "UriageY >= {?prmYer.Start} AND UriageY <= {?prmYer.End} AND UriageM >= {?prmMonth.Start} AND UriageM <= {?prmMonth.End}" & _
            " AND ({?prmKubun.Start} = '' OR classified = {?prmKubun.Start})"
    End Sub
End Class

'*** 売上一覧表（年・月）***
Public Class rptUriage2
    Inherits ReportClass

    ''' <summary>
    ''' Same as rptUriage1 but without the category parameter, so rows of every classified value are
    ''' kept.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataDefinition.FormulaFields.Add(New FormulaFieldDefinition("fldJisya"))
        Me.DataDefinition.ParameterFields.Add(New ParameterFieldDefinition("prmYer"))
        Me.DataDefinition.ParameterFields.Add(New ParameterFieldDefinition("prmMonth"))
        Me.RecordSelectionFormula = "UriageY >= {?prmYer.Start} AND UriageY <= {?prmYer.End} AND UriageM >= {?prmMonth.Start} AND UriageM <= {?prmMonth.End}"
    End Sub
End Class

'*** 売上グラフ ***
Public Class rptUriageGrp
    Inherits ReportClass
End Class
