' Moves the basic paint quantities between three places: the form's input controls, the shared
' g_PaintKs record and the first row of DsPaintKisoFile1.tbl_PaintKK. SetPaintKiso copies screen
' values into g_PaintKs, and SetPaintKisoDat writes g_PaintKs into that row. GetPaintKisoDat
' copies the row back into g_PaintKs. For the stored row to match the screen, SetPaintKiso has to
' run before SetPaintKisoDat. SetPaintKiso leaves some g_PaintKs fields unassigned, such as the 2T
' type and count, the DSS, strap, ring and wax values and Syasyu, so SetPaintKisoDat stores
' whatever those fields already held.
Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

    '基礎数量
    Private Sub SetPaintKisoDat()
        ' An existing row is updated in place and only row 0 is touched, whatever other rows
        ' exist; an empty table gets a new row instead.
        If Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Count > 0 Then
            ' A failing assignment is reported and the edit is cancelled, so every column keeps
            ' its old value.
            Try
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).BeginEdit()
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Kiso_KS") = g_PaintKs.Kiso_KS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Kiso_Maisu") = g_PaintKs.Kiso_Maisu
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Teiinpei_KS") = g_PaintKs.Teiinpei_KS
                ' Here and on the next few lines the column names start with a digit, while the
                ' g_PaintKs members put the digit part last, so the names differ on each side.
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("2S_KS") = g_PaintKs.KS_2S
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("2T_FS") = g_PaintKs.FS_2T
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("2T_Syurui") = g_PaintKs.Syurui_2T
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("2T_Maisu") = g_PaintKs.Mai_2T
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("DSS_FS") = g_PaintKs.DSS_FS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("DSS_Maisu") = g_PaintKs.DSS_Maisu
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("BStrp_FS") = g_PaintKs.BStrp_FS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("BStrp_Maisu") = g_PaintKs.BStrp_Maisu
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Bsring_FS") = g_PaintKs.Bsring_FS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Bsring_Mai") = g_PaintKs.Bsring_Mai
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Bwax_FS") = g_PaintKs.Bwax_FS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Bwax_Maisu") = g_PaintKs.Bwax_Maisu
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Both_FS") = g_PaintKs.Both_FS
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Both_Bln") = g_PaintKs.Both_Bln
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Pint_Kotin_Ssum") = g_PaintKs.Pint_Kotin_Ssum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("KK_Ssum") = g_PaintKs.KK_Ssum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("FS_Ssum") = g_PaintKs.FS_Ssum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Pint_Kotin_Sum") = g_PaintKs.Pint_Kotin_Sum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Pint_Zairyo_Sum") = g_PaintKs.Pint_Zairyo_Sum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Paint_Sum") = g_PaintKs.Paint_Sum
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Toryou") = g_PaintKs.Toryou
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("SyasyuID") = g_PaintKs.SyasyuID
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).Item("Syasyu") = g_PaintKs.Syasyu
                ' The proposed values are committed only here; until then the row keeps its
                ' original version.
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).EndEdit()
            Catch ex As Exception
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Item(0).CancelEdit()
                MsgBox(ex.Message)
            End Try
        Else
            ' The update branch never writes PKKNo; it is set only here, when the row is first
            ' created.
            Dim pr As DataRow
            Try
                ' NewRow gives a row with the table's columns but detached from the table until
                ' Rows.Add.
                pr = Me.DsPaintKisoFile1.tbl_PaintKK.NewRow
                pr.Item("PKKNo") = g_Denpyo.DNo
                pr.Item("Kiso_KS") = g_PaintKs.Kiso_KS
                pr.Item("Kiso_Maisu") = g_PaintKs.Kiso_Maisu
                pr.Item("Teiinpei_KS") = g_PaintKs.Teiinpei_KS
                pr.Item("2S_KS") = g_PaintKs.KS_2S
                pr.Item("2T_FS") = g_PaintKs.FS_2T
                pr.Item("2T_Syurui") = g_PaintKs.Syurui_2T
                pr.Item("2T_Maisu") = g_PaintKs.Mai_2T
                pr.Item("DSS_FS") = g_PaintKs.DSS_FS
                pr.Item("DSS_Maisu") = g_PaintKs.DSS_Maisu
                pr.Item("BStrp_FS") = g_PaintKs.BStrp_FS
                pr.Item("BStrp_Maisu") = g_PaintKs.BStrp_Maisu
                pr.Item("Bsring_FS") = g_PaintKs.Bsring_FS
                pr.Item("Bsring_Mai") = g_PaintKs.Bsring_Mai
                pr.Item("Bwax_FS") = g_PaintKs.Bwax_FS
                pr.Item("Bwax_Maisu") = g_PaintKs.Bwax_Maisu
                pr.Item("Both_FS") = g_PaintKs.Both_FS
                pr.Item("Both_Bln") = g_PaintKs.Both_Bln
                pr.Item("Pint_Kotin_Ssum") = g_PaintKs.Pint_Kotin_Ssum
                pr.Item("KK_Ssum") = g_PaintKs.KK_Ssum
                pr.Item("FS_Ssum") = g_PaintKs.FS_Ssum
                pr.Item("Pint_Kotin_Sum") = g_PaintKs.Pint_Kotin_Sum
                pr.Item("Pint_Zairyo_Sum") = g_PaintKs.Pint_Zairyo_Sum
                pr.Item("Paint_Sum") = g_PaintKs.Paint_Sum
                pr.Item("Toryou") = g_PaintKs.Toryou
                pr.Item("SyasyuID") = g_PaintKs.SyasyuID
                pr.Item("Syasyu") = g_PaintKs.Syasyu
                ' If any assignment above throws, execution skips this Add, so the table stays
                ' empty and the user only sees the message.
                Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Add(pr)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Only the local reference is dropped; the added row stays in the table.
            pr = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Gathers the screen values into g_PaintKs, using 0 or Nothing whenever a control is empty,
    ''' unchecked or its value cannot be assigned.
    ''' </summary>
    Private Sub SetPaintKiso()
        ' If DNo equals Nothing, PKNo keeps whatever value it held before.
        If g_Denpyo.DNo <> Nothing Then
            g_PaintKs.PKNo = g_Denpyo.DNo
        End If
        '基礎必要工数
        If Me.TextBox2.Text <> Nothing Then
            g_PaintKs.Kiso_KS = Me.TextBox2.Text
        Else
            g_PaintKs.Kiso_KS = 0
        End If
        ' If reading or assigning the selected count throws, for example because the value cannot
        ' be assigned to the field, the count becomes 0.
        Try
            g_PaintKs.Kiso_Maisu = Me.cboMaisu.SelectedItem
        Catch ex As Exception
            g_PaintKs.Kiso_Maisu = 0
        End Try
        ' An unchecked box forces 0 even when TextBox4 holds a value, so stale text cannot reach
        ' the record.
        If Me.chkTeiinpei.Checked = False Then
            g_PaintKs.Teiinpei_KS = 0
        Else
            If Me.TextBox4.Text = Nothing Then
                g_PaintKs.Teiinpei_KS = 0
            Else
                g_PaintKs.Teiinpei_KS = Me.TextBox4.Text
            End If
        End If
        ' Same rule as above: the 2S man-hours count only while chk2S is checked and TextBox6 is
        ' not blank.
        If Me.chk2S.Checked = False Then
            g_PaintKs.KS_2S = 0
        Else
            If Me.TextBox6.Text = Nothing Then
                g_PaintKs.KS_2S = 0
            Else
                g_PaintKs.KS_2S = Me.TextBox6.Text
            End If
        End If
        ' From here on, the totals are taken from the labels that display them, each in its own
        ' Try. A label whose text cannot be assigned yields 0 without stopping the remaining
        ' copies.
        Try
            g_PaintKs.FS_2T = Me.lbl2T_.Text
        Catch ex As Exception
            g_PaintKs.FS_2T = 0
        End Try
        Try
            g_PaintKs.Pint_Kotin_Sum = Me.Label36.Text
        Catch ex As Exception
            g_PaintKs.Pint_Kotin_Sum = 0
        End Try
        Try
            g_PaintKs.KK_Ssum = Me.Label35.Text
        Catch ex As Exception
            g_PaintKs.KK_Ssum = 0
        End Try
        Try
            g_PaintKs.Pint_Zairyo_Sum = Me.Label34.Text
        Catch ex As Exception
            g_PaintKs.Pint_Zairyo_Sum = 0
        End Try
        Try
            g_PaintKs.Paint_Sum = Me.Label28.Text
        Catch ex As Exception
            g_PaintKs.Paint_Sum = 0
        End Try
        Try
            g_PaintKs.FS_Ssum = Me.lblFukasisuSum.Text
        Catch ex As Exception
            g_PaintKs.FS_Ssum = 0
        End Try
        ' The combo's SelectedValue is stored; if that read or assignment throws, the field
        ' becomes Nothing instead of 0.
        Try
            g_PaintKs.Toryou = Me.cboToryo.SelectedValue
        Catch ex As Exception
            g_PaintKs.Toryou = Nothing
        End Try
        Try
            g_PaintKs.SyasyuID = Me.cboSyasyu.SelectedValue
        Catch ex As Exception
            g_PaintKs.SyasyuID = Nothing
        End Try
        ' This sum must follow the reads of Pint_Kotin_Sum and KK_Ssum above, because it is built
        ' from the values just stored. With numeric fields, 1200 and 300 give 1500.
        Try
            g_PaintKs.Pint_Kotin_Ssum = g_PaintKs.Pint_Kotin_Sum + g_PaintKs.KK_Ssum
        Catch ex As Exception
            g_PaintKs.Pint_Kotin_Ssum = 0
        End Try

    End Sub
    ''' <summary>
    ''' Reloads g_PaintKs from row 0, one column at a time. Each column has its own Try, so a column
    ''' that is null or cannot be assigned gets its default without affecting the others. With no
    ''' rows, every read throws and every field gets its default. PKNo is not reloaded here.
    ''' </summary>
    Private Sub GetPaintKisoDat()
        Try
            g_PaintKs.Kiso_KS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Kiso_KS")
        Catch ex As Exception
            g_PaintKs.Kiso_KS = 0
        End Try
        Try
            g_PaintKs.Kiso_Maisu = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Kiso_Maisu")
        Catch ex As Exception
            g_PaintKs.Kiso_Maisu = 0
        End Try
        Try
            g_PaintKs.Teiinpei_KS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Teiinpei_KS")
        Catch ex As Exception
            g_PaintKs.Teiinpei_KS = 0
        End Try
        Try
            g_PaintKs.KS_2S = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("2S_KS")
        Catch ex As Exception
            g_PaintKs.KS_2S = 0
        End Try
        Try
            g_PaintKs.FS_2T = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("2T_FS")
        Catch ex As Exception
            g_PaintKs.FS_2T = 0
        End Try
        ' Falls back to Nothing rather than 0, unlike the numeric fields around it.
        Try
            g_PaintKs.Syurui_2T = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("2T_Syurui")
        Catch ex As Exception
            g_PaintKs.Syurui_2T = Nothing
        End Try
        Try
            g_PaintKs.Mai_2T = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("2T_Maisu")
        Catch ex As Exception
            g_PaintKs.Mai_2T = 0
        End Try
        Try
            g_PaintKs.DSS_FS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("DSS_FS")
        Catch ex As Exception
            g_PaintKs.DSS_FS = 0
        End Try
        Try
            g_PaintKs.DSS_Maisu = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("DSS_Maisu")
        Catch ex As Exception
            g_PaintKs.DSS_Maisu = 0
        End Try
        Try
            g_PaintKs.BStrp_FS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("BStrp_FS")
        Catch ex As Exception
            g_PaintKs.BStrp_FS = 0
        End Try
        Try
            g_PaintKs.Bsring_FS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Bsring_FS")
        Catch ex As Exception
            g_PaintKs.Bsring_FS = 0
        End Try
        Try
            g_PaintKs.BStrp_Maisu = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("BStrp_Maisu")
        Catch ex As Exception
            g_PaintKs.BStrp_Maisu = 0
        End Try
        Try
            g_PaintKs.Bsring_Mai = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Bsring_Mai")
        Catch ex As Exception
            g_PaintKs.Bsring_Mai = 0
        End Try
        Try
            g_PaintKs.Bwax_FS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Bwax_FS")
        Catch ex As Exception
            g_PaintKs.Bwax_FS = 0
        End Try
        Try
            g_PaintKs.Bwax_Maisu = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Bwax_Maisu")
        Catch ex As Exception
            g_PaintKs.Bwax_Maisu = 0
        End Try
        Try
            g_PaintKs.Both_FS = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Both_FS")
        Catch ex As Exception
            g_PaintKs.Both_FS = 0
        End Try
        ' The flag defaults to False when the stored value is missing or cannot be assigned.
        Try
            g_PaintKs.Both_Bln = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Both_Bln")
        Catch ex As Exception
            g_PaintKs.Both_Bln = False
        End Try
        ' The stored sum is read as saved, not recomputed from the two parts, so it reflects
        ' whatever SetPaintKiso computed at save time.
        Try
            g_PaintKs.Pint_Kotin_Ssum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Pint_Kotin_Ssum")
        Catch ex As Exception
            g_PaintKs.Pint_Kotin_Ssum = 0
        End Try
        Try
            g_PaintKs.KK_Ssum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("KK_Ssum")
        Catch ex As Exception
            g_PaintKs.KK_Ssum = 0
        End Try
        Try
            g_PaintKs.FS_Ssum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("FS_Ssum")
        Catch ex As Exception
            g_PaintKs.FS_Ssum = 0
        End Try
        Try
            g_PaintKs.Pint_Kotin_Sum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Pint_Kotin_Sum")
        Catch ex As Exception
            g_PaintKs.Pint_Kotin_Sum = 0
        End Try
        Try
            g_PaintKs.Pint_Zairyo_Sum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Pint_Zairyo_Sum")
        Catch ex As Exception
            g_PaintKs.Pint_Zairyo_Sum = 0
        End Try
        Try
            g_PaintKs.Paint_Sum = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Paint_Sum")
        Catch ex As Exception
            g_PaintKs.Paint_Sum = 0
        End Try
        ' Toryou and SyasyuID default to Nothing, matching what SetPaintKiso stores when the combo
        ' values cannot be read.
        Try
            g_PaintKs.Toryou = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Toryou")
        Catch ex As Exception
            g_PaintKs.Toryou = Nothing
        End Try
        Try
            g_PaintKs.SyasyuID = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("SyasyuID")
        Catch ex As Exception
            g_PaintKs.SyasyuID = Nothing
        End Try
        ' Unlike SyasyuID just above, Syasyu falls back to 0 rather than Nothing.
        Try
            g_PaintKs.Syasyu = DsPaintKisoFile1.tbl_PaintKK.Item(0).Item("Syasyu")
        Catch ex As Exception
            g_PaintKs.Syasyu = 0
        End Try
    End Sub

End Class
