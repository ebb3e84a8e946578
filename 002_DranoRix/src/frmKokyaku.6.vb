' Code behind part of the customer/vehicle entry form. gtDat copies the customer row at m_KIdx and
' the vehicle row at m_SIdx into the shared g_Kokyaku record, and looks up the paint-type ID along
' the way. The key handlers make Enter act like Tab, and some of them also filter which characters
' a numeric field accepts. The maker text box and cboDatMaka stay in step through m_Cflg, which
' TextChanged sets and Enter/Leave read. Validating the era list builds g_Kokyaku.Syonendo from
' the era, year and month boxes.
Option Strict Off
Option Explicit On

Imports classRegist
Imports classCalculation

Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every g_Kokyaku field from the current rows: customer fields from DsKokyaku1 at
    ''' m_KIdx, vehicle fields from DsSyaryou1 at m_SIdx, and the two numbers from lblKNo/lblSNo.
    ''' m_KIdx and m_SIdx must point at existing rows, or every guarded field is blanked. Each field
    ''' is read on its own, so one bad column never stops the others from being copied.
    ''' </summary>
    Private Sub gtDat()

        ' Only Name and Post test for DBNull up front. The other columns rely on the assignment
        ' itself throwing: with Option Strict Off a DBNull in a String conversion raises an
        ' exception, and the Catch blanks the field.
        If DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Namae") Is DBNull.Value Then
            g_Kokyaku.Name = vbNullString
        Else
            g_Kokyaku.Name = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Namae")
        End If

        If DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Post") Is DBNull.Value Then
            g_Kokyaku.Post = vbNullString
        Else
            g_Kokyaku.Post = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Post")
        End If

        ' Each Try below covers both a DBNull column and a row index out of range. Either one sets
        ' the field to vbNullString instead of passing the error on.
        Try
            g_Kokyaku.Jyusyo1 = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Jyusyo1")
        Catch ex As Exception
            g_Kokyaku.Jyusyo1 = vbNullString
        End Try

        Try
            g_Kokyaku.Jyusyo2 = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Jyusyo2")
        Catch ex As Exception
            g_Kokyaku.Jyusyo2 = vbNullString
        End Try

        Try
            g_Kokyaku.TEL = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("TEL")
        Catch ex As Exception
            g_Kokyaku.TEL = vbNullString
        End Try


        Try
            g_Kokyaku.FAX = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("FAX")
        Catch ex As Exception
            g_Kokyaku.FAX = vbNullString
        End Try

        Try
            g_Kokyaku.CLL = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Cell")
        Catch ex As Exception
            g_Kokyaku.CLL = vbNullString
        End Try


        Try
            g_Kokyaku.KName = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaN")
        Catch ex As Exception
            g_Kokyaku.KName = vbNullString
        End Try

        Try
            g_Kokyaku.KJyusyo1 = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaJ1")
        Catch ex As Exception
            g_Kokyaku.KJyusyo1 = vbNullString
        End Try

        Try
            g_Kokyaku.KJyusyo2 = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaJ2")
        Catch ex As Exception
            g_Kokyaku.KJyusyo2 = vbNullString
        End Try

        Try
            g_Kokyaku.KPost = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaPost")
        Catch ex As Exception
            g_Kokyaku.KPost = vbNullString
        End Try


        Try
            g_Kokyaku.KTEL = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaTEL")
        Catch ex As Exception
            g_Kokyaku.KTEL = vbNullString
        End Try

        Try
            g_Kokyaku.KFAX = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaFAX")
        Catch ex As Exception
            g_Kokyaku.KFAX = vbNullString
        End Try

        Try
            g_Kokyaku.KCELL = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KaisyaCell")
        Catch ex As Exception
            g_Kokyaku.KCELL = vbNullString
        End Try

        ' The catch is empty, so if the label text is not an integer (for example blank), KNo
        ' keeps the value it had before this call rather than being reset.
        Try
            g_Kokyaku.KNo = CInt(Me.lblKNo.Text)
        Catch ex As Exception
        End Try

        Try
            ' CBool turns a numeric column into True for any non-zero value. A DBNull or
            ' unconvertible value falls through to False.
            g_Kokyaku.Kubun = CBool(DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("KKubun"))
        Catch ex As Exception
            g_Kokyaku.Kubun = False
        End Try

        Try
            g_Kokyaku.Memo = DsKokyaku1.Kokyaku_Jyouhou.Item(m_KIdx).Item("Memo")
        Catch ex As Exception
            g_Kokyaku.Memo = vbNullString
        End Try

        Try
            ' Same as KNo: a non-integer label leaves the previous SNo in place.
            g_Kokyaku.SNo = CInt(Me.lblSNo.Text)
        Catch ex As Exception
        End Try

        ' From here on the fields come from the vehicle table at m_SIdx, not from the customer
        ' row.
        Try
            g_Kokyaku.Syonendo = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Syonendo")
        Catch ex As Exception
            g_Kokyaku.Syonendo = vbNullString
        End Try

        Try
            g_Kokyaku.Katasiki = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Katasiki")
        Catch ex As Exception
            g_Kokyaku.Katasiki = vbNullString
        End Try

        Try
            g_Kokyaku.SyataiNo = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("SyataiNo")
        Catch ex As Exception
            g_Kokyaku.SyataiNo = vbNullString
        End Try

        Try
            g_Kokyaku.Meka = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Meka")
        Catch ex As Exception
            g_Kokyaku.Meka = vbNullString
        End Try

        Try
            g_Kokyaku.Syamei = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Syamei")
        Catch ex As Exception
            g_Kokyaku.Syamei = vbNullString
        End Try

        Try
            g_Kokyaku.Touroku = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Touroku")
        Catch ex As Exception
            g_Kokyaku.Touroku = vbNullString
        End Try

        Try
            g_Kokyaku.Eg = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Eg")
        Catch ex As Exception
            g_Kokyaku.Eg = vbNullString
        End Try

        Try
            g_Kokyaku.Kg = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Syajyu")
        Catch ex As Exception
            g_Kokyaku.Kg = vbNullString
        End Try

        Try
            g_Kokyaku.KataSitei = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("KataSitei")
        Catch ex As Exception
            g_Kokyaku.KataSitei = vbNullString
        End Try

        Try
            g_Kokyaku.Ruibetu = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Ruibetu")
        Catch ex As Exception
            g_Kokyaku.Ruibetu = vbNullString
        End Try

        Try
            ' 車検有効期限
            g_Kokyaku.YukoDay = CDate(DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Yuko"))
        Catch ex As Exception
            g_Kokyaku.YukoDay = Nothing
        End Try

        Try
            g_Kokyaku.IroNo = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("IroNo")
        Catch ex As Exception
            g_Kokyaku.IroNo = vbNullString
        End Try

        Try
            g_Kokyaku.IroSyurui = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("IroSyurui")
        Catch ex As Exception
            g_Kokyaku.IroSyurui = vbNullString
        End Try

        ' Turns the paint-type name stored on the vehicle into its PID. The name is matched
        ' exactly against the 塗装種類 column of the paint-type master, and IroID is blank when
        ' nothing is found.
        Try
            ' 塗装種類ID取得
            Dim foundRows() As DataRow
            ' If IroSyurui is DBNull this assignment throws before the master table is touched, so
            ' IroID is blanked without any database read.
            Dim CompStr As String = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("IroSyurui")
            Dim FindData As String = vbNullString
            Dim rCnt As Int32

            rCnt = 0
            FindData = vbNullString

            ' データセットクリア
            Call DsPSyurui1.Clear()
            ' データ読み込み
            Call frmM.oleDaPSyurui.Fill(DsPSyurui1)

            ' Single quotes are doubled so the filter stays valid. A name like A'B becomes the
            ' filter 塗装種類='A''B'.
            foundRows = DsPSyurui1.M_TPSyurui.Select("塗装種類='" & CompStr.Replace("'", "''") & "'")
            rCnt = foundRows.Length

            ' Only the first match is used. With no match the array is empty, foundRows(0) throws,
            ' and the Catch blanks IroID.
            FindData = foundRows(0).Item("PID")

            foundRows = Nothing

            g_Kokyaku.IroID = FindData

        Catch ex As Exception
            g_Kokyaku.IroID = vbNullString
        End Try

        Try
            g_Kokyaku.Koukinou = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Koukinou")
        Catch ex As Exception
            g_Kokyaku.Koukinou = vbNullString
        End Try

        Try
            g_Kokyaku.NyuDay = CDate(DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("NyuDay"))
        Catch ex As Exception
            g_Kokyaku.NyuDay = Nothing
        End Try

        Try
            g_Kokyaku.Km = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Soukou")
        Catch ex As Exception
            g_Kokyaku.Km = vbNullString
        End Try


        Try
            g_Kokyaku.Bikou = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("Bikou")
        Catch ex As Exception
            g_Kokyaku.Bikou = vbNullString
        End Try

        Try
            g_Kokyaku.dat_Maka = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("dat_Maka")
        Catch ex As Exception
            g_Kokyaku.dat_Maka = vbNullString
        End Try

        Try
            g_Kokyaku.dat_Syasyu = DsSyaryou1.Kokyaku_Syaryou.Item(m_SIdx).Item("dat_Syasyu")
        Catch ex As Exception
            g_Kokyaku.dat_Syasyu = vbNullString
        End Try

        Try
            ' Rows(m_SIdx) reaches the same DataRow as the typed Item(m_SIdx) used above, so the
            ' fallback behaviour is the same.
            g_Kokyaku.sD_Syaryou = DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_Syaryou")
        Catch ex As Exception
            g_Kokyaku.sD_Syaryou = vbNullString
        End Try

        ' As with the other fields, a failure here blanks sD_Syasyu.
        Try
            g_Kokyaku.sD_Syasyu = DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_Syasyu")
        Catch ex As Exception
            g_Kokyaku.sD_Syasyu = vbNullString
        End Try

        Try
            g_Kokyaku.sD_SyaryouID = DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_SyaryouID")
        Catch ex As Exception
            g_Kokyaku.sD_SyaryouID = vbNullString
        End Try


    End Sub

    ''' <summary>
    ''' Enter is marked handled so the text box does not act on it, and SendKeys then sends Tab so
    ''' focus moves to the next control in tab order. The handlers below repeat this pattern.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更

        End If
    End Sub

    Private Sub txtKName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKName.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtKJyusyo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKJyusyo1.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtKJyusyo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKJyusyo2.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    ''' <summary>
    ''' Applied to the radio buttons as well, so Enter moves on from the customer/company choice
    ''' too.
    ''' </summary>
    Private Sub rdoKokyaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rdoKokyaku.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub rdoKaisya_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rdoKaisya.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtTouroku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTouroku.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    ''' <summary>
    ''' On the era list Enter moves focus away, which also triggers lstNengo_Validating below.
    ''' </summary>
    Private Sub lstNengo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstNengo.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtMakar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMakar.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtCarName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCarName.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtBodyKNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBodyKNo.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtBodyNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBodyNo.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtKg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKg.KeyPress

        ' And binds tighter than Or, so three character groups are rejected: 32–44, anything above
        ' 57, and 47. Control characters below 32, '-' (45), '.' (46) and digits 48–57 get
        ' through. For example 'a' (97) is blocked, '.' is accepted and '/' is blocked.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 - から 9以外の時は受け付けない
            e.Handled = True
        End If

        ' Enter (13) is below 32, so the filter above lets it through and this block turns it into
        ' Tab.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtEg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEg.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtKm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKm.KeyPress

        ' The range here stops at 48, so '-' and '.' are rejected as well. Only digits and control
        ' characters such as Backspace and Enter get through.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(48) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtKataSitei_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKataSitei.KeyPress

        ' Same digits-only rule as txtKm: '-' and '.' are refused.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(48) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtRKubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRKubun.KeyPress

        ' Same rule as txtKg: digits, '-' and '.' are allowed.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtIro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIro.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub cboSyokuyu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboSyokuyu.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub cboKokino_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboKokino.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtSMemo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSMemo.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    ''' <summary>
    ''' The tooltip text tells the user to double-click the box. It is set again on each hover.
    ''' </summary>
    Private Sub txtTouroku_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTouroku.MouseHover

        Call ttip3.SetToolTip(txtTouroku, "ダブルクリック")
    End Sub

    Private Sub txtMakar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMakar.MouseHover

        Call ttip3.SetToolTip(txtMakar, "ダブルクリック")
    End Sub

    Private Sub txtYuko_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYuko.MouseHover

        Call ttip3.SetToolTip(txtYuko, "ダブルクリック")
    End Sub

    ''' <summary>
    ''' Looks for the typed maker among the Name values of DsCarTyp1.M_TCarSec. On an exact match it
    ''' sets m_Cflg and selects the same position in cboDatMaka, which only works if the combo lists
    ''' the rows in table order.
    ''' </summary>
    Private Sub txtMakar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMakar.TextChanged

        Dim i, Lispos As Integer
        i = DsCarTyp1.M_TCarSec.Count

        Lispos = -1

        ' The flag is cleared first, so any edit that no longer matches exactly leaves m_Cflg
        ' False for the Enter/Leave handlers.
        m_Cflg = False

        ' An empty maker lets the user pick from the combo directly.
        If txtMakar.Text = vbNullString Then
            cboDatMaka.Enabled = True
            Exit Sub
        End If

        Dim rStr As String = vbNullString

        ' Linear scan. With no match the loop ends with Lispos equal to the row count, but the
        ' m_Cflg check below stops that value from being used.
        For Lispos = 0 To i - 1
            rStr = DsCarTyp1.M_TCarSec.Rows.Item(Lispos).Item("Name")
            If rStr = txtMakar.Text Then
                m_Cflg = True
                Exit For
            End If
        Next

        If m_Cflg = True Then
            ' Example: if the text equals the Name in row 3, the combo shows index 3.
            cboDatMaka.SelectedIndex = Lispos
        End If

    End Sub

    ''' <summary>
    ''' The combo is locked whenever the car group is shown, and it is only enabled again through
    ''' the maker text handlers.
    ''' </summary>
    Private Sub grpCar1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCar1.VisibleChanged
        If grpCar1.Visible = True Then
            cboDatMaka.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With a matched maker the combo stays locked on the selection TextChanged made. Unmatched
    ''' text resets the combo to its first entry and unlocks it so the user can choose.
    ''' </summary>
    Private Sub txtMakar_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMakar.Enter
        If txtMakar.Text = vbNullString Then
            Exit Sub
        Else
            If m_Cflg = True Then
                cboDatMaka.Enabled = False
            Else
                cboDatMaka.SelectedIndex = 0
                cboDatMaka.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as on Enter, applied again when focus leaves, so the combo state matches the final
    ''' text.
    ''' </summary>
    Private Sub txtMakar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMakar.Leave
        If txtMakar.Text = vbNullString Then
            Exit Sub
        Else
            If m_Cflg = True Then
                cboDatMaka.Enabled = False
            Else
                cboDatMaka.SelectedIndex = 0
                cboDatMaka.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the first-registration string in g_Kokyaku.Syonendo from the era list, the year box
    ''' and TextBox1 (month).
    ''' </summary>
    Private Sub lstNengo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles lstNengo.Validating

        ' IsNumeric is False for empty or non-numeric year text, and in that case Syonendo is left
        ' as it was.
        If Not IsNumeric(txtSyonen.Text) Then Exit Sub

        If txtSyonen.Text <> vbNullString Then
            ' The year is rewritten in the box itself through nmFormt with 2, so the user sees the
            ' formatted value.
            txtSyonen.Text = nmFormt(txtSyonen.Text, 2)

            Dim rNengo As String = lstNengo.Text
            Dim rTmpS1 As String = txtSyonen.Text.Trim.ToString & "年"
            Dim rTmpS2 As String = Me.TextBox1.Text.Trim.ToString & "月"

            ' The month is not checked. For example, era 令和, year "03" and month "4" give 令和03年4月,
            ' while an empty month box gives 令和03年月.
            g_Kokyaku.Syonendo = rNengo + rTmpS1 + rTmpS2
        End If
    End Sub

    Private Sub txtPost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPost.KeyPress

        ' Postcode keeps the txtKg rule: digits, '-' and '.' are accepted, and spaces and letters
        ' are refused.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub


    Private Sub txtTEL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTEL.KeyPress

        ' Phone numbers use the same rule, so a value such as 03-1234-5678 can be typed but
        ' brackets or spaces cannot.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

    Private Sub txtFAX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFAX.KeyPress

        ' Fax uses the same character rule as phone, including '-' and '.'.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) Or _
            e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            ' ｽﾍﾟｰｽ以下、 

            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab) 'rgデータをEnter押下時TAB変更
        End If
    End Sub

End Class
