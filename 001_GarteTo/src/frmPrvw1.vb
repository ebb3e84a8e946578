' Builds the print-preview form for the sales report and limits it to one open copy through a
' named mutex. On load it fills the sales and company datasets through adapters on the main form.
' It then fills the year and category combos and selects starting values from g_Qre before the
' first report is shown. pv1 turns the combo selections into report parameter ranges, picks a
' report class and binds both datasets to the viewer. The buttons call pv1 again with different
' switches, and Closed releases the mutex and the report.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmPrvw1

    ''' <summary>
    ''' Taken from the form that is active when this form is built, so it must be a frmMain; its
    ''' adapters and pnlMain are used later.
    ''' </summary>
    Private frmM As frmMain = CType(Form.ActiveForm, frmMain)
    Private m_Mutex As Threading.Mutex = Nothing
    Private Sub frmPrvw1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The mutex is named, so each instance that uses the same name competes for it; WaitOne(0)
        ' returns at once instead of waiting.
        m_Mutex = New Threading.Mutex(False, "frmMitsumori")  '一つだけ起動

        If m_Mutex.WaitOne(0, False) = False Then
            ' Clearing the reference keeps Closed from releasing a mutex this instance never
            ' acquired.
            m_Mutex = Nothing
            Me.Close()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Me.ControlBox = Not ControlBox
        Dim NowY As Integer = Now.Year, NowM As Integer = Now.Month
        Dim maxY As Integer = 0, maxM As Integer = 0
        Try
            'データセット取得
            Dim sY As String = Nothing, sYY As String = Nothing
            Dim swNenAdd As Boolean = False

            DsUriage1.Clear()
            frmM.oleDaUriage.Fill(DsUriage1)
            DsJisya1.Clear()
            frmM.oleDaJisya.Fill(DsJisya1)

            '「年度選択コンボ」に年度をセット
            maxY = DsUriage1.tbl_Uriage.Count
            ' Item 0 is always g_arKubun(3), so the duplicate check below starts at index 1.
            Me.cboNen.Items.Add(g_arKubun(3))
            Dim i As Integer
            ' Adds each UriageY value once, in row order; rows "A","A","B" give the items
            ' g_arKubun(3),"A","B".
            For i = 0 To maxY - 1
                sY = DsUriage1.tbl_Uriage.Rows(i).Item("UriageY")
                maxM = Me.cboNen.Items.Count
                If maxM > 1 Then
                    Dim t As Integer
                    For t = 1 To maxM - 1
                        sYY = cboNen.Items(t)
                        If sY = sYY Then
                            swNenAdd = True
                            Exit For
                        End If
                    Next t
                End If
                If swNenAdd = True Then
                Else
                    Me.cboNen.Items.Add(sY)
                End If
                swNenAdd = False
            Next i
            maxM = cboNen.Items.Count
            If maxM > 0 Then
                Dim c As Integer
                For c = 0 To maxM - 1
                    sYY = cboNen.Items(c)
                    ' Selects the first item that equals g_Qre(0); if none matches, no year is
                    ' selected.
                    If sYY = g_Qre(0) Then
                        cboNen.SelectedIndex = c
                        Exit For
                    End If
                Next c
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim i As Integer
            ' Looks for g_Qre(1) among the first 14 items; if cboM has fewer, the index error
            ' lands in the Catch, which selects item 0.
            For i = 0 To 13
                If CStr(cboM.Items(i)) = g_Qre(1) Then
                    cboM.SelectedIndex = i
                    Exit For
                End If
            Next
        Catch ex As Exception
            cboM.SelectedIndex = 0
        End Try

        '区分をクリア
        Me.cboKubun.Items.Clear()

        '区分コンボボックス作成
        Me.cboKubun.Items.Add(g_arKubun(3))
        Me.cboKubun.Items.Add(g_arKubun(0))
        Me.cboKubun.Items.Add(g_arKubun(1))
        Me.cboKubun.Items.Add(g_arKubun(2))
        ' g_Qre(2) is used as an index into the four items added above, so it must be between 0
        ' and 3.
        Me.cboKubun.SelectedIndex = g_Qre(2)


        'DataBind'
        Try
            Dim i As Integer = 0

            DsUriage1.Clear()
            frmM.oleDaUriage.Fill(DsUriage1)

            'レポートセット
            pv1(True, True, True)
        Catch ex As Exception
            'エラー時
            MsgBox(ex.Message)
        End Try
        Me.WindowState = FormWindowState.Maximized
        Me.ControlBox = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each switch decides whether its combo feeds a parameter range; with swM off the month range
    ''' is fixed at 1 to 12.
    ''' </summary>
    Private Sub pv1(ByVal swY As Boolean, ByVal swM As Boolean, ByVal swK As Boolean)
        Dim pfY As New ParameterField, PFS As New ParameterFields
        Dim rpvY As New ParameterRangeValue()
        '検索実行フラグと月通番
        Dim pfM As New ParameterField
        Dim rpvM As New ParameterRangeValue()
        '検索実行フラグと区分
        Dim pfK As New ParameterField
        Dim rpvK As New ParameterRangeValue()
        Dim maxY As Integer = 0, maxM As Integer = 0

        If swY Then
            '年設定
            Try
                maxY = cboNen.Items.Count - 1
            Catch Err As Exception
            End Try
            pfY.ParameterFieldName = "prmYer"
            ' When g_arKubun(3) is shown, the range runs from the first real item to the last one
            ' added, in the order they were added rather than sorted.
            If cboNen.Text = g_arKubun(3) Then
                rpvY.StartValue = cboNen.Items(1)
                rpvY.EndValue = cboNen.Items(maxY)
            Else
                rpvY.StartValue = cboNen.Text
                rpvY.EndValue = cboNen.Text
            End If
            pfY.CurrentValues.Add(rpvY)
            PFS.Add(pfY)
        End If

        If swM Then
            '月設定
            Try
                maxM = cboM.Items.Count - 1
            Catch err As Exception
            End Try
            pfM.ParameterFieldName = "prmMonth"
            If cboM.Text = g_arKubun(3) Then
                rpvM.StartValue = cboM.Items(1)
                rpvM.EndValue = cboM.Items(maxM)
            Else
                rpvM.StartValue = cboM.Text
                rpvM.EndValue = cboM.Text
            End If
            pfM.CurrentValues.Add(rpvM)
            PFS.Add(pfM)
        Else
            '月設定
            pfM.ParameterFieldName = "prmMonth"
            rpvM.StartValue = "1"
            rpvM.EndValue = "12"
            pfM.CurrentValues.Add(rpvM)
            PFS.Add(pfM)
        End If

        If swK Then
            '区分設定
            pfK.ParameterFieldName = "prmKubun"
            If cboKubun.Text = g_arKubun(3) Then
                rpvK.StartValue = ""
                rpvK.EndValue = ""
            Else
                rpvK.StartValue = cboKubun.Text
                rpvK.EndValue = cboKubun.Text
            End If
            pfK.CurrentValues.Add(rpvK)
            PFS.Add(pfK)
        End If

        ' Parameters go to the viewer before the report source is set, so the new report opens
        ' with these values.
        Me.crPrv.ParameterFieldInfo = PFS

        If swY Then
            If swM Then
                If swK Then
                    ' With all three switches on, the report used is rptUriage1; otherwise
                    ' rptUriage2 is used.
                    Dim rptS As rptUriage1 = New rptUriage1
                    Dim fld As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = rptS.DataDefinition.FormulaFields("fldJisya")
                    ' Sets the company name as a quoted formula string from row 0 of
                    ' Jisya_Jyouhou, so that table needs at least one row; embedded single quotes
                    ' are doubled so the literal stays closed.
                    fld.Text = "'" & CType(DsJisya1.Jisya_Jyouhou.Rows(0).Item("Jisyamei"), String).Trim.Replace("'", "''") & "'"
                    rptS.SetDataSource(DsUriage1)
                    crPrv.ReportSource = rptS
                Else
                    Dim rptS As rptUriage2 = New rptUriage2
                    Dim fld As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = rptS.DataDefinition.FormulaFields("fldJisya")
                    fld.Text = "'" & CType(DsJisya1.Jisya_Jyouhou.Rows(0).Item("Jisyamei"), String).Trim.Replace("'", "''") & "'"
                    rptS.SetDataSource(DsUriage1)
                    crPrv.ReportSource = rptS
                End If
            Else
                If swK Then
                Else
                    Dim rptS As rptUriage2 = New rptUriage2
                    Dim fld As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = rptS.DataDefinition.FormulaFields("fldJisya")
                    fld.Text = "'" & CType(DsJisya1.Jisya_Jyouhou.Rows(0).Item("Jisyamei"), String).Trim.Replace("'", "''") & "'"
                    rptS.SetDataSource(DsUriage1)
                    crPrv.ReportSource = rptS
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        ' Brings back the main panel on the main form once the preview closes.
        frmM.pnlMain.Visible = True
    End Sub

    Private Sub frmPrvw1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' m_Mutex is non-Nothing only when Load acquired it, so only the owning instance releases
        ' it.
        If Not m_Mutex Is Nothing Then
            m_Mutex.ReleaseMutex()
            m_Mutex.Close()
        End If
        ' Disposes the report object created in pv1.
        If TypeOf crPrv.ReportSource Is ReportDocument Then CType(crPrv.ReportSource, ReportDocument).Dispose()
        DsJisya1 = Nothing
        DsUriage1 = Nothing
        dv1 = Nothing
        Me.Dispose()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' When the category is g_arKubun(3), prmKubun is left out and rptUriage2 is shown.
        If cboKubun.SelectedItem.ToString = g_arKubun(3) Then
            pv1(True, True, False)
        Else
            pv1(True, True, True)
        End If
    End Sub

    Private Sub frmPrvw1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces the window back to maximized after any resize.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Filters by year only: the month range is 1 to 12, no category is set, and rptUriage2 is
        ' shown.
        pv1(True, False, False)
    End Sub
End Class
