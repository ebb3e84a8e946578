Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナ で生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKokyaku))
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.grpKubun = New System.Windows.Forms.GroupBox
        Me.rdoKaisya = New System.Windows.Forms.RadioButton
        Me.rdoKokyaku = New System.Windows.Forms.RadioButton
        Me.lblKubun = New System.Windows.Forms.Label
        Me.lblKNo = New System.Windows.Forms.Label
        Me.DsKokyaku1 = New DranoRix.DsKokyaku
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.txtKCell = New System.Windows.Forms.TextBox
        Me.lblKCell2 = New System.Windows.Forms.Label
        Me.txtKPost = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtKFAX = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtKTEL = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtKJyusyo2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtKJyusyo1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtKName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtKMemo = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.grp22 = New System.Windows.Forms.GroupBox
        Me.lblKCell = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lblMemo = New System.Windows.Forms.Label
        Me.grp1 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtCell = New System.Windows.Forms.TextBox
        Me.lblCell = New System.Windows.Forms.Label
        Me.txtPost = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFAX = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTEL = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtJyusyo2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJyusyo1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.grp11 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblKName = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblSyasyuID = New System.Windows.Forms.Label
        Me.btnCarDel = New System.Windows.Forms.Button
        Me.lstSaryoNo = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblNyuDay = New System.Windows.Forms.Label
        Me.DsSyaryou1 = New DranoRix.DsSyaryou
        Me.Label33 = New System.Windows.Forms.Label
        Me.grpCar2 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblSyasyu = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.lblDatSyasyu = New System.Windows.Forms.Label
        Me.lblDatMaka = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.grpCar1 = New System.Windows.Forms.GroupBox
        Me.txtYuko = New System.Windows.Forms.TextBox
        Me.cboSyokuyu = New System.Windows.Forms.ComboBox
        Me.cboKokino = New System.Windows.Forms.ComboBox
        Me.lstNengo = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.lblSNo = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtBodyNo = New System.Windows.Forms.TextBox
        Me.txtSMemo = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtKm = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtKataSitei = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtTouroku = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtKg = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtIro = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtRKubun = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtEg = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtBodyKNo = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtSyonen = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtCarName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtMakar = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboSyasyu = New System.Windows.Forms.ComboBox
        Me.DsSyasyu1 = New DranoRix.DsSyasyu
        Me.Label101 = New System.Windows.Forms.Label
        Me.cboDatMaka = New System.Windows.Forms.ComboBox
        Me.DsCarTyp1 = New DranoRix.DsCarTyp
        Me.cboDatSyasyu = New System.Windows.Forms.ComboBox
        Me.DsCarSyurui1 = New DranoRix.DsCarSyurui
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnuKokyakuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuKokyaku = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.gb3 = New System.Windows.Forms.GroupBox
        Me.lstKokyakuN = New System.Windows.Forms.ListBox
        Me.rdoKaisyaN = New System.Windows.Forms.RadioButton
        Me.rdoKokyakuN = New System.Windows.Forms.RadioButton
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.DsKokino1 = New DranoRix.DsKokino
        Me.DsMaker1 = New DranoRix.DsMaker
        Me.DsNengo1 = New DranoRix.DsNengo
        Me.DsPSyurui1 = New DranoRix.DsPSyurui
        Me.DsTouroku1 = New DranoRix.DsTouroku
        Me.ttip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuKJPrint = New System.Windows.Forms.MenuItem
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpKubun.SuspendLayout()
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp2.SuspendLayout()
        Me.grp22.SuspendLayout()
        Me.grp1.SuspendLayout()
        Me.grp11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCar2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpCar1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarSyurui1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb3.SuspendLayout()
        CType(Me.DsKokino1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNengo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPSyurui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT TNo, Touroku FROM [M_TRegistPlace ]"
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE [M_TRegistPlace ] SET TNo = ?, Touroku = ? WHERE (TNo = ?) AND (Touroku =" & _
            " ? OR ? IS NULL AND Touroku IS NULL)"
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("TNo", System.Data.OleDb.OleDbType.[Double], 0, "TNo"), New System.Data.OleDb.OleDbParameter("Touroku", System.Data.OleDb.OleDbType.VarWChar, 255, "Touroku"), New System.Data.OleDb.OleDbParameter("Original_TNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Touroku", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Touroku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Touroku1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Touroku", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO [M_TRegistPlace ] (TNo, Touroku) VALUES (?, ?)"
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("TNo", System.Data.OleDb.OleDbType.[Double], 0, "TNo"), New System.Data.OleDb.OleDbParameter("Touroku", System.Data.OleDb.OleDbType.VarWChar, 255, "Touroku")})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM [M_TRegistPlace ] WHERE (TNo = ?) AND (Touroku = ? OR ? IS NULL AND T" & _
            "ouroku IS NULL)"
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_TNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Touroku", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Touroku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Touroku1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Touroku", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE M_TPKoukino SET KokinoNo = ?, 高機能塗装 = ? WHERE (KokinoNo = ?) AND (高機能塗装" & _
            " = ? OR ? IS NULL AND 高機能塗装 IS NULL)"
        Me.OleDbUpdateCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("KokinoNo", System.Data.OleDb.OleDbType.[Double], 0, "KokinoNo"), New System.Data.OleDb.OleDbParameter("高機能塗装", System.Data.OleDb.OleDbType.VarWChar, 255, "高機能塗装"), New System.Data.OleDb.OleDbParameter("Original_KokinoNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KokinoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_高機能塗装", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "高機能塗装", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_高機能塗装1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "高機能塗装", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO M_TPSyurui(PaintNo, 塗装種類) VALUES (?, ?)"
        Me.OleDbInsertCommand6.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PaintNo", System.Data.OleDb.OleDbType.[Integer], 0, "PaintNo"), New System.Data.OleDb.OleDbParameter("塗装種類", System.Data.OleDb.OleDbType.VarWChar, 255, "塗装種類")})
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT KokinoNo, 高機能塗装 FROM M_TPKoukino"
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE M_TPSyurui SET PaintNo = ?, 塗装種類 = ? WHERE (PaintNo = ?) AND (塗装" & _
            "種類 = ? OR ? IS NULL AND 塗装種類 IS NULL)"
        Me.OleDbUpdateCommand6.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PaintNo", System.Data.OleDb.OleDbType.[Integer], 0, "PaintNo"), New System.Data.OleDb.OleDbParameter("塗装種類", System.Data.OleDb.OleDbType.VarWChar, 255, "塗装種類"), New System.Data.OleDb.OleDbParameter("Original_PaintNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PaintNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_塗装種類", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "塗装種類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_塗装種類1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "塗装種類", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO M_TPKoukino(KokinoNo, 高機能塗装) VALUES (?, ?)"
        Me.OleDbInsertCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("KokinoNo", System.Data.OleDb.OleDbType.[Double], 0, "KokinoNo"), New System.Data.OleDb.OleDbParameter("高機能塗装", System.Data.OleDb.OleDbType.VarWChar, 255, "高機能塗装")})
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM M_TPKoukino WHERE (KokinoNo = ?) AND (高機能塗装 = ? OR ? IS N" & _
            "ULL AND 高機能塗装 IS NULL)"
        Me.OleDbDeleteCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_KokinoNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KokinoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_高機能塗装", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "高機能塗装", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_高機能塗装1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "高機能塗装", System.Data.DataRowVersion.Original, Nothing)})
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(899, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(132, 345)
        Me.Panel3.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(6, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 39)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "キャンセル"
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(6, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 39)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "OK"
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT MekarNo, [メーカー] FROM M_TMaker"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.grpKubun)
        Me.Panel1.Controls.Add(Me.lblKubun)
        Me.Panel1.Controls.Add(Me.lblKNo)
        Me.Panel1.Controls.Add(Me.grp2)
        Me.Panel1.Controls.Add(Me.txtKMemo)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.grp22)
        Me.Panel1.Controls.Add(Me.lblMemo)
        Me.Panel1.Controls.Add(Me.grp1)
        Me.Panel1.Controls.Add(Me.grp11)
        Me.Panel1.Location = New System.Drawing.Point(222, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(671, 345)
        Me.Panel1.TabIndex = 7
        '
        'grpKubun
        '
        Me.grpKubun.Controls.Add(Me.rdoKaisya)
        Me.grpKubun.Controls.Add(Me.rdoKokyaku)
        Me.grpKubun.Location = New System.Drawing.Point(126, 0)
        Me.grpKubun.Name = "grpKubun"
        Me.grpKubun.Size = New System.Drawing.Size(261, 30)
        Me.grpKubun.TabIndex = 38
        Me.grpKubun.TabStop = False
        '
        'rdoKaisya
        '
        Me.rdoKaisya.Location = New System.Drawing.Point(156, 9)
        Me.rdoKaisya.Name = "rdoKaisya"
        Me.rdoKaisya.Size = New System.Drawing.Size(87, 18)
        Me.rdoKaisya.TabIndex = 28
        Me.rdoKaisya.Text = "宛名　B"
        '
        'rdoKokyaku
        '
        Me.rdoKokyaku.Checked = True
        Me.rdoKokyaku.Location = New System.Drawing.Point(12, 9)
        Me.rdoKokyaku.Name = "rdoKokyaku"
        Me.rdoKokyaku.Size = New System.Drawing.Size(72, 18)
        Me.rdoKokyaku.TabIndex = 27
        Me.rdoKokyaku.TabStop = True
        Me.rdoKokyaku.Text = "宛名　A"
        '
        'lblKubun
        '
        Me.lblKubun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKubun.Location = New System.Drawing.Point(66, 6)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(54, 21)
        Me.lblKubun.TabIndex = 37
        Me.lblKubun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKNo
        '
        Me.lblKNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KNo", True))
        Me.lblKNo.Location = New System.Drawing.Point(9, 6)
        Me.lblKNo.Name = "lblKNo"
        Me.lblKNo.Size = New System.Drawing.Size(54, 21)
        Me.lblKNo.TabIndex = 22
        Me.lblKNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DsKokyaku1
        '
        Me.DsKokyaku1.DataSetName = "DsKokyaku"
        Me.DsKokyaku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKokyaku1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.Button4)
        Me.grp2.Controls.Add(Me.txtKCell)
        Me.grp2.Controls.Add(Me.lblKCell2)
        Me.grp2.Controls.Add(Me.txtKPost)
        Me.grp2.Controls.Add(Me.Label13)
        Me.grp2.Controls.Add(Me.txtKFAX)
        Me.grp2.Controls.Add(Me.Label10)
        Me.grp2.Controls.Add(Me.txtKTEL)
        Me.grp2.Controls.Add(Me.Label9)
        Me.grp2.Controls.Add(Me.txtKJyusyo2)
        Me.grp2.Controls.Add(Me.Label5)
        Me.grp2.Controls.Add(Me.txtKJyusyo1)
        Me.grp2.Controls.Add(Me.Label6)
        Me.grp2.Controls.Add(Me.txtKName)
        Me.grp2.Controls.Add(Me.Label1)
        Me.grp2.Location = New System.Drawing.Point(9, 162)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(621, 126)
        Me.grp2.TabIndex = 20
        Me.grp2.TabStop = False
        Me.grp2.Text = "会社　（宛名　B）"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 99)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 24)
        Me.Button4.TabIndex = 34
        Me.Button4.Text = "郵便番号・住所　検索"
        '
        'txtKCell
        '
        Me.txtKCell.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKCell.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKCell.Location = New System.Drawing.Point(474, 99)
        Me.txtKCell.MaxLength = 50
        Me.txtKCell.Name = "txtKCell"
        Me.txtKCell.Size = New System.Drawing.Size(135, 22)
        Me.txtKCell.TabIndex = 32
        '
        'lblKCell2
        '
        Me.lblKCell2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKCell2.Location = New System.Drawing.Point(432, 96)
        Me.lblKCell2.Name = "lblKCell2"
        Me.lblKCell2.Size = New System.Drawing.Size(180, 27)
        Me.lblKCell2.TabIndex = 33
        Me.lblKCell2.Text = "携帯："
        Me.lblKCell2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKPost
        '
        Me.txtKPost.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKPost.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKPost.Location = New System.Drawing.Point(474, 18)
        Me.txtKPost.MaxLength = 50
        Me.txtKPost.Name = "txtKPost"
        Me.txtKPost.Size = New System.Drawing.Size(135, 22)
        Me.txtKPost.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Location = New System.Drawing.Point(432, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 27)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = " 　〒："
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKFAX
        '
        Me.txtKFAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKFAX.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKFAX.Location = New System.Drawing.Point(474, 72)
        Me.txtKFAX.MaxLength = 50
        Me.txtKFAX.Name = "txtKFAX"
        Me.txtKFAX.Size = New System.Drawing.Size(135, 22)
        Me.txtKFAX.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Location = New System.Drawing.Point(432, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 27)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = " FAX："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKTEL
        '
        Me.txtKTEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKTEL.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKTEL.Location = New System.Drawing.Point(474, 45)
        Me.txtKTEL.MaxLength = 50
        Me.txtKTEL.Name = "txtKTEL"
        Me.txtKTEL.Size = New System.Drawing.Size(135, 22)
        Me.txtKTEL.TabIndex = 26
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Location = New System.Drawing.Point(432, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 27)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = " TEL："
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKJyusyo2
        '
        Me.txtKJyusyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKJyusyo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKJyusyo2.Location = New System.Drawing.Point(54, 72)
        Me.txtKJyusyo2.MaxLength = 50
        Me.txtKJyusyo2.Name = "txtKJyusyo2"
        Me.txtKJyusyo2.Size = New System.Drawing.Size(372, 22)
        Me.txtKJyusyo2.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Location = New System.Drawing.Point(3, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(426, 27)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = " 住所２："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKJyusyo1
        '
        Me.txtKJyusyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKJyusyo1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKJyusyo1.Location = New System.Drawing.Point(54, 45)
        Me.txtKJyusyo1.MaxLength = 50
        Me.txtKJyusyo1.Name = "txtKJyusyo1"
        Me.txtKJyusyo1.Size = New System.Drawing.Size(372, 22)
        Me.txtKJyusyo1.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Location = New System.Drawing.Point(3, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(426, 27)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = " 住所１："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKName
        '
        Me.txtKName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKName.Location = New System.Drawing.Point(54, 18)
        Me.txtKName.MaxLength = 50
        Me.txtKName.Name = "txtKName"
        Me.txtKName.Size = New System.Drawing.Size(372, 22)
        Me.txtKName.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(3, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(426, 27)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = " 会社名："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKMemo
        '
        Me.txtKMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKMemo.Location = New System.Drawing.Point(66, 291)
        Me.txtKMemo.MaxLength = 150
        Me.txtKMemo.Multiline = True
        Me.txtKMemo.Name = "txtKMemo"
        Me.txtKMemo.Size = New System.Drawing.Size(558, 36)
        Me.txtKMemo.TabIndex = 39
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Location = New System.Drawing.Point(9, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(618, 42)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = " 備考："
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp22
        '
        Me.grp22.Controls.Add(Me.lblKCell)
        Me.grp22.Controls.Add(Me.Label97)
        Me.grp22.Controls.Add(Me.Label58)
        Me.grp22.Controls.Add(Me.Label57)
        Me.grp22.Controls.Add(Me.Label56)
        Me.grp22.Controls.Add(Me.Label55)
        Me.grp22.Controls.Add(Me.Label54)
        Me.grp22.Controls.Add(Me.Label53)
        Me.grp22.Controls.Add(Me.Label47)
        Me.grp22.Controls.Add(Me.Label48)
        Me.grp22.Controls.Add(Me.Label49)
        Me.grp22.Controls.Add(Me.Label50)
        Me.grp22.Controls.Add(Me.Label51)
        Me.grp22.Controls.Add(Me.Label52)
        Me.grp22.Location = New System.Drawing.Point(9, 162)
        Me.grp22.Name = "grp22"
        Me.grp22.Size = New System.Drawing.Size(621, 126)
        Me.grp22.TabIndex = 28
        Me.grp22.TabStop = False
        Me.grp22.Text = "宛名　B"
        '
        'lblKCell
        '
        Me.lblKCell.BackColor = System.Drawing.SystemColors.Info
        Me.lblKCell.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaCell", True))
        Me.lblKCell.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKCell.Location = New System.Drawing.Point(468, 99)
        Me.lblKCell.Name = "lblKCell"
        Me.lblKCell.Size = New System.Drawing.Size(138, 21)
        Me.lblKCell.TabIndex = 41
        Me.lblKCell.Text = "Label41"
        Me.lblKCell.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label97.Location = New System.Drawing.Point(432, 96)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(180, 27)
        Me.Label97.TabIndex = 40
        Me.Label97.Text = " 携帯："
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Info
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaFAX", True))
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(468, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 21)
        Me.Label58.TabIndex = 39
        Me.Label58.Text = "Label41"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.Info
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaTEL", True))
        Me.Label57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(468, 45)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(138, 21)
        Me.Label57.TabIndex = 38
        Me.Label57.Text = "Label41"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Info
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaPost", True))
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(468, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(138, 21)
        Me.Label56.TabIndex = 37
        Me.Label56.Text = "Label41"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Info
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaJ2", True))
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(60, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(366, 21)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "Label41"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.Info
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaJ1", True))
        Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(60, 45)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(366, 21)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Label41"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Info
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.KaisyaN", True))
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(60, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(366, 21)
        Me.Label53.TabIndex = 32
        Me.Label53.Text = "Label41"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.Location = New System.Drawing.Point(432, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(180, 27)
        Me.Label47.TabIndex = 31
        Me.Label47.Text = " 　〒："
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.Location = New System.Drawing.Point(432, 69)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(180, 27)
        Me.Label48.TabIndex = 29
        Me.Label48.Text = " FAX："
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.Location = New System.Drawing.Point(432, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(180, 27)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = " TEL："
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Location = New System.Drawing.Point(3, 69)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(426, 27)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = " 住所２："
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.Location = New System.Drawing.Point(3, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(426, 27)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = " 住所１："
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.Location = New System.Drawing.Point(3, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(426, 27)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = " 会社名："
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.SystemColors.Info
        Me.lblMemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMemo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Memo", True))
        Me.lblMemo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo.Location = New System.Drawing.Point(66, 291)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(558, 36)
        Me.lblMemo.TabIndex = 35
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.Button3)
        Me.grp1.Controls.Add(Me.txtCell)
        Me.grp1.Controls.Add(Me.lblCell)
        Me.grp1.Controls.Add(Me.txtPost)
        Me.grp1.Controls.Add(Me.Label12)
        Me.grp1.Controls.Add(Me.txtFAX)
        Me.grp1.Controls.Add(Me.Label8)
        Me.grp1.Controls.Add(Me.txtTEL)
        Me.grp1.Controls.Add(Me.Label7)
        Me.grp1.Controls.Add(Me.txtJyusyo2)
        Me.grp1.Controls.Add(Me.Label4)
        Me.grp1.Controls.Add(Me.txtJyusyo1)
        Me.grp1.Controls.Add(Me.Label3)
        Me.grp1.Controls.Add(Me.txtName)
        Me.grp1.Controls.Add(Me.Label2)
        Me.grp1.Location = New System.Drawing.Point(9, 30)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(621, 126)
        Me.grp1.TabIndex = 21
        Me.grp1.TabStop = False
        Me.grp1.Text = "個人 （宛名　A）"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(3, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 24)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "郵便番号・住所　検索"
        '
        'txtCell
        '
        Me.txtCell.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCell.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtCell.Location = New System.Drawing.Point(471, 99)
        Me.txtCell.MaxLength = 50
        Me.txtCell.Name = "txtCell"
        Me.txtCell.Size = New System.Drawing.Size(135, 22)
        Me.txtCell.TabIndex = 28
        '
        'lblCell
        '
        Me.lblCell.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCell.Location = New System.Drawing.Point(429, 96)
        Me.lblCell.Name = "lblCell"
        Me.lblCell.Size = New System.Drawing.Size(180, 27)
        Me.lblCell.TabIndex = 29
        Me.lblCell.Text = "携帯："
        Me.lblCell.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPost
        '
        Me.txtPost.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPost.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtPost.Location = New System.Drawing.Point(471, 18)
        Me.txtPost.MaxLength = 50
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(135, 22)
        Me.txtPost.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Location = New System.Drawing.Point(429, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 27)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = " 　〒："
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFAX
        '
        Me.txtFAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFAX.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFAX.Location = New System.Drawing.Point(471, 72)
        Me.txtFAX.MaxLength = 50
        Me.txtFAX.Name = "txtFAX"
        Me.txtFAX.Size = New System.Drawing.Size(135, 22)
        Me.txtFAX.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Location = New System.Drawing.Point(429, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 27)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = " FAX："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTEL
        '
        Me.txtTEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEL.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTEL.Location = New System.Drawing.Point(471, 45)
        Me.txtTEL.MaxLength = 50
        Me.txtTEL.Name = "txtTEL"
        Me.txtTEL.Size = New System.Drawing.Size(135, 22)
        Me.txtTEL.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Location = New System.Drawing.Point(429, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 27)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = " TEL："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJyusyo2
        '
        Me.txtJyusyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJyusyo2.Location = New System.Drawing.Point(54, 72)
        Me.txtJyusyo2.MaxLength = 50
        Me.txtJyusyo2.Name = "txtJyusyo2"
        Me.txtJyusyo2.Size = New System.Drawing.Size(369, 22)
        Me.txtJyusyo2.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Location = New System.Drawing.Point(3, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(423, 27)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = " 住所２："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJyusyo1
        '
        Me.txtJyusyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJyusyo1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJyusyo1.Location = New System.Drawing.Point(54, 45)
        Me.txtJyusyo1.MaxLength = 50
        Me.txtJyusyo1.Name = "txtJyusyo1"
        Me.txtJyusyo1.Size = New System.Drawing.Size(369, 22)
        Me.txtJyusyo1.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Location = New System.Drawing.Point(3, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(423, 27)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = " 住所１："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtName.Location = New System.Drawing.Point(54, 18)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(369, 22)
        Me.txtName.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Location = New System.Drawing.Point(3, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(423, 27)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = " 顧客名："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp11
        '
        Me.grp11.Controls.Add(Me.Label46)
        Me.grp11.Controls.Add(Me.Label45)
        Me.grp11.Controls.Add(Me.Label44)
        Me.grp11.Controls.Add(Me.Label43)
        Me.grp11.Controls.Add(Me.Label42)
        Me.grp11.Controls.Add(Me.Label41)
        Me.grp11.Controls.Add(Me.lblKName)
        Me.grp11.Controls.Add(Me.Label34)
        Me.grp11.Controls.Add(Me.Label35)
        Me.grp11.Controls.Add(Me.Label36)
        Me.grp11.Controls.Add(Me.Label37)
        Me.grp11.Controls.Add(Me.Label38)
        Me.grp11.Controls.Add(Me.Label39)
        Me.grp11.Controls.Add(Me.Label40)
        Me.grp11.Location = New System.Drawing.Point(9, 30)
        Me.grp11.Name = "grp11"
        Me.grp11.Size = New System.Drawing.Size(621, 126)
        Me.grp11.TabIndex = 27
        Me.grp11.TabStop = False
        Me.grp11.Text = "宛名　A"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Info
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Cell", True))
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(465, 99)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(138, 21)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "Label41"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Info
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.FAX", True))
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(465, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(138, 21)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "Label41"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Info
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.TEL", True))
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(465, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(138, 21)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "Label41"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Info
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Post", True))
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(465, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(138, 21)
        Me.Label43.TabIndex = 33
        Me.Label43.Text = "Label41"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Info
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Jyusyo2", True))
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(57, 72)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(366, 21)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = "Label41"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Info
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Jyusyo1", True))
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(57, 45)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(366, 21)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "Label41"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKName
        '
        Me.lblKName.BackColor = System.Drawing.SystemColors.Info
        Me.lblKName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsKokyaku1, "Kokyaku_Jyouhou.Namae", True))
        Me.lblKName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKName.Location = New System.Drawing.Point(57, 18)
        Me.lblKName.Name = "lblKName"
        Me.lblKName.Size = New System.Drawing.Size(366, 21)
        Me.lblKName.TabIndex = 30
        Me.lblKName.Text = "Label41"
        Me.lblKName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.Location = New System.Drawing.Point(429, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(180, 27)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "携帯："
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.Location = New System.Drawing.Point(429, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(180, 27)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = " 　〒："
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.Location = New System.Drawing.Point(429, 69)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(180, 27)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = " FAX："
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.Location = New System.Drawing.Point(429, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(180, 27)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = " TEL："
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.Location = New System.Drawing.Point(3, 69)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(423, 27)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = " 住所２："
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.Location = New System.Drawing.Point(3, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(423, 27)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = " 住所１："
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.Location = New System.Drawing.Point(3, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(423, 27)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = " 顧客名："
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT PaintNo, 塗装種類 FROM M_TPSyurui"
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM M_TPSyurui WHERE (PaintNo = ?) AND (塗装種類 = ? OR ? IS NULL AND" & _
            " 塗装種類 IS NULL)"
        Me.OleDbDeleteCommand6.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_PaintNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PaintNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_塗装種類", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "塗装種類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_塗装種類1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "塗装種類", System.Data.DataRowVersion.Original, Nothing)})
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblSyasyuID)
        Me.Panel2.Controls.Add(Me.btnCarDel)
        Me.Panel2.Controls.Add(Me.lstSaryoNo)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.lblNyuDay)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.grpCar2)
        Me.Panel2.Controls.Add(Me.grpCar1)
        Me.Panel2.Location = New System.Drawing.Point(222, 354)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(809, 351)
        Me.Panel2.TabIndex = 9
        '
        'lblSyasyuID
        '
        Me.lblSyasyuID.BackColor = System.Drawing.SystemColors.Info
        Me.lblSyasyuID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSyasyuID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyasyuID.Location = New System.Drawing.Point(225, 303)
        Me.lblSyasyuID.Name = "lblSyasyuID"
        Me.lblSyasyuID.Size = New System.Drawing.Size(102, 21)
        Me.lblSyasyuID.TabIndex = 111
        Me.lblSyasyuID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyasyuID.Visible = False
        '
        'btnCarDel
        '
        Me.btnCarDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCarDel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCarDel.Location = New System.Drawing.Point(6, 222)
        Me.btnCarDel.Name = "btnCarDel"
        Me.btnCarDel.Size = New System.Drawing.Size(156, 30)
        Me.btnCarDel.TabIndex = 106
        Me.btnCarDel.Text = "車両データ削除"
        '
        'lstSaryoNo
        '
        Me.lstSaryoNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSaryoNo.ItemHeight = 15
        Me.lstSaryoNo.Location = New System.Drawing.Point(6, 27)
        Me.lstSaryoNo.Name = "lstSaryoNo"
        Me.lstSaryoNo.Size = New System.Drawing.Size(153, 124)
        Me.lstSaryoNo.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Location = New System.Drawing.Point(3, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(162, 150)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = " 登録番号："
        '
        'lblNyuDay
        '
        Me.lblNyuDay.BackColor = System.Drawing.SystemColors.Info
        Me.lblNyuDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNyuDay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.NyuDay", True))
        Me.lblNyuDay.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyuDay.Location = New System.Drawing.Point(6, 186)
        Me.lblNyuDay.Name = "lblNyuDay"
        Me.lblNyuDay.Size = New System.Drawing.Size(153, 21)
        Me.lblNyuDay.TabIndex = 105
        Me.lblNyuDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DsSyaryou1
        '
        Me.DsSyaryou1.DataSetName = "DsSyaryou"
        Me.DsSyaryou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSyaryou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.Location = New System.Drawing.Point(3, 168)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(162, 48)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = " 入力日："
        '
        'grpCar2
        '
        Me.grpCar2.Controls.Add(Me.GroupBox2)
        Me.grpCar2.Controls.Add(Me.Label93)
        Me.grpCar2.Controls.Add(Me.Label92)
        Me.grpCar2.Controls.Add(Me.Label91)
        Me.grpCar2.Controls.Add(Me.Label90)
        Me.grpCar2.Controls.Add(Me.Label89)
        Me.grpCar2.Controls.Add(Me.Label88)
        Me.grpCar2.Controls.Add(Me.Label87)
        Me.grpCar2.Controls.Add(Me.Label86)
        Me.grpCar2.Controls.Add(Me.Label85)
        Me.grpCar2.Controls.Add(Me.Label84)
        Me.grpCar2.Controls.Add(Me.Label83)
        Me.grpCar2.Controls.Add(Me.Label82)
        Me.grpCar2.Controls.Add(Me.Label81)
        Me.grpCar2.Controls.Add(Me.Label80)
        Me.grpCar2.Controls.Add(Me.Label79)
        Me.grpCar2.Controls.Add(Me.Label78)
        Me.grpCar2.Controls.Add(Me.Label59)
        Me.grpCar2.Controls.Add(Me.Label60)
        Me.grpCar2.Controls.Add(Me.Label61)
        Me.grpCar2.Controls.Add(Me.Label62)
        Me.grpCar2.Controls.Add(Me.Label63)
        Me.grpCar2.Controls.Add(Me.Label64)
        Me.grpCar2.Controls.Add(Me.Label65)
        Me.grpCar2.Controls.Add(Me.Label66)
        Me.grpCar2.Controls.Add(Me.Label67)
        Me.grpCar2.Controls.Add(Me.Label68)
        Me.grpCar2.Controls.Add(Me.Label69)
        Me.grpCar2.Controls.Add(Me.Label70)
        Me.grpCar2.Controls.Add(Me.Label71)
        Me.grpCar2.Controls.Add(Me.Label72)
        Me.grpCar2.Controls.Add(Me.Label73)
        Me.grpCar2.Controls.Add(Me.Label74)
        Me.grpCar2.Controls.Add(Me.Label75)
        Me.grpCar2.Controls.Add(Me.Label76)
        Me.grpCar2.Controls.Add(Me.Label77)
        Me.grpCar2.Location = New System.Drawing.Point(168, 3)
        Me.grpCar2.Name = "grpCar2"
        Me.grpCar2.Size = New System.Drawing.Size(615, 297)
        Me.grpCar2.TabIndex = 59
        Me.grpCar2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.lblSyasyu)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.lblDatSyasyu)
        Me.GroupBox2.Controls.Add(Me.lblDatMaka)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(603, 48)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "使用データ選択"
        '
        'lblSyasyu
        '
        Me.lblSyasyu.BackColor = System.Drawing.SystemColors.Info
        Me.lblSyasyu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSyasyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyasyu.Location = New System.Drawing.Point(48, 18)
        Me.lblSyasyu.Name = "lblSyasyu"
        Me.lblSyasyu.Size = New System.Drawing.Size(102, 21)
        Me.lblSyasyu.TabIndex = 110
        Me.lblSyasyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(3, 15)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(150, 30)
        Me.Label103.TabIndex = 109
        Me.Label103.Text = "車　種："
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDatSyasyu
        '
        Me.lblDatSyasyu.BackColor = System.Drawing.SystemColors.Info
        Me.lblDatSyasyu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDatSyasyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDatSyasyu.Location = New System.Drawing.Point(423, 18)
        Me.lblDatSyasyu.Name = "lblDatSyasyu"
        Me.lblDatSyasyu.Size = New System.Drawing.Size(171, 21)
        Me.lblDatSyasyu.TabIndex = 108
        Me.lblDatSyasyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDatMaka
        '
        Me.lblDatMaka.BackColor = System.Drawing.SystemColors.Info
        Me.lblDatMaka.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDatMaka.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDatMaka.Location = New System.Drawing.Point(225, 18)
        Me.lblDatMaka.Name = "lblDatMaka"
        Me.lblDatMaka.Size = New System.Drawing.Size(156, 21)
        Me.lblDatMaka.TabIndex = 107
        Me.lblDatMaka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(384, 15)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(213, 30)
        Me.Label99.TabIndex = 106
        Me.Label99.Text = " 車種："
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(153, 15)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(231, 30)
        Me.Label100.TabIndex = 105
        Me.Label100.Text = "メーカー名："
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.SystemColors.Info
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Syamei", True))
        Me.Label93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(294, 42)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(312, 21)
        Me.Label93.TabIndex = 108
        Me.Label93.Text = "Label41"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.Info
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label92.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Bikou", True))
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(69, 180)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(534, 54)
        Me.Label92.TabIndex = 107
        Me.Label92.Text = "Label41"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.Info
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label91.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Koukinou", True))
        Me.Label91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(462, 150)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(141, 21)
        Me.Label91.TabIndex = 106
        Me.Label91.Text = "Label41"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.SystemColors.Info
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.IroSyurui", True))
        Me.Label90.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(252, 150)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(129, 21)
        Me.Label90.TabIndex = 105
        Me.Label90.Text = "Label41"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.SystemColors.Info
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.IroNo", True))
        Me.Label89.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(69, 150)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(114, 21)
        Me.Label89.TabIndex = 104
        Me.Label89.Text = "Label41"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.SystemColors.Info
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label88.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Yuko", True))
        Me.Label88.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(462, 123)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(141, 21)
        Me.Label88.TabIndex = 103
        Me.Label88.Text = "Label41"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.SystemColors.Info
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Ruibetu", True))
        Me.Label87.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(252, 123)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(132, 21)
        Me.Label87.TabIndex = 102
        Me.Label87.Text = "Label41"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.Info
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.KataSitei", True))
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(69, 123)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(114, 21)
        Me.Label86.TabIndex = 101
        Me.Label86.Text = "Label41"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.SystemColors.Info
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Soukou", True))
        Me.Label85.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(462, 96)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(120, 21)
        Me.Label85.TabIndex = 100
        Me.Label85.Text = "Label41"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.SystemColors.Info
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Eg", True))
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(252, 96)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(132, 21)
        Me.Label84.TabIndex = 99
        Me.Label84.Text = "Label41"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.SystemColors.Info
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Syajyu", True))
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(69, 96)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(93, 21)
        Me.Label83.TabIndex = 98
        Me.Label83.Text = "Label41"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.Info
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.SyataiNo", True))
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(291, 69)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(315, 21)
        Me.Label82.TabIndex = 97
        Me.Label82.Text = "Label41"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.SystemColors.Info
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Katasiki", True))
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(69, 69)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(201, 21)
        Me.Label81.TabIndex = 96
        Me.Label81.Text = "Label41"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.Info
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Syonendo", True))
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(294, 15)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(204, 21)
        Me.Label80.TabIndex = 95
        Me.Label80.Text = "Label41"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Info
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Meka", True))
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(69, 42)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(171, 21)
        Me.Label79.TabIndex = 94
        Me.Label79.Text = "Label41"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Info
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.Touroku", True))
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(69, 15)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(171, 21)
        Me.Label78.TabIndex = 93
        Me.Label78.Text = "Label41"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.SNo", True))
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(558, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(51, 27)
        Me.Label59.TabIndex = 92
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(582, 102)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(27, 15)
        Me.Label60.TabIndex = 91
        Me.Label60.Text = "Km"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(165, 102)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(21, 15)
        Me.Label61.TabIndex = 90
        Me.Label61.Text = "Kg"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(273, 75)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(15, 15)
        Me.Label62.TabIndex = 89
        Me.Label62.Text = "-"
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.Location = New System.Drawing.Point(3, 174)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(606, 66)
        Me.Label63.TabIndex = 87
        Me.Label63.Text = " 備　考："
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.Location = New System.Drawing.Point(387, 93)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(222, 27)
        Me.Label64.TabIndex = 85
        Me.Label64.Text = " 走行距離："
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.Location = New System.Drawing.Point(3, 120)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(186, 27)
        Me.Label65.TabIndex = 83
        Me.Label65.Text = " 型式指定："
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.Location = New System.Drawing.Point(3, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(240, 27)
        Me.Label66.TabIndex = 81
        Me.Label66.Text = " 登録番号："
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.Location = New System.Drawing.Point(387, 147)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(222, 27)
        Me.Label67.TabIndex = 79
        Me.Label67.Text = " 高機能塗装："
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.Location = New System.Drawing.Point(189, 147)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(198, 27)
        Me.Label68.TabIndex = 77
        Me.Label68.Text = " 色　種："
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.Location = New System.Drawing.Point(3, 93)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(186, 27)
        Me.Label69.TabIndex = 75
        Me.Label69.Text = " 車　重："
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.Location = New System.Drawing.Point(3, 147)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(186, 27)
        Me.Label70.TabIndex = 73
        Me.Label70.Text = " 色番号："
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.Location = New System.Drawing.Point(387, 120)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(222, 27)
        Me.Label71.TabIndex = 71
        Me.Label71.Text = " 車検有効日："
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.Location = New System.Drawing.Point(189, 120)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(198, 27)
        Me.Label72.TabIndex = 69
        Me.Label72.Text = " 類別区分："
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.Location = New System.Drawing.Point(189, 93)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(198, 27)
        Me.Label73.TabIndex = 67
        Me.Label73.Text = " エンジン："
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.Location = New System.Drawing.Point(3, 66)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(606, 27)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = " 車体番号："
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.Location = New System.Drawing.Point(243, 12)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(258, 27)
        Me.Label75.TabIndex = 63
        Me.Label75.Text = " 初年度："
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.Location = New System.Drawing.Point(243, 39)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(366, 27)
        Me.Label76.TabIndex = 61
        Me.Label76.Text = " 車　名："
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.Location = New System.Drawing.Point(3, 39)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(240, 27)
        Me.Label77.TabIndex = 59
        Me.Label77.Text = " ﾒｰｶｰ名："
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpCar1
        '
        Me.grpCar1.Controls.Add(Me.txtYuko)
        Me.grpCar1.Controls.Add(Me.cboSyokuyu)
        Me.grpCar1.Controls.Add(Me.cboKokino)
        Me.grpCar1.Controls.Add(Me.lstNengo)
        Me.grpCar1.Controls.Add(Me.Label95)
        Me.grpCar1.Controls.Add(Me.TextBox1)
        Me.grpCar1.Controls.Add(Me.Label94)
        Me.grpCar1.Controls.Add(Me.lblSNo)
        Me.grpCar1.Controls.Add(Me.Label32)
        Me.grpCar1.Controls.Add(Me.Label31)
        Me.grpCar1.Controls.Add(Me.Label30)
        Me.grpCar1.Controls.Add(Me.txtBodyNo)
        Me.grpCar1.Controls.Add(Me.txtSMemo)
        Me.grpCar1.Controls.Add(Me.Label29)
        Me.grpCar1.Controls.Add(Me.txtKm)
        Me.grpCar1.Controls.Add(Me.Label28)
        Me.grpCar1.Controls.Add(Me.txtKataSitei)
        Me.grpCar1.Controls.Add(Me.Label27)
        Me.grpCar1.Controls.Add(Me.txtTouroku)
        Me.grpCar1.Controls.Add(Me.Label26)
        Me.grpCar1.Controls.Add(Me.Label25)
        Me.grpCar1.Controls.Add(Me.Label24)
        Me.grpCar1.Controls.Add(Me.txtKg)
        Me.grpCar1.Controls.Add(Me.Label23)
        Me.grpCar1.Controls.Add(Me.txtIro)
        Me.grpCar1.Controls.Add(Me.Label22)
        Me.grpCar1.Controls.Add(Me.Label21)
        Me.grpCar1.Controls.Add(Me.txtRKubun)
        Me.grpCar1.Controls.Add(Me.Label20)
        Me.grpCar1.Controls.Add(Me.txtEg)
        Me.grpCar1.Controls.Add(Me.Label19)
        Me.grpCar1.Controls.Add(Me.txtBodyKNo)
        Me.grpCar1.Controls.Add(Me.Label18)
        Me.grpCar1.Controls.Add(Me.txtSyonen)
        Me.grpCar1.Controls.Add(Me.Label17)
        Me.grpCar1.Controls.Add(Me.txtCarName)
        Me.grpCar1.Controls.Add(Me.Label16)
        Me.grpCar1.Controls.Add(Me.txtMakar)
        Me.grpCar1.Controls.Add(Me.Label14)
        Me.grpCar1.Controls.Add(Me.GroupBox1)
        Me.grpCar1.Location = New System.Drawing.Point(168, 3)
        Me.grpCar1.Name = "grpCar1"
        Me.grpCar1.Size = New System.Drawing.Size(615, 297)
        Me.grpCar1.TabIndex = 58
        Me.grpCar1.TabStop = False
        '
        'txtYuko
        '
        Me.txtYuko.BackColor = System.Drawing.SystemColors.Info
        Me.txtYuko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYuko.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtYuko.Location = New System.Drawing.Point(465, 123)
        Me.txtYuko.MaxLength = 10
        Me.txtYuko.Name = "txtYuko"
        Me.txtYuko.Size = New System.Drawing.Size(141, 22)
        Me.txtYuko.TabIndex = 100
        Me.txtYuko.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboSyokuyu
        '
        Me.cboSyokuyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSyokuyu.Location = New System.Drawing.Point(243, 150)
        Me.cboSyokuyu.Name = "cboSyokuyu"
        Me.cboSyokuyu.Size = New System.Drawing.Size(138, 23)
        Me.cboSyokuyu.TabIndex = 99
        '
        'cboKokino
        '
        Me.cboKokino.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKokino.Location = New System.Drawing.Point(465, 150)
        Me.cboKokino.Name = "cboKokino"
        Me.cboKokino.Size = New System.Drawing.Size(135, 23)
        Me.cboKokino.TabIndex = 98
        Me.cboKokino.Text = "ComboBox1"
        '
        'lstNengo
        '
        Me.lstNengo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstNengo.Location = New System.Drawing.Point(297, 14)
        Me.lstNengo.Name = "lstNengo"
        Me.lstNengo.Size = New System.Drawing.Size(72, 23)
        Me.lstNengo.TabIndex = 4
        Me.lstNengo.Text = "ComboBox1"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(474, 18)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 18)
        Me.Label95.TabIndex = 97
        Me.Label95.Text = "月"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1.Location = New System.Drawing.Point(438, 15)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(36, 22)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(414, 18)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(18, 18)
        Me.Label94.TabIndex = 95
        Me.Label94.Text = "年"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSNo
        '
        Me.lblSNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsSyaryou1, "Kokyaku_Syaryou.SNo", True))
        Me.lblSNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSNo.Location = New System.Drawing.Point(558, 12)
        Me.lblSNo.Name = "lblSNo"
        Me.lblSNo.Size = New System.Drawing.Size(51, 27)
        Me.lblSNo.TabIndex = 92
        Me.lblSNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(582, 102)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 15)
        Me.Label32.TabIndex = 91
        Me.Label32.Text = "Km"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(165, 102)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 15)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "Kg"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(273, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "-"
        '
        'txtBodyNo
        '
        Me.txtBodyNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBodyNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBodyNo.Location = New System.Drawing.Point(294, 69)
        Me.txtBodyNo.MaxLength = 25
        Me.txtBodyNo.Name = "txtBodyNo"
        Me.txtBodyNo.Size = New System.Drawing.Size(312, 22)
        Me.txtBodyNo.TabIndex = 10
        '
        'txtSMemo
        '
        Me.txtSMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtSMemo.Location = New System.Drawing.Point(69, 177)
        Me.txtSMemo.MaxLength = 50
        Me.txtSMemo.Multiline = True
        Me.txtSMemo.Name = "txtSMemo"
        Me.txtSMemo.Size = New System.Drawing.Size(537, 57)
        Me.txtSMemo.TabIndex = 20
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.Location = New System.Drawing.Point(3, 174)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(606, 66)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = " 備　考："
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKm
        '
        Me.txtKm.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKm.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKm.Location = New System.Drawing.Point(465, 96)
        Me.txtKm.MaxLength = 7
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(114, 22)
        Me.txtKm.TabIndex = 13
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.Location = New System.Drawing.Point(387, 93)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(222, 27)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = " 走行距離："
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKataSitei
        '
        Me.txtKataSitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataSitei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKataSitei.Location = New System.Drawing.Point(69, 123)
        Me.txtKataSitei.MaxLength = 5
        Me.txtKataSitei.Name = "txtKataSitei"
        Me.txtKataSitei.Size = New System.Drawing.Size(117, 22)
        Me.txtKataSitei.TabIndex = 14
        Me.txtKataSitei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.Location = New System.Drawing.Point(3, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(186, 27)
        Me.Label27.TabIndex = 83
        Me.Label27.Text = " 型式指定："
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTouroku
        '
        Me.txtTouroku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTouroku.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTouroku.Location = New System.Drawing.Point(69, 15)
        Me.txtTouroku.MaxLength = 25
        Me.txtTouroku.Name = "txtTouroku"
        Me.txtTouroku.Size = New System.Drawing.Size(168, 22)
        Me.txtTouroku.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Location = New System.Drawing.Point(3, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(240, 27)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = " 登録番号："
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Location = New System.Drawing.Point(387, 147)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(222, 27)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = " 高機能塗装："
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.Location = New System.Drawing.Point(189, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(198, 27)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = " 色　種："
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKg
        '
        Me.txtKg.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKg.Location = New System.Drawing.Point(69, 96)
        Me.txtKg.MaxLength = 6
        Me.txtKg.Name = "txtKg"
        Me.txtKg.Size = New System.Drawing.Size(93, 22)
        Me.txtKg.TabIndex = 11
        Me.txtKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Location = New System.Drawing.Point(3, 93)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(186, 27)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = " 車　重："
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIro
        '
        Me.txtIro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIro.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIro.Location = New System.Drawing.Point(69, 150)
        Me.txtIro.MaxLength = 10
        Me.txtIro.Name = "txtIro"
        Me.txtIro.Size = New System.Drawing.Size(117, 22)
        Me.txtIro.TabIndex = 17
        Me.txtIro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Location = New System.Drawing.Point(3, 147)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(186, 27)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = " 色番号："
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Location = New System.Drawing.Point(387, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(222, 27)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = " 車検有効日："
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRKubun
        '
        Me.txtRKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRKubun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRKubun.Location = New System.Drawing.Point(252, 123)
        Me.txtRKubun.MaxLength = 4
        Me.txtRKubun.Name = "txtRKubun"
        Me.txtRKubun.Size = New System.Drawing.Size(84, 22)
        Me.txtRKubun.TabIndex = 15
        Me.txtRKubun.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Location = New System.Drawing.Point(189, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(198, 27)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = " 類別区分："
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEg
        '
        Me.txtEg.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEg.Location = New System.Drawing.Point(252, 96)
        Me.txtEg.MaxLength = 20
        Me.txtEg.Name = "txtEg"
        Me.txtEg.Size = New System.Drawing.Size(129, 22)
        Me.txtEg.TabIndex = 12
        Me.txtEg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Location = New System.Drawing.Point(189, 93)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(198, 27)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = " エンジン："
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBodyKNo
        '
        Me.txtBodyKNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBodyKNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBodyKNo.Location = New System.Drawing.Point(69, 69)
        Me.txtBodyKNo.MaxLength = 25
        Me.txtBodyKNo.Name = "txtBodyKNo"
        Me.txtBodyKNo.Size = New System.Drawing.Size(198, 22)
        Me.txtBodyKNo.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Location = New System.Drawing.Point(3, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(606, 27)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = " 車体番号："
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyonen
        '
        Me.txtSyonen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyonen.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyonen.Location = New System.Drawing.Point(375, 15)
        Me.txtSyonen.MaxLength = 2
        Me.txtSyonen.Name = "txtSyonen"
        Me.txtSyonen.Size = New System.Drawing.Size(36, 22)
        Me.txtSyonen.TabIndex = 5
        Me.txtSyonen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Location = New System.Drawing.Point(243, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(258, 27)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = " 初年度："
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarName
        '
        Me.txtCarName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCarName.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtCarName.Location = New System.Drawing.Point(294, 42)
        Me.txtCarName.MaxLength = 30
        Me.txtCarName.Name = "txtCarName"
        Me.txtCarName.Size = New System.Drawing.Size(312, 22)
        Me.txtCarName.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Location = New System.Drawing.Point(243, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(366, 27)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = " 車　名："
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMakar
        '
        Me.txtMakar.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMakar.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMakar.Location = New System.Drawing.Point(69, 42)
        Me.txtMakar.MaxLength = 25
        Me.txtMakar.Name = "txtMakar"
        Me.txtMakar.Size = New System.Drawing.Size(168, 22)
        Me.txtMakar.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Location = New System.Drawing.Point(3, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 27)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = " ﾒｰｶｰ名："
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.cboSyasyu)
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Controls.Add(Me.cboDatMaka)
        Me.GroupBox1.Controls.Add(Me.cboDatSyasyu)
        Me.GroupBox1.Controls.Add(Me.Label96)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 243)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(603, 51)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "使用データ選択"
        '
        'cboSyasyu
        '
        Me.cboSyasyu.DataSource = Me.DsSyasyu1.Tables("M_Syasyu")
        Me.cboSyasyu.DisplayMember = "Syasyu"
        Me.cboSyasyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSyasyu.Location = New System.Drawing.Point(48, 21)
        Me.cboSyasyu.Name = "cboSyasyu"
        Me.cboSyasyu.Size = New System.Drawing.Size(102, 23)
        Me.cboSyasyu.TabIndex = 110
        Me.cboSyasyu.ValueMember = "SID"
        '
        'DsSyasyu1
        '
        Me.DsSyasyu1.DataSetName = "DsSyasyu"
        Me.DsSyasyu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSyasyu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(3, 18)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(150, 30)
        Me.Label101.TabIndex = 109
        Me.Label101.Text = "車　種："
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDatMaka
        '
        Me.cboDatMaka.DataSource = Me.DsCarTyp1.Tables("M_TCarSec")
        Me.cboDatMaka.DisplayMember = "Name"
        Me.cboDatMaka.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDatMaka.Location = New System.Drawing.Point(225, 21)
        Me.cboDatMaka.Name = "cboDatMaka"
        Me.cboDatMaka.Size = New System.Drawing.Size(156, 23)
        Me.cboDatMaka.TabIndex = 108
        Me.cboDatMaka.ValueMember = "DBName"
        '
        'DsCarTyp1
        '
        Me.DsCarTyp1.DataSetName = "DsCarTyp"
        Me.DsCarTyp1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsCarTyp1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboDatSyasyu
        '
        Me.cboDatSyasyu.DataSource = Me.DsCarSyurui1.Tables("M_TCarType")
        Me.cboDatSyasyu.DisplayMember = "Type"
        Me.cboDatSyasyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDatSyasyu.Location = New System.Drawing.Point(426, 21)
        Me.cboDatSyasyu.Name = "cboDatSyasyu"
        Me.cboDatSyasyu.Size = New System.Drawing.Size(168, 23)
        Me.cboDatSyasyu.TabIndex = 107
        Me.cboDatSyasyu.ValueMember = "TName"
        '
        'DsCarSyurui1
        '
        Me.DsCarSyurui1.DataSetName = "DsCarSyurui"
        Me.DsCarSyurui1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsCarSyurui1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label96.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(384, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(213, 30)
        Me.Label96.TabIndex = 106
        Me.Label96.Text = "形状："
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label98.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(153, 18)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(231, 30)
        Me.Label98.TabIndex = 105
        Me.Label98.Text = "メーカー名："
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE M_TMaker SET [メーカー] = ? WHERE (MekarNo = ?) AND ([メーカー]" & _
            " = ? OR ? IS NULL AND [メーカー] IS NULL)"
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("メーカー", System.Data.OleDb.OleDbType.VarWChar, 255, "メーカー"), New System.Data.OleDb.OleDbParameter("Original_MekarNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MekarNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_メーカー", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "メーカー", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_メーカー1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "メーカー", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM M_TMaker WHERE (MekarNo = ?) AND ([メーカー] = ? OR ? IS NULL" & _
            " AND [メーカー] IS NULL)"
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_MekarNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MekarNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_メーカー", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "メーカー", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_メーカー1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "メーカー", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO M_TMaker([メーカー]) VALUES (?)"
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("メーカー", System.Data.OleDb.OleDbType.VarWChar, 255, "メーカー")})
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem8, Me.MenuItem12, Me.MenuItem11})
        Me.MenuItem6.Text = "車両情報"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 0
        Me.MenuItem7.Text = "車両追加"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "編集"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 2
        Me.MenuItem12.Text = "-"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 3
        Me.MenuItem11.Text = "削除"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "-"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Text = "削除"
        '
        'mnuKokyakuExit
        '
        Me.mnuKokyakuExit.Index = 1
        Me.mnuKokyakuExit.Text = "閉じる"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "編集"
        '
        'mnuKokyaku
        '
        Me.mnuKokyaku.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuKokyakuExit})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem5, Me.MenuItem6, Me.MenuItem13, Me.mnuKJPrint})
        Me.MenuItem1.Text = "データ"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem10, Me.MenuItem9})
        Me.MenuItem2.Text = "顧客情報"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "新規作成"
        '
        'gb3
        '
        Me.gb3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gb3.Controls.Add(Me.lstKokyakuN)
        Me.gb3.Controls.Add(Me.rdoKaisyaN)
        Me.gb3.Controls.Add(Me.rdoKokyakuN)
        Me.gb3.Location = New System.Drawing.Point(9, 6)
        Me.gb3.Name = "gb3"
        Me.gb3.Size = New System.Drawing.Size(204, 699)
        Me.gb3.TabIndex = 8
        Me.gb3.TabStop = False
        '
        'lstKokyakuN
        '
        Me.lstKokyakuN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstKokyakuN.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstKokyakuN.ItemHeight = 15
        Me.lstKokyakuN.Location = New System.Drawing.Point(6, 42)
        Me.lstKokyakuN.Name = "lstKokyakuN"
        Me.lstKokyakuN.Size = New System.Drawing.Size(189, 649)
        Me.lstKokyakuN.TabIndex = 1
        '
        'rdoKaisyaN
        '
        Me.rdoKaisyaN.Location = New System.Drawing.Point(105, 18)
        Me.rdoKaisyaN.Name = "rdoKaisyaN"
        Me.rdoKaisyaN.Size = New System.Drawing.Size(81, 18)
        Me.rdoKaisyaN.TabIndex = 1
        Me.rdoKaisyaN.Text = "宛名　B"
        '
        'rdoKokyakuN
        '
        Me.rdoKokyakuN.Checked = True
        Me.rdoKokyakuN.Location = New System.Drawing.Point(9, 18)
        Me.rdoKokyakuN.Name = "rdoKokyakuN"
        Me.rdoKokyakuN.Size = New System.Drawing.Size(81, 18)
        Me.rdoKokyakuN.TabIndex = 0
        Me.rdoKokyakuN.TabStop = True
        Me.rdoKokyakuN.Text = "宛名　A"
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT Nengo, NGNo, NMax, NMin FROM T_Nengo"
        '
        'DsKokino1
        '
        Me.DsKokino1.DataSetName = "DsKokino"
        Me.DsKokino1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKokino1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMaker1
        '
        Me.DsMaker1.DataSetName = "DsMaker"
        Me.DsMaker1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsMaker1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNengo1
        '
        Me.DsNengo1.DataSetName = "DsNengo"
        Me.DsNengo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsNengo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPSyurui1
        '
        Me.DsPSyurui1.DataSetName = "DsPSyurui"
        Me.DsPSyurui1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPSyurui1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTouroku1
        '
        Me.DsTouroku1.DataSetName = "DsTouroku"
        Me.DsTouroku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTouroku1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Text = "-"
        '
        'mnuKJPrint
        '
        Me.mnuKJPrint.Index = 4
        Me.mnuKJPrint.Text = "顧客情報一覧印刷"
        '
        'frmKokyaku
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1039, 710)
        Me.ControlBox = False
        Me.Controls.Add(Me.gb3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.mnuKokyaku
        Me.MinimizeBox = False
        Me.Name = "frmKokyaku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧客データ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpKubun.ResumeLayout(False)
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp2.ResumeLayout(False)
        Me.grp2.PerformLayout()
        Me.grp22.ResumeLayout(False)
        Me.grp1.ResumeLayout(False)
        Me.grp1.PerformLayout()
        Me.grp11.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCar2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpCar1.ResumeLayout(False)
        Me.grpCar1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarSyurui1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb3.ResumeLayout(False)
        CType(Me.DsKokino1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNengo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPSyurui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
