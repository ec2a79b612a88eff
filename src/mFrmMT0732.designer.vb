Partial Class mFrmMT0732
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl店舗 = New System.Windows.Forms.Label
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel
        Me.CntHP = New cntHaedPanel.cntHeadPanel
        Me.lbl処理区分 = New System.Windows.Forms.Label
        Me.txt店舗From = New NnsTextBox.NnsTextBox
        Me.txt店舗To = New NnsTextBox.NnsTextBox
        Me.lbl店舗から = New System.Windows.Forms.Label
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label
        Me.lbl店舗NmTo = New System.Windows.Forms.Label
        Me.lbl店舗Note = New System.Windows.Forms.Label
        Me.cbo店舗To = New System.Windows.Forms.ComboBox
        Me.cbo店舗From = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtKOSU_30 = New System.Windows.Forms.TextBox
        Me.lblNAME_30 = New System.Windows.Forms.Label
        Me.txtTENPO_30 = New System.Windows.Forms.TextBox
        Me.txtKOSU_29 = New System.Windows.Forms.TextBox
        Me.lblNAME_29 = New System.Windows.Forms.Label
        Me.txtTENPO_29 = New System.Windows.Forms.TextBox
        Me.txtKOSU_28 = New System.Windows.Forms.TextBox
        Me.lblNAME_28 = New System.Windows.Forms.Label
        Me.txtTENPO_28 = New System.Windows.Forms.TextBox
        Me.txtKOSU_27 = New System.Windows.Forms.TextBox
        Me.lblNAME_27 = New System.Windows.Forms.Label
        Me.txtTENPO_27 = New System.Windows.Forms.TextBox
        Me.txtKOSU_26 = New System.Windows.Forms.TextBox
        Me.lblNAME_26 = New System.Windows.Forms.Label
        Me.txtTENPO_26 = New System.Windows.Forms.TextBox
        Me.txtKOSU_25 = New System.Windows.Forms.TextBox
        Me.lblNAME_25 = New System.Windows.Forms.Label
        Me.txtTENPO_25 = New System.Windows.Forms.TextBox
        Me.txtKOSU_24 = New System.Windows.Forms.TextBox
        Me.lblNAME_24 = New System.Windows.Forms.Label
        Me.txtTENPO_24 = New System.Windows.Forms.TextBox
        Me.txtKOSU_23 = New System.Windows.Forms.TextBox
        Me.lblNAME_23 = New System.Windows.Forms.Label
        Me.txtTENPO_23 = New System.Windows.Forms.TextBox
        Me.txtKOSU_22 = New System.Windows.Forms.TextBox
        Me.lblNAME_22 = New System.Windows.Forms.Label
        Me.txtTENPO_22 = New System.Windows.Forms.TextBox
        Me.txtKOSU_21 = New System.Windows.Forms.TextBox
        Me.lblNAME_21 = New System.Windows.Forms.Label
        Me.txtTENPO_21 = New System.Windows.Forms.TextBox
        Me.txtKOSU_20 = New System.Windows.Forms.TextBox
        Me.lblNAME_20 = New System.Windows.Forms.Label
        Me.txtTENPO_20 = New System.Windows.Forms.TextBox
        Me.txtKOSU_19 = New System.Windows.Forms.TextBox
        Me.lblNAME_19 = New System.Windows.Forms.Label
        Me.txtTENPO_19 = New System.Windows.Forms.TextBox
        Me.txtKOSU_18 = New System.Windows.Forms.TextBox
        Me.lblNAME_18 = New System.Windows.Forms.Label
        Me.txtTENPO_18 = New System.Windows.Forms.TextBox
        Me.txtKOSU_17 = New System.Windows.Forms.TextBox
        Me.lblNAME_17 = New System.Windows.Forms.Label
        Me.txtTENPO_17 = New System.Windows.Forms.TextBox
        Me.txtKOSU_16 = New System.Windows.Forms.TextBox
        Me.lblNAME_16 = New System.Windows.Forms.Label
        Me.txtTENPO_16 = New System.Windows.Forms.TextBox
        Me.txtKOSU_15 = New System.Windows.Forms.TextBox
        Me.lblNAME_15 = New System.Windows.Forms.Label
        Me.txtTENPO_15 = New System.Windows.Forms.TextBox
        Me.txtKOSU_14 = New System.Windows.Forms.TextBox
        Me.lblNAME_14 = New System.Windows.Forms.Label
        Me.txtTENPO_14 = New System.Windows.Forms.TextBox
        Me.txtKOSU_13 = New System.Windows.Forms.TextBox
        Me.lblNAME_13 = New System.Windows.Forms.Label
        Me.txtTENPO_13 = New System.Windows.Forms.TextBox
        Me.txtKOSU_12 = New System.Windows.Forms.TextBox
        Me.lblNAME_12 = New System.Windows.Forms.Label
        Me.txtTENPO_12 = New System.Windows.Forms.TextBox
        Me.txtKOSU_11 = New System.Windows.Forms.TextBox
        Me.lblNAME_11 = New System.Windows.Forms.Label
        Me.txtTENPO_11 = New System.Windows.Forms.TextBox
        Me.txtKOSU_10 = New System.Windows.Forms.TextBox
        Me.lblNAME_10 = New System.Windows.Forms.Label
        Me.txtTENPO_10 = New System.Windows.Forms.TextBox
        Me.txtKOSU_09 = New System.Windows.Forms.TextBox
        Me.lblNAME_09 = New System.Windows.Forms.Label
        Me.txtTENPO_09 = New System.Windows.Forms.TextBox
        Me.txtKOSU_08 = New System.Windows.Forms.TextBox
        Me.lblNAME_08 = New System.Windows.Forms.Label
        Me.txtTENPO_08 = New System.Windows.Forms.TextBox
        Me.txtKOSU_07 = New System.Windows.Forms.TextBox
        Me.lblNAME_07 = New System.Windows.Forms.Label
        Me.txtTENPO_07 = New System.Windows.Forms.TextBox
        Me.txtKOSU_06 = New System.Windows.Forms.TextBox
        Me.lblNAME_06 = New System.Windows.Forms.Label
        Me.txtTENPO_06 = New System.Windows.Forms.TextBox
        Me.txtKOSU_05 = New System.Windows.Forms.TextBox
        Me.lblNAME_05 = New System.Windows.Forms.Label
        Me.txtTENPO_05 = New System.Windows.Forms.TextBox
        Me.txtKOSU_04 = New System.Windows.Forms.TextBox
        Me.lblNAME_04 = New System.Windows.Forms.Label
        Me.txtTENPO_04 = New System.Windows.Forms.TextBox
        Me.txtKOSU_03 = New System.Windows.Forms.TextBox
        Me.lblNAME_03 = New System.Windows.Forms.Label
        Me.txtTENPO_03 = New System.Windows.Forms.TextBox
        Me.txtKOSU_02 = New System.Windows.Forms.TextBox
        Me.lblNAME_02 = New System.Windows.Forms.Label
        Me.txtTENPO_02 = New System.Windows.Forms.TextBox
        Me.txtKOSU_01 = New System.Windows.Forms.TextBox
        Me.lblNAME_01 = New System.Windows.Forms.Label
        Me.txtTENPO_01 = New System.Windows.Forms.TextBox
        Me.txtKOSU_45 = New System.Windows.Forms.TextBox
        Me.lblNAME_45 = New System.Windows.Forms.Label
        Me.txtTENPO_45 = New System.Windows.Forms.TextBox
        Me.txtKOSU_44 = New System.Windows.Forms.TextBox
        Me.lblNAME_44 = New System.Windows.Forms.Label
        Me.txtTENPO_44 = New System.Windows.Forms.TextBox
        Me.txtKOSU_43 = New System.Windows.Forms.TextBox
        Me.lblNAME_43 = New System.Windows.Forms.Label
        Me.txtTENPO_43 = New System.Windows.Forms.TextBox
        Me.txtKOSU_42 = New System.Windows.Forms.TextBox
        Me.lblNAME_42 = New System.Windows.Forms.Label
        Me.txtTENPO_42 = New System.Windows.Forms.TextBox
        Me.txtKOSU_41 = New System.Windows.Forms.TextBox
        Me.lblNAME_41 = New System.Windows.Forms.Label
        Me.txtTENPO_41 = New System.Windows.Forms.TextBox
        Me.txtKOSU_40 = New System.Windows.Forms.TextBox
        Me.lblNAME_40 = New System.Windows.Forms.Label
        Me.txtTENPO_40 = New System.Windows.Forms.TextBox
        Me.txtKOSU_39 = New System.Windows.Forms.TextBox
        Me.lblNAME_39 = New System.Windows.Forms.Label
        Me.txtTENPO_39 = New System.Windows.Forms.TextBox
        Me.txtKOSU_38 = New System.Windows.Forms.TextBox
        Me.lblNAME_38 = New System.Windows.Forms.Label
        Me.txtTENPO_38 = New System.Windows.Forms.TextBox
        Me.txtKOSU_37 = New System.Windows.Forms.TextBox
        Me.lblNAME_37 = New System.Windows.Forms.Label
        Me.txtTENPO_37 = New System.Windows.Forms.TextBox
        Me.txtKOSU_36 = New System.Windows.Forms.TextBox
        Me.lblNAME_36 = New System.Windows.Forms.Label
        Me.txtTENPO_36 = New System.Windows.Forms.TextBox
        Me.txtKOSU_35 = New System.Windows.Forms.TextBox
        Me.lblNAME_35 = New System.Windows.Forms.Label
        Me.txtTENPO_35 = New System.Windows.Forms.TextBox
        Me.txtKOSU_34 = New System.Windows.Forms.TextBox
        Me.lblNAME_34 = New System.Windows.Forms.Label
        Me.txtTENPO_34 = New System.Windows.Forms.TextBox
        Me.txtKOSU_33 = New System.Windows.Forms.TextBox
        Me.lblNAME_33 = New System.Windows.Forms.Label
        Me.txtTENPO_33 = New System.Windows.Forms.TextBox
        Me.txtKOSU_32 = New System.Windows.Forms.TextBox
        Me.lblNAME_32 = New System.Windows.Forms.Label
        Me.txtTENPO_32 = New System.Windows.Forms.TextBox
        Me.txtKOSU_31 = New System.Windows.Forms.TextBox
        Me.lblNAME_31 = New System.Windows.Forms.Label
        Me.txtTENPO_31 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl店舗
        '
        Me.lbl店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗.Enabled = False
        Me.lbl店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(12, 114)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(150, 28)
        Me.lbl店舗.TabIndex = 0
        Me.lbl店舗.Text = "店舗:"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl店舗.Visible = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(1, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(253, 28)
        Me.lbl処理区分.TabIndex = 0
        Me.lbl処理区分.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txt店舗From
        '
        Me.txt店舗From.Enabled = False
        Me.txt店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗From.Location = New System.Drawing.Point(168, 108)
        Me.txt店舗From.MaxLength = 5
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = ""
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = "####0"
        Me.txt店舗From.NnsMaxByte = 5
        Me.txt店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MinMax
        Me.txt店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗From.TabIndex = 4
        Me.txt店舗From.Tag = "5"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗From.Visible = False
        '
        'txt店舗To
        '
        Me.txt店舗To.Enabled = False
        Me.txt店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗To.Location = New System.Drawing.Point(515, 108)
        Me.txt店舗To.MaxLength = 5
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = "####0"
        Me.txt店舗To.NnsMaxByte = 5
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MinMax
        Me.txt店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗To.TabIndex = 76
        Me.txt店舗To.Tag = "6"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗To.Visible = False
        '
        'lbl店舗から
        '
        Me.lbl店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗から.Enabled = False
        Me.lbl店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(436, 109)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗から.TabIndex = 87
        Me.lbl店舗から.Text = "～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗から.Visible = False
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.AutoEllipsis = True
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmFrom.Enabled = False
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(168, 136)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmFrom.TabIndex = 150
        Me.lbl店舗NmFrom.Text = "test1"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmFrom.Visible = False
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.AutoEllipsis = True
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmTo.Enabled = False
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(524, 136)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmTo.TabIndex = 160
        Me.lbl店舗NmTo.Text = "test1"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmTo.Visible = False
        '
        'lbl店舗Note
        '
        Me.lbl店舗Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗Note.Enabled = False
        Me.lbl店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗Note.Location = New System.Drawing.Point(168, 133)
        Me.lbl店舗Note.Name = "lbl店舗Note"
        Me.lbl店舗Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl店舗Note.TabIndex = 170
        Me.lbl店舗Note.Text = "note"
        Me.lbl店舗Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗Note.Visible = False
        '
        'cbo店舗To
        '
        Me.cbo店舗To.Enabled = False
        Me.cbo店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗To.FormattingEnabled = True
        Me.cbo店舗To.IntegralHeight = False
        Me.cbo店舗To.Location = New System.Drawing.Point(700, 104)
        Me.cbo店舗To.Name = "cbo店舗To"
        Me.cbo店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗To.TabIndex = 283
        Me.cbo店舗To.Visible = False
        '
        'cbo店舗From
        '
        Me.cbo店舗From.Enabled = False
        Me.cbo店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗From.FormattingEnabled = True
        Me.cbo店舗From.IntegralHeight = False
        Me.cbo店舗From.Location = New System.Drawing.Point(352, 108)
        Me.cbo店舗From.Name = "cbo店舗From"
        Me.cbo店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗From.TabIndex = 270
        Me.cbo店舗From.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtKOSU_45)
        Me.Panel1.Controls.Add(Me.lblNAME_45)
        Me.Panel1.Controls.Add(Me.txtTENPO_45)
        Me.Panel1.Controls.Add(Me.txtKOSU_44)
        Me.Panel1.Controls.Add(Me.lblNAME_44)
        Me.Panel1.Controls.Add(Me.txtTENPO_44)
        Me.Panel1.Controls.Add(Me.txtKOSU_43)
        Me.Panel1.Controls.Add(Me.lblNAME_43)
        Me.Panel1.Controls.Add(Me.txtTENPO_43)
        Me.Panel1.Controls.Add(Me.txtKOSU_42)
        Me.Panel1.Controls.Add(Me.lblNAME_42)
        Me.Panel1.Controls.Add(Me.txtTENPO_42)
        Me.Panel1.Controls.Add(Me.txtKOSU_41)
        Me.Panel1.Controls.Add(Me.lblNAME_41)
        Me.Panel1.Controls.Add(Me.txtTENPO_41)
        Me.Panel1.Controls.Add(Me.txtKOSU_40)
        Me.Panel1.Controls.Add(Me.lblNAME_40)
        Me.Panel1.Controls.Add(Me.txtTENPO_40)
        Me.Panel1.Controls.Add(Me.txtKOSU_39)
        Me.Panel1.Controls.Add(Me.lblNAME_39)
        Me.Panel1.Controls.Add(Me.txtTENPO_39)
        Me.Panel1.Controls.Add(Me.txtKOSU_38)
        Me.Panel1.Controls.Add(Me.lblNAME_38)
        Me.Panel1.Controls.Add(Me.txtTENPO_38)
        Me.Panel1.Controls.Add(Me.txtKOSU_37)
        Me.Panel1.Controls.Add(Me.lblNAME_37)
        Me.Panel1.Controls.Add(Me.txtTENPO_37)
        Me.Panel1.Controls.Add(Me.txtKOSU_36)
        Me.Panel1.Controls.Add(Me.lblNAME_36)
        Me.Panel1.Controls.Add(Me.txtTENPO_36)
        Me.Panel1.Controls.Add(Me.txtKOSU_35)
        Me.Panel1.Controls.Add(Me.lblNAME_35)
        Me.Panel1.Controls.Add(Me.txtTENPO_35)
        Me.Panel1.Controls.Add(Me.txtKOSU_34)
        Me.Panel1.Controls.Add(Me.lblNAME_34)
        Me.Panel1.Controls.Add(Me.txtTENPO_34)
        Me.Panel1.Controls.Add(Me.txtKOSU_33)
        Me.Panel1.Controls.Add(Me.lblNAME_33)
        Me.Panel1.Controls.Add(Me.txtTENPO_33)
        Me.Panel1.Controls.Add(Me.txtKOSU_32)
        Me.Panel1.Controls.Add(Me.lblNAME_32)
        Me.Panel1.Controls.Add(Me.txtTENPO_32)
        Me.Panel1.Controls.Add(Me.txtKOSU_31)
        Me.Panel1.Controls.Add(Me.lblNAME_31)
        Me.Panel1.Controls.Add(Me.txtTENPO_31)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtKOSU_30)
        Me.Panel1.Controls.Add(Me.lblNAME_30)
        Me.Panel1.Controls.Add(Me.txtTENPO_30)
        Me.Panel1.Controls.Add(Me.txtKOSU_29)
        Me.Panel1.Controls.Add(Me.lblNAME_29)
        Me.Panel1.Controls.Add(Me.txtTENPO_29)
        Me.Panel1.Controls.Add(Me.txtKOSU_28)
        Me.Panel1.Controls.Add(Me.lblNAME_28)
        Me.Panel1.Controls.Add(Me.txtTENPO_28)
        Me.Panel1.Controls.Add(Me.txtKOSU_27)
        Me.Panel1.Controls.Add(Me.lblNAME_27)
        Me.Panel1.Controls.Add(Me.txtTENPO_27)
        Me.Panel1.Controls.Add(Me.txtKOSU_26)
        Me.Panel1.Controls.Add(Me.lblNAME_26)
        Me.Panel1.Controls.Add(Me.txtTENPO_26)
        Me.Panel1.Controls.Add(Me.txtKOSU_25)
        Me.Panel1.Controls.Add(Me.lblNAME_25)
        Me.Panel1.Controls.Add(Me.txtTENPO_25)
        Me.Panel1.Controls.Add(Me.txtKOSU_24)
        Me.Panel1.Controls.Add(Me.lblNAME_24)
        Me.Panel1.Controls.Add(Me.txtTENPO_24)
        Me.Panel1.Controls.Add(Me.txtKOSU_23)
        Me.Panel1.Controls.Add(Me.lblNAME_23)
        Me.Panel1.Controls.Add(Me.txtTENPO_23)
        Me.Panel1.Controls.Add(Me.txtKOSU_22)
        Me.Panel1.Controls.Add(Me.lblNAME_22)
        Me.Panel1.Controls.Add(Me.txtTENPO_22)
        Me.Panel1.Controls.Add(Me.txtKOSU_21)
        Me.Panel1.Controls.Add(Me.lblNAME_21)
        Me.Panel1.Controls.Add(Me.txtTENPO_21)
        Me.Panel1.Controls.Add(Me.txtKOSU_20)
        Me.Panel1.Controls.Add(Me.lblNAME_20)
        Me.Panel1.Controls.Add(Me.txtTENPO_20)
        Me.Panel1.Controls.Add(Me.txtKOSU_19)
        Me.Panel1.Controls.Add(Me.lblNAME_19)
        Me.Panel1.Controls.Add(Me.txtTENPO_19)
        Me.Panel1.Controls.Add(Me.txtKOSU_18)
        Me.Panel1.Controls.Add(Me.lblNAME_18)
        Me.Panel1.Controls.Add(Me.txtTENPO_18)
        Me.Panel1.Controls.Add(Me.txtKOSU_17)
        Me.Panel1.Controls.Add(Me.lblNAME_17)
        Me.Panel1.Controls.Add(Me.txtTENPO_17)
        Me.Panel1.Controls.Add(Me.txtKOSU_16)
        Me.Panel1.Controls.Add(Me.lblNAME_16)
        Me.Panel1.Controls.Add(Me.txtTENPO_16)
        Me.Panel1.Controls.Add(Me.txtKOSU_15)
        Me.Panel1.Controls.Add(Me.lblNAME_15)
        Me.Panel1.Controls.Add(Me.txtTENPO_15)
        Me.Panel1.Controls.Add(Me.txtKOSU_14)
        Me.Panel1.Controls.Add(Me.lblNAME_14)
        Me.Panel1.Controls.Add(Me.txtTENPO_14)
        Me.Panel1.Controls.Add(Me.txtKOSU_13)
        Me.Panel1.Controls.Add(Me.lblNAME_13)
        Me.Panel1.Controls.Add(Me.txtTENPO_13)
        Me.Panel1.Controls.Add(Me.txtKOSU_12)
        Me.Panel1.Controls.Add(Me.lblNAME_12)
        Me.Panel1.Controls.Add(Me.txtTENPO_12)
        Me.Panel1.Controls.Add(Me.txtKOSU_11)
        Me.Panel1.Controls.Add(Me.lblNAME_11)
        Me.Panel1.Controls.Add(Me.txtTENPO_11)
        Me.Panel1.Controls.Add(Me.txtKOSU_10)
        Me.Panel1.Controls.Add(Me.lblNAME_10)
        Me.Panel1.Controls.Add(Me.txtTENPO_10)
        Me.Panel1.Controls.Add(Me.txtKOSU_09)
        Me.Panel1.Controls.Add(Me.lblNAME_09)
        Me.Panel1.Controls.Add(Me.txtTENPO_09)
        Me.Panel1.Controls.Add(Me.txtKOSU_08)
        Me.Panel1.Controls.Add(Me.lblNAME_08)
        Me.Panel1.Controls.Add(Me.txtTENPO_08)
        Me.Panel1.Controls.Add(Me.txtKOSU_07)
        Me.Panel1.Controls.Add(Me.lblNAME_07)
        Me.Panel1.Controls.Add(Me.txtTENPO_07)
        Me.Panel1.Controls.Add(Me.txtKOSU_06)
        Me.Panel1.Controls.Add(Me.lblNAME_06)
        Me.Panel1.Controls.Add(Me.txtTENPO_06)
        Me.Panel1.Controls.Add(Me.txtKOSU_05)
        Me.Panel1.Controls.Add(Me.lblNAME_05)
        Me.Panel1.Controls.Add(Me.txtTENPO_05)
        Me.Panel1.Controls.Add(Me.txtKOSU_04)
        Me.Panel1.Controls.Add(Me.lblNAME_04)
        Me.Panel1.Controls.Add(Me.txtTENPO_04)
        Me.Panel1.Controls.Add(Me.txtKOSU_03)
        Me.Panel1.Controls.Add(Me.lblNAME_03)
        Me.Panel1.Controls.Add(Me.txtTENPO_03)
        Me.Panel1.Controls.Add(Me.txtKOSU_02)
        Me.Panel1.Controls.Add(Me.lblNAME_02)
        Me.Panel1.Controls.Add(Me.txtTENPO_02)
        Me.Panel1.Controls.Add(Me.txtKOSU_01)
        Me.Panel1.Controls.Add(Me.lblNAME_01)
        Me.Panel1.Controls.Add(Me.txtTENPO_01)
        Me.Panel1.Location = New System.Drawing.Point(4, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1004, 436)
        Me.Panel1.TabIndex = 284
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(900, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 20)
        Me.Label34.TabIndex = 379
        Me.Label34.Text = "棚卸数量"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(676, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(224, 20)
        Me.Label35.TabIndex = 378
        Me.Label35.Text = "   店舗（名称）"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(572, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 20)
        Me.Label32.TabIndex = 377
        Me.Label32.Text = "棚卸数量"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(348, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(224, 20)
        Me.Label33.TabIndex = 376
        Me.Label33.Text = "   店舗（名称）"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(244, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 20)
        Me.Label31.TabIndex = 375
        Me.Label31.Text = "棚卸数量"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(224, 20)
        Me.Label30.TabIndex = 374
        Me.Label30.Text = "   店舗（名称）"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKOSU_30
        '
        Me.txtKOSU_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_30.Location = New System.Drawing.Point(572, 392)
        Me.txtKOSU_30.Name = "txtKOSU_30"
        Me.txtKOSU_30.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_30.TabIndex = 373
        Me.txtKOSU_30.Text = " "
        Me.txtKOSU_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_30.Visible = False
        '
        'lblNAME_30
        '
        Me.lblNAME_30.AutoEllipsis = True
        Me.lblNAME_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_30.Location = New System.Drawing.Point(400, 392)
        Me.lblNAME_30.Name = "lblNAME_30"
        Me.lblNAME_30.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_30.TabIndex = 372
        Me.lblNAME_30.Text = " "
        Me.lblNAME_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_30.Visible = False
        '
        'txtTENPO_30
        '
        Me.txtTENPO_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_30.Location = New System.Drawing.Point(348, 392)
        Me.txtTENPO_30.Name = "txtTENPO_30"
        Me.txtTENPO_30.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_30.TabIndex = 371
        Me.txtTENPO_30.Text = " "
        Me.txtTENPO_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_30.Visible = False
        '
        'txtKOSU_29
        '
        Me.txtKOSU_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_29.Location = New System.Drawing.Point(572, 368)
        Me.txtKOSU_29.Name = "txtKOSU_29"
        Me.txtKOSU_29.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_29.TabIndex = 370
        Me.txtKOSU_29.Text = " "
        Me.txtKOSU_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_29.Visible = False
        '
        'lblNAME_29
        '
        Me.lblNAME_29.AutoEllipsis = True
        Me.lblNAME_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_29.Location = New System.Drawing.Point(400, 368)
        Me.lblNAME_29.Name = "lblNAME_29"
        Me.lblNAME_29.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_29.TabIndex = 369
        Me.lblNAME_29.Text = " "
        Me.lblNAME_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_29.Visible = False
        '
        'txtTENPO_29
        '
        Me.txtTENPO_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_29.Location = New System.Drawing.Point(348, 368)
        Me.txtTENPO_29.Name = "txtTENPO_29"
        Me.txtTENPO_29.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_29.TabIndex = 368
        Me.txtTENPO_29.Text = " "
        Me.txtTENPO_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_29.Visible = False
        '
        'txtKOSU_28
        '
        Me.txtKOSU_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_28.Location = New System.Drawing.Point(572, 344)
        Me.txtKOSU_28.Name = "txtKOSU_28"
        Me.txtKOSU_28.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_28.TabIndex = 367
        Me.txtKOSU_28.Text = " "
        Me.txtKOSU_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_28.Visible = False
        '
        'lblNAME_28
        '
        Me.lblNAME_28.AutoEllipsis = True
        Me.lblNAME_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_28.Location = New System.Drawing.Point(400, 344)
        Me.lblNAME_28.Name = "lblNAME_28"
        Me.lblNAME_28.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_28.TabIndex = 366
        Me.lblNAME_28.Text = " "
        Me.lblNAME_28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_28.Visible = False
        '
        'txtTENPO_28
        '
        Me.txtTENPO_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_28.Location = New System.Drawing.Point(348, 344)
        Me.txtTENPO_28.Name = "txtTENPO_28"
        Me.txtTENPO_28.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_28.TabIndex = 365
        Me.txtTENPO_28.Text = " "
        Me.txtTENPO_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_28.Visible = False
        '
        'txtKOSU_27
        '
        Me.txtKOSU_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_27.Location = New System.Drawing.Point(572, 320)
        Me.txtKOSU_27.Name = "txtKOSU_27"
        Me.txtKOSU_27.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_27.TabIndex = 364
        Me.txtKOSU_27.Text = " "
        Me.txtKOSU_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_27.Visible = False
        '
        'lblNAME_27
        '
        Me.lblNAME_27.AutoEllipsis = True
        Me.lblNAME_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_27.Location = New System.Drawing.Point(400, 320)
        Me.lblNAME_27.Name = "lblNAME_27"
        Me.lblNAME_27.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_27.TabIndex = 363
        Me.lblNAME_27.Text = " "
        Me.lblNAME_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_27.Visible = False
        '
        'txtTENPO_27
        '
        Me.txtTENPO_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_27.Location = New System.Drawing.Point(348, 320)
        Me.txtTENPO_27.Name = "txtTENPO_27"
        Me.txtTENPO_27.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_27.TabIndex = 362
        Me.txtTENPO_27.Text = " "
        Me.txtTENPO_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_27.Visible = False
        '
        'txtKOSU_26
        '
        Me.txtKOSU_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_26.Location = New System.Drawing.Point(572, 296)
        Me.txtKOSU_26.Name = "txtKOSU_26"
        Me.txtKOSU_26.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_26.TabIndex = 361
        Me.txtKOSU_26.Text = " "
        Me.txtKOSU_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_26.Visible = False
        '
        'lblNAME_26
        '
        Me.lblNAME_26.AutoEllipsis = True
        Me.lblNAME_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_26.Location = New System.Drawing.Point(400, 296)
        Me.lblNAME_26.Name = "lblNAME_26"
        Me.lblNAME_26.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_26.TabIndex = 360
        Me.lblNAME_26.Text = " "
        Me.lblNAME_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_26.Visible = False
        '
        'txtTENPO_26
        '
        Me.txtTENPO_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_26.Location = New System.Drawing.Point(348, 296)
        Me.txtTENPO_26.Name = "txtTENPO_26"
        Me.txtTENPO_26.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_26.TabIndex = 359
        Me.txtTENPO_26.Text = " "
        Me.txtTENPO_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_26.Visible = False
        '
        'txtKOSU_25
        '
        Me.txtKOSU_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_25.Location = New System.Drawing.Point(572, 272)
        Me.txtKOSU_25.Name = "txtKOSU_25"
        Me.txtKOSU_25.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_25.TabIndex = 358
        Me.txtKOSU_25.Text = " "
        Me.txtKOSU_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_25.Visible = False
        '
        'lblNAME_25
        '
        Me.lblNAME_25.AutoEllipsis = True
        Me.lblNAME_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_25.Location = New System.Drawing.Point(400, 272)
        Me.lblNAME_25.Name = "lblNAME_25"
        Me.lblNAME_25.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_25.TabIndex = 357
        Me.lblNAME_25.Text = " "
        Me.lblNAME_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_25.Visible = False
        '
        'txtTENPO_25
        '
        Me.txtTENPO_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_25.Location = New System.Drawing.Point(348, 272)
        Me.txtTENPO_25.Name = "txtTENPO_25"
        Me.txtTENPO_25.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_25.TabIndex = 356
        Me.txtTENPO_25.Text = " "
        Me.txtTENPO_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_25.Visible = False
        '
        'txtKOSU_24
        '
        Me.txtKOSU_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_24.Location = New System.Drawing.Point(572, 248)
        Me.txtKOSU_24.Name = "txtKOSU_24"
        Me.txtKOSU_24.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_24.TabIndex = 355
        Me.txtKOSU_24.Text = " "
        Me.txtKOSU_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_24.Visible = False
        '
        'lblNAME_24
        '
        Me.lblNAME_24.AutoEllipsis = True
        Me.lblNAME_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_24.Location = New System.Drawing.Point(400, 248)
        Me.lblNAME_24.Name = "lblNAME_24"
        Me.lblNAME_24.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_24.TabIndex = 354
        Me.lblNAME_24.Text = " "
        Me.lblNAME_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_24.Visible = False
        '
        'txtTENPO_24
        '
        Me.txtTENPO_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_24.Location = New System.Drawing.Point(348, 248)
        Me.txtTENPO_24.Name = "txtTENPO_24"
        Me.txtTENPO_24.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_24.TabIndex = 353
        Me.txtTENPO_24.Text = " "
        Me.txtTENPO_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_24.Visible = False
        '
        'txtKOSU_23
        '
        Me.txtKOSU_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_23.Location = New System.Drawing.Point(572, 224)
        Me.txtKOSU_23.Name = "txtKOSU_23"
        Me.txtKOSU_23.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_23.TabIndex = 352
        Me.txtKOSU_23.Text = " "
        Me.txtKOSU_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_23.Visible = False
        '
        'lblNAME_23
        '
        Me.lblNAME_23.AutoEllipsis = True
        Me.lblNAME_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_23.Location = New System.Drawing.Point(400, 224)
        Me.lblNAME_23.Name = "lblNAME_23"
        Me.lblNAME_23.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_23.TabIndex = 351
        Me.lblNAME_23.Text = " "
        Me.lblNAME_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_23.Visible = False
        '
        'txtTENPO_23
        '
        Me.txtTENPO_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_23.Location = New System.Drawing.Point(348, 224)
        Me.txtTENPO_23.Name = "txtTENPO_23"
        Me.txtTENPO_23.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_23.TabIndex = 350
        Me.txtTENPO_23.Text = " "
        Me.txtTENPO_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_23.Visible = False
        '
        'txtKOSU_22
        '
        Me.txtKOSU_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_22.Location = New System.Drawing.Point(572, 200)
        Me.txtKOSU_22.Name = "txtKOSU_22"
        Me.txtKOSU_22.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_22.TabIndex = 349
        Me.txtKOSU_22.Text = " "
        Me.txtKOSU_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_22.Visible = False
        '
        'lblNAME_22
        '
        Me.lblNAME_22.AutoEllipsis = True
        Me.lblNAME_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_22.Location = New System.Drawing.Point(400, 200)
        Me.lblNAME_22.Name = "lblNAME_22"
        Me.lblNAME_22.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_22.TabIndex = 348
        Me.lblNAME_22.Text = " "
        Me.lblNAME_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_22.Visible = False
        '
        'txtTENPO_22
        '
        Me.txtTENPO_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_22.Location = New System.Drawing.Point(348, 200)
        Me.txtTENPO_22.Name = "txtTENPO_22"
        Me.txtTENPO_22.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_22.TabIndex = 347
        Me.txtTENPO_22.Text = " "
        Me.txtTENPO_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_22.Visible = False
        '
        'txtKOSU_21
        '
        Me.txtKOSU_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_21.Location = New System.Drawing.Point(572, 176)
        Me.txtKOSU_21.Name = "txtKOSU_21"
        Me.txtKOSU_21.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_21.TabIndex = 346
        Me.txtKOSU_21.Text = " "
        Me.txtKOSU_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_21.Visible = False
        '
        'lblNAME_21
        '
        Me.lblNAME_21.AutoEllipsis = True
        Me.lblNAME_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_21.Location = New System.Drawing.Point(400, 176)
        Me.lblNAME_21.Name = "lblNAME_21"
        Me.lblNAME_21.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_21.TabIndex = 345
        Me.lblNAME_21.Text = " "
        Me.lblNAME_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_21.Visible = False
        '
        'txtTENPO_21
        '
        Me.txtTENPO_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_21.Location = New System.Drawing.Point(348, 176)
        Me.txtTENPO_21.Name = "txtTENPO_21"
        Me.txtTENPO_21.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_21.TabIndex = 344
        Me.txtTENPO_21.Text = " "
        Me.txtTENPO_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_21.Visible = False
        '
        'txtKOSU_20
        '
        Me.txtKOSU_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_20.Location = New System.Drawing.Point(572, 152)
        Me.txtKOSU_20.Name = "txtKOSU_20"
        Me.txtKOSU_20.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_20.TabIndex = 343
        Me.txtKOSU_20.Text = " "
        Me.txtKOSU_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_20.Visible = False
        '
        'lblNAME_20
        '
        Me.lblNAME_20.AutoEllipsis = True
        Me.lblNAME_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_20.Location = New System.Drawing.Point(400, 152)
        Me.lblNAME_20.Name = "lblNAME_20"
        Me.lblNAME_20.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_20.TabIndex = 342
        Me.lblNAME_20.Text = " "
        Me.lblNAME_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_20.Visible = False
        '
        'txtTENPO_20
        '
        Me.txtTENPO_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_20.Location = New System.Drawing.Point(348, 152)
        Me.txtTENPO_20.Name = "txtTENPO_20"
        Me.txtTENPO_20.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_20.TabIndex = 341
        Me.txtTENPO_20.Text = " "
        Me.txtTENPO_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_20.Visible = False
        '
        'txtKOSU_19
        '
        Me.txtKOSU_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_19.Location = New System.Drawing.Point(572, 128)
        Me.txtKOSU_19.Name = "txtKOSU_19"
        Me.txtKOSU_19.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_19.TabIndex = 340
        Me.txtKOSU_19.Text = " "
        Me.txtKOSU_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_19.Visible = False
        '
        'lblNAME_19
        '
        Me.lblNAME_19.AutoEllipsis = True
        Me.lblNAME_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_19.Location = New System.Drawing.Point(400, 128)
        Me.lblNAME_19.Name = "lblNAME_19"
        Me.lblNAME_19.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_19.TabIndex = 339
        Me.lblNAME_19.Text = " "
        Me.lblNAME_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_19.Visible = False
        '
        'txtTENPO_19
        '
        Me.txtTENPO_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_19.Location = New System.Drawing.Point(348, 128)
        Me.txtTENPO_19.Name = "txtTENPO_19"
        Me.txtTENPO_19.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_19.TabIndex = 338
        Me.txtTENPO_19.Text = " "
        Me.txtTENPO_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_19.Visible = False
        '
        'txtKOSU_18
        '
        Me.txtKOSU_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_18.Location = New System.Drawing.Point(572, 104)
        Me.txtKOSU_18.Name = "txtKOSU_18"
        Me.txtKOSU_18.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_18.TabIndex = 337
        Me.txtKOSU_18.Text = " "
        Me.txtKOSU_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_18.Visible = False
        '
        'lblNAME_18
        '
        Me.lblNAME_18.AutoEllipsis = True
        Me.lblNAME_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_18.Location = New System.Drawing.Point(400, 104)
        Me.lblNAME_18.Name = "lblNAME_18"
        Me.lblNAME_18.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_18.TabIndex = 336
        Me.lblNAME_18.Text = " "
        Me.lblNAME_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_18.Visible = False
        '
        'txtTENPO_18
        '
        Me.txtTENPO_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_18.Location = New System.Drawing.Point(348, 104)
        Me.txtTENPO_18.Name = "txtTENPO_18"
        Me.txtTENPO_18.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_18.TabIndex = 335
        Me.txtTENPO_18.Text = " "
        Me.txtTENPO_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_18.Visible = False
        '
        'txtKOSU_17
        '
        Me.txtKOSU_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_17.Location = New System.Drawing.Point(572, 80)
        Me.txtKOSU_17.Name = "txtKOSU_17"
        Me.txtKOSU_17.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_17.TabIndex = 334
        Me.txtKOSU_17.Text = " "
        Me.txtKOSU_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_17.Visible = False
        '
        'lblNAME_17
        '
        Me.lblNAME_17.AutoEllipsis = True
        Me.lblNAME_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_17.Location = New System.Drawing.Point(400, 80)
        Me.lblNAME_17.Name = "lblNAME_17"
        Me.lblNAME_17.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_17.TabIndex = 333
        Me.lblNAME_17.Text = " "
        Me.lblNAME_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_17.Visible = False
        '
        'txtTENPO_17
        '
        Me.txtTENPO_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_17.Location = New System.Drawing.Point(348, 80)
        Me.txtTENPO_17.Name = "txtTENPO_17"
        Me.txtTENPO_17.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_17.TabIndex = 332
        Me.txtTENPO_17.Text = " "
        Me.txtTENPO_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_17.Visible = False
        '
        'txtKOSU_16
        '
        Me.txtKOSU_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_16.ForeColor = System.Drawing.Color.Black
        Me.txtKOSU_16.Location = New System.Drawing.Point(572, 56)
        Me.txtKOSU_16.Name = "txtKOSU_16"
        Me.txtKOSU_16.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_16.TabIndex = 331
        Me.txtKOSU_16.Text = " "
        Me.txtKOSU_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_16.Visible = False
        '
        'lblNAME_16
        '
        Me.lblNAME_16.AutoEllipsis = True
        Me.lblNAME_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_16.Location = New System.Drawing.Point(400, 56)
        Me.lblNAME_16.Name = "lblNAME_16"
        Me.lblNAME_16.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_16.TabIndex = 330
        Me.lblNAME_16.Text = " "
        Me.lblNAME_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_16.Visible = False
        '
        'txtTENPO_16
        '
        Me.txtTENPO_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_16.Location = New System.Drawing.Point(348, 56)
        Me.txtTENPO_16.Name = "txtTENPO_16"
        Me.txtTENPO_16.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_16.TabIndex = 329
        Me.txtTENPO_16.Text = " "
        Me.txtTENPO_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_16.Visible = False
        '
        'txtKOSU_15
        '
        Me.txtKOSU_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_15.Location = New System.Drawing.Point(244, 392)
        Me.txtKOSU_15.Name = "txtKOSU_15"
        Me.txtKOSU_15.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_15.TabIndex = 328
        Me.txtKOSU_15.Text = " "
        Me.txtKOSU_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_15.Visible = False
        '
        'lblNAME_15
        '
        Me.lblNAME_15.AutoEllipsis = True
        Me.lblNAME_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_15.Location = New System.Drawing.Point(72, 392)
        Me.lblNAME_15.Name = "lblNAME_15"
        Me.lblNAME_15.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_15.TabIndex = 327
        Me.lblNAME_15.Text = " "
        Me.lblNAME_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_15.Visible = False
        '
        'txtTENPO_15
        '
        Me.txtTENPO_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_15.Location = New System.Drawing.Point(20, 392)
        Me.txtTENPO_15.Name = "txtTENPO_15"
        Me.txtTENPO_15.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_15.TabIndex = 326
        Me.txtTENPO_15.Text = " "
        Me.txtTENPO_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_15.Visible = False
        '
        'txtKOSU_14
        '
        Me.txtKOSU_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_14.Location = New System.Drawing.Point(244, 368)
        Me.txtKOSU_14.Name = "txtKOSU_14"
        Me.txtKOSU_14.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_14.TabIndex = 325
        Me.txtKOSU_14.Text = " "
        Me.txtKOSU_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_14.Visible = False
        '
        'lblNAME_14
        '
        Me.lblNAME_14.AutoEllipsis = True
        Me.lblNAME_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_14.Location = New System.Drawing.Point(72, 368)
        Me.lblNAME_14.Name = "lblNAME_14"
        Me.lblNAME_14.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_14.TabIndex = 324
        Me.lblNAME_14.Text = " "
        Me.lblNAME_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_14.Visible = False
        '
        'txtTENPO_14
        '
        Me.txtTENPO_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_14.Location = New System.Drawing.Point(20, 368)
        Me.txtTENPO_14.Name = "txtTENPO_14"
        Me.txtTENPO_14.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_14.TabIndex = 323
        Me.txtTENPO_14.Text = " "
        Me.txtTENPO_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_14.Visible = False
        '
        'txtKOSU_13
        '
        Me.txtKOSU_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_13.Location = New System.Drawing.Point(244, 344)
        Me.txtKOSU_13.Name = "txtKOSU_13"
        Me.txtKOSU_13.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_13.TabIndex = 322
        Me.txtKOSU_13.Text = " "
        Me.txtKOSU_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_13.Visible = False
        '
        'lblNAME_13
        '
        Me.lblNAME_13.AutoEllipsis = True
        Me.lblNAME_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_13.Location = New System.Drawing.Point(72, 344)
        Me.lblNAME_13.Name = "lblNAME_13"
        Me.lblNAME_13.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_13.TabIndex = 321
        Me.lblNAME_13.Text = " "
        Me.lblNAME_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_13.Visible = False
        '
        'txtTENPO_13
        '
        Me.txtTENPO_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_13.Location = New System.Drawing.Point(20, 344)
        Me.txtTENPO_13.Name = "txtTENPO_13"
        Me.txtTENPO_13.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_13.TabIndex = 320
        Me.txtTENPO_13.Text = " "
        Me.txtTENPO_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_13.Visible = False
        '
        'txtKOSU_12
        '
        Me.txtKOSU_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_12.Location = New System.Drawing.Point(244, 320)
        Me.txtKOSU_12.Name = "txtKOSU_12"
        Me.txtKOSU_12.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_12.TabIndex = 319
        Me.txtKOSU_12.Text = " "
        Me.txtKOSU_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_12.Visible = False
        '
        'lblNAME_12
        '
        Me.lblNAME_12.AutoEllipsis = True
        Me.lblNAME_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_12.Location = New System.Drawing.Point(72, 320)
        Me.lblNAME_12.Name = "lblNAME_12"
        Me.lblNAME_12.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_12.TabIndex = 318
        Me.lblNAME_12.Text = " "
        Me.lblNAME_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_12.Visible = False
        '
        'txtTENPO_12
        '
        Me.txtTENPO_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_12.Location = New System.Drawing.Point(20, 320)
        Me.txtTENPO_12.Name = "txtTENPO_12"
        Me.txtTENPO_12.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_12.TabIndex = 317
        Me.txtTENPO_12.Text = " "
        Me.txtTENPO_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_12.Visible = False
        '
        'txtKOSU_11
        '
        Me.txtKOSU_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_11.Location = New System.Drawing.Point(244, 296)
        Me.txtKOSU_11.Name = "txtKOSU_11"
        Me.txtKOSU_11.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_11.TabIndex = 316
        Me.txtKOSU_11.Text = " "
        Me.txtKOSU_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_11.Visible = False
        '
        'lblNAME_11
        '
        Me.lblNAME_11.AutoEllipsis = True
        Me.lblNAME_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_11.Location = New System.Drawing.Point(72, 296)
        Me.lblNAME_11.Name = "lblNAME_11"
        Me.lblNAME_11.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_11.TabIndex = 315
        Me.lblNAME_11.Text = " "
        Me.lblNAME_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_11.Visible = False
        '
        'txtTENPO_11
        '
        Me.txtTENPO_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_11.Location = New System.Drawing.Point(20, 296)
        Me.txtTENPO_11.Name = "txtTENPO_11"
        Me.txtTENPO_11.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_11.TabIndex = 314
        Me.txtTENPO_11.Text = " "
        Me.txtTENPO_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_11.Visible = False
        '
        'txtKOSU_10
        '
        Me.txtKOSU_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_10.Location = New System.Drawing.Point(244, 272)
        Me.txtKOSU_10.Name = "txtKOSU_10"
        Me.txtKOSU_10.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_10.TabIndex = 313
        Me.txtKOSU_10.Text = " "
        Me.txtKOSU_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_10.Visible = False
        '
        'lblNAME_10
        '
        Me.lblNAME_10.AutoEllipsis = True
        Me.lblNAME_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_10.Location = New System.Drawing.Point(72, 272)
        Me.lblNAME_10.Name = "lblNAME_10"
        Me.lblNAME_10.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_10.TabIndex = 312
        Me.lblNAME_10.Text = " "
        Me.lblNAME_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_10.Visible = False
        '
        'txtTENPO_10
        '
        Me.txtTENPO_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_10.Location = New System.Drawing.Point(20, 272)
        Me.txtTENPO_10.Name = "txtTENPO_10"
        Me.txtTENPO_10.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_10.TabIndex = 311
        Me.txtTENPO_10.Text = " "
        Me.txtTENPO_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_10.Visible = False
        '
        'txtKOSU_09
        '
        Me.txtKOSU_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_09.Location = New System.Drawing.Point(244, 248)
        Me.txtKOSU_09.Name = "txtKOSU_09"
        Me.txtKOSU_09.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_09.TabIndex = 310
        Me.txtKOSU_09.Text = " "
        Me.txtKOSU_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_09.Visible = False
        '
        'lblNAME_09
        '
        Me.lblNAME_09.AutoEllipsis = True
        Me.lblNAME_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_09.Location = New System.Drawing.Point(72, 248)
        Me.lblNAME_09.Name = "lblNAME_09"
        Me.lblNAME_09.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_09.TabIndex = 309
        Me.lblNAME_09.Text = " "
        Me.lblNAME_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_09.Visible = False
        '
        'txtTENPO_09
        '
        Me.txtTENPO_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_09.Location = New System.Drawing.Point(20, 248)
        Me.txtTENPO_09.Name = "txtTENPO_09"
        Me.txtTENPO_09.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_09.TabIndex = 308
        Me.txtTENPO_09.Text = " "
        Me.txtTENPO_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_09.Visible = False
        '
        'txtKOSU_08
        '
        Me.txtKOSU_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_08.Location = New System.Drawing.Point(244, 224)
        Me.txtKOSU_08.Name = "txtKOSU_08"
        Me.txtKOSU_08.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_08.TabIndex = 307
        Me.txtKOSU_08.Text = " "
        Me.txtKOSU_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_08.Visible = False
        '
        'lblNAME_08
        '
        Me.lblNAME_08.AutoEllipsis = True
        Me.lblNAME_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_08.Location = New System.Drawing.Point(72, 224)
        Me.lblNAME_08.Name = "lblNAME_08"
        Me.lblNAME_08.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_08.TabIndex = 306
        Me.lblNAME_08.Text = " "
        Me.lblNAME_08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_08.Visible = False
        '
        'txtTENPO_08
        '
        Me.txtTENPO_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_08.Location = New System.Drawing.Point(20, 224)
        Me.txtTENPO_08.Name = "txtTENPO_08"
        Me.txtTENPO_08.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_08.TabIndex = 305
        Me.txtTENPO_08.Text = " "
        Me.txtTENPO_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_08.Visible = False
        '
        'txtKOSU_07
        '
        Me.txtKOSU_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_07.Location = New System.Drawing.Point(244, 200)
        Me.txtKOSU_07.Name = "txtKOSU_07"
        Me.txtKOSU_07.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_07.TabIndex = 304
        Me.txtKOSU_07.Text = " "
        Me.txtKOSU_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_07.Visible = False
        '
        'lblNAME_07
        '
        Me.lblNAME_07.AutoEllipsis = True
        Me.lblNAME_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_07.Location = New System.Drawing.Point(72, 200)
        Me.lblNAME_07.Name = "lblNAME_07"
        Me.lblNAME_07.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_07.TabIndex = 303
        Me.lblNAME_07.Text = " "
        Me.lblNAME_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_07.Visible = False
        '
        'txtTENPO_07
        '
        Me.txtTENPO_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_07.Location = New System.Drawing.Point(20, 200)
        Me.txtTENPO_07.Name = "txtTENPO_07"
        Me.txtTENPO_07.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_07.TabIndex = 302
        Me.txtTENPO_07.Text = " "
        Me.txtTENPO_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_07.Visible = False
        '
        'txtKOSU_06
        '
        Me.txtKOSU_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_06.Location = New System.Drawing.Point(244, 176)
        Me.txtKOSU_06.Name = "txtKOSU_06"
        Me.txtKOSU_06.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_06.TabIndex = 301
        Me.txtKOSU_06.Text = " "
        Me.txtKOSU_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_06.Visible = False
        '
        'lblNAME_06
        '
        Me.lblNAME_06.AutoEllipsis = True
        Me.lblNAME_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_06.Location = New System.Drawing.Point(72, 176)
        Me.lblNAME_06.Name = "lblNAME_06"
        Me.lblNAME_06.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_06.TabIndex = 300
        Me.lblNAME_06.Text = " "
        Me.lblNAME_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_06.Visible = False
        '
        'txtTENPO_06
        '
        Me.txtTENPO_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_06.Location = New System.Drawing.Point(20, 176)
        Me.txtTENPO_06.Name = "txtTENPO_06"
        Me.txtTENPO_06.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_06.TabIndex = 299
        Me.txtTENPO_06.Text = " "
        Me.txtTENPO_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_06.Visible = False
        '
        'txtKOSU_05
        '
        Me.txtKOSU_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_05.Location = New System.Drawing.Point(244, 152)
        Me.txtKOSU_05.Name = "txtKOSU_05"
        Me.txtKOSU_05.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_05.TabIndex = 298
        Me.txtKOSU_05.Text = " "
        Me.txtKOSU_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_05.Visible = False
        '
        'lblNAME_05
        '
        Me.lblNAME_05.AutoEllipsis = True
        Me.lblNAME_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_05.Location = New System.Drawing.Point(72, 152)
        Me.lblNAME_05.Name = "lblNAME_05"
        Me.lblNAME_05.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_05.TabIndex = 297
        Me.lblNAME_05.Text = " "
        Me.lblNAME_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_05.Visible = False
        '
        'txtTENPO_05
        '
        Me.txtTENPO_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_05.Location = New System.Drawing.Point(20, 152)
        Me.txtTENPO_05.Name = "txtTENPO_05"
        Me.txtTENPO_05.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_05.TabIndex = 296
        Me.txtTENPO_05.Text = " "
        Me.txtTENPO_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_05.Visible = False
        '
        'txtKOSU_04
        '
        Me.txtKOSU_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_04.Location = New System.Drawing.Point(244, 128)
        Me.txtKOSU_04.Name = "txtKOSU_04"
        Me.txtKOSU_04.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_04.TabIndex = 295
        Me.txtKOSU_04.Text = " "
        Me.txtKOSU_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_04.Visible = False
        '
        'lblNAME_04
        '
        Me.lblNAME_04.AutoEllipsis = True
        Me.lblNAME_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_04.Location = New System.Drawing.Point(72, 128)
        Me.lblNAME_04.Name = "lblNAME_04"
        Me.lblNAME_04.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_04.TabIndex = 294
        Me.lblNAME_04.Text = " "
        Me.lblNAME_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_04.Visible = False
        '
        'txtTENPO_04
        '
        Me.txtTENPO_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_04.Location = New System.Drawing.Point(20, 128)
        Me.txtTENPO_04.Name = "txtTENPO_04"
        Me.txtTENPO_04.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_04.TabIndex = 293
        Me.txtTENPO_04.Text = " "
        Me.txtTENPO_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_04.Visible = False
        '
        'txtKOSU_03
        '
        Me.txtKOSU_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_03.Location = New System.Drawing.Point(244, 104)
        Me.txtKOSU_03.Name = "txtKOSU_03"
        Me.txtKOSU_03.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_03.TabIndex = 292
        Me.txtKOSU_03.Text = " "
        Me.txtKOSU_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_03.Visible = False
        '
        'lblNAME_03
        '
        Me.lblNAME_03.AutoEllipsis = True
        Me.lblNAME_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_03.Location = New System.Drawing.Point(72, 104)
        Me.lblNAME_03.Name = "lblNAME_03"
        Me.lblNAME_03.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_03.TabIndex = 291
        Me.lblNAME_03.Text = " "
        Me.lblNAME_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_03.Visible = False
        '
        'txtTENPO_03
        '
        Me.txtTENPO_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_03.Location = New System.Drawing.Point(20, 104)
        Me.txtTENPO_03.Name = "txtTENPO_03"
        Me.txtTENPO_03.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_03.TabIndex = 290
        Me.txtTENPO_03.Text = " "
        Me.txtTENPO_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_03.Visible = False
        '
        'txtKOSU_02
        '
        Me.txtKOSU_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_02.Location = New System.Drawing.Point(244, 80)
        Me.txtKOSU_02.Name = "txtKOSU_02"
        Me.txtKOSU_02.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_02.TabIndex = 289
        Me.txtKOSU_02.Text = " "
        Me.txtKOSU_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_02.Visible = False
        '
        'lblNAME_02
        '
        Me.lblNAME_02.AutoEllipsis = True
        Me.lblNAME_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_02.Location = New System.Drawing.Point(72, 80)
        Me.lblNAME_02.Name = "lblNAME_02"
        Me.lblNAME_02.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_02.TabIndex = 288
        Me.lblNAME_02.Text = " "
        Me.lblNAME_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_02.Visible = False
        '
        'txtTENPO_02
        '
        Me.txtTENPO_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_02.Location = New System.Drawing.Point(20, 80)
        Me.txtTENPO_02.Name = "txtTENPO_02"
        Me.txtTENPO_02.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_02.TabIndex = 287
        Me.txtTENPO_02.Text = " "
        Me.txtTENPO_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_02.Visible = False
        '
        'txtKOSU_01
        '
        Me.txtKOSU_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_01.Location = New System.Drawing.Point(244, 56)
        Me.txtKOSU_01.Name = "txtKOSU_01"
        Me.txtKOSU_01.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_01.TabIndex = 286
        Me.txtKOSU_01.Text = " "
        Me.txtKOSU_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_01.Visible = False
        '
        'lblNAME_01
        '
        Me.lblNAME_01.AutoEllipsis = True
        Me.lblNAME_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_01.Location = New System.Drawing.Point(72, 56)
        Me.lblNAME_01.Name = "lblNAME_01"
        Me.lblNAME_01.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_01.TabIndex = 285
        Me.lblNAME_01.Text = " "
        Me.lblNAME_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_01.Visible = False
        '
        'txtTENPO_01
        '
        Me.txtTENPO_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_01.Location = New System.Drawing.Point(20, 56)
        Me.txtTENPO_01.Name = "txtTENPO_01"
        Me.txtTENPO_01.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_01.TabIndex = 0
        Me.txtTENPO_01.Text = " "
        Me.txtTENPO_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_01.Visible = False
        '
        'txtKOSU_45
        '
        Me.txtKOSU_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_45.Location = New System.Drawing.Point(900, 392)
        Me.txtKOSU_45.Name = "txtKOSU_45"
        Me.txtKOSU_45.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_45.TabIndex = 424
        Me.txtKOSU_45.Text = " "
        Me.txtKOSU_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_45.Visible = False
        '
        'lblNAME_45
        '
        Me.lblNAME_45.AutoEllipsis = True
        Me.lblNAME_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_45.Location = New System.Drawing.Point(728, 392)
        Me.lblNAME_45.Name = "lblNAME_45"
        Me.lblNAME_45.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_45.TabIndex = 423
        Me.lblNAME_45.Text = " "
        Me.lblNAME_45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_45.Visible = False
        '
        'txtTENPO_45
        '
        Me.txtTENPO_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_45.Location = New System.Drawing.Point(676, 392)
        Me.txtTENPO_45.Name = "txtTENPO_45"
        Me.txtTENPO_45.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_45.TabIndex = 422
        Me.txtTENPO_45.Text = " "
        Me.txtTENPO_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_45.Visible = False
        '
        'txtKOSU_44
        '
        Me.txtKOSU_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_44.Location = New System.Drawing.Point(900, 368)
        Me.txtKOSU_44.Name = "txtKOSU_44"
        Me.txtKOSU_44.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_44.TabIndex = 421
        Me.txtKOSU_44.Text = " "
        Me.txtKOSU_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_44.Visible = False
        '
        'lblNAME_44
        '
        Me.lblNAME_44.AutoEllipsis = True
        Me.lblNAME_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_44.Location = New System.Drawing.Point(728, 368)
        Me.lblNAME_44.Name = "lblNAME_44"
        Me.lblNAME_44.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_44.TabIndex = 420
        Me.lblNAME_44.Text = " "
        Me.lblNAME_44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_44.Visible = False
        '
        'txtTENPO_44
        '
        Me.txtTENPO_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_44.Location = New System.Drawing.Point(676, 368)
        Me.txtTENPO_44.Name = "txtTENPO_44"
        Me.txtTENPO_44.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_44.TabIndex = 419
        Me.txtTENPO_44.Text = " "
        Me.txtTENPO_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_44.Visible = False
        '
        'txtKOSU_43
        '
        Me.txtKOSU_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_43.Location = New System.Drawing.Point(900, 344)
        Me.txtKOSU_43.Name = "txtKOSU_43"
        Me.txtKOSU_43.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_43.TabIndex = 418
        Me.txtKOSU_43.Text = " "
        Me.txtKOSU_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_43.Visible = False
        '
        'lblNAME_43
        '
        Me.lblNAME_43.AutoEllipsis = True
        Me.lblNAME_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_43.Location = New System.Drawing.Point(728, 344)
        Me.lblNAME_43.Name = "lblNAME_43"
        Me.lblNAME_43.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_43.TabIndex = 417
        Me.lblNAME_43.Text = " "
        Me.lblNAME_43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_43.Visible = False
        '
        'txtTENPO_43
        '
        Me.txtTENPO_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_43.Location = New System.Drawing.Point(676, 344)
        Me.txtTENPO_43.Name = "txtTENPO_43"
        Me.txtTENPO_43.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_43.TabIndex = 416
        Me.txtTENPO_43.Text = " "
        Me.txtTENPO_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_43.Visible = False
        '
        'txtKOSU_42
        '
        Me.txtKOSU_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_42.Location = New System.Drawing.Point(900, 320)
        Me.txtKOSU_42.Name = "txtKOSU_42"
        Me.txtKOSU_42.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_42.TabIndex = 415
        Me.txtKOSU_42.Text = " "
        Me.txtKOSU_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_42.Visible = False
        '
        'lblNAME_42
        '
        Me.lblNAME_42.AutoEllipsis = True
        Me.lblNAME_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_42.Location = New System.Drawing.Point(728, 320)
        Me.lblNAME_42.Name = "lblNAME_42"
        Me.lblNAME_42.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_42.TabIndex = 414
        Me.lblNAME_42.Text = " "
        Me.lblNAME_42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_42.Visible = False
        '
        'txtTENPO_42
        '
        Me.txtTENPO_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_42.Location = New System.Drawing.Point(676, 320)
        Me.txtTENPO_42.Name = "txtTENPO_42"
        Me.txtTENPO_42.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_42.TabIndex = 413
        Me.txtTENPO_42.Text = " "
        Me.txtTENPO_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_42.Visible = False
        '
        'txtKOSU_41
        '
        Me.txtKOSU_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_41.Location = New System.Drawing.Point(900, 296)
        Me.txtKOSU_41.Name = "txtKOSU_41"
        Me.txtKOSU_41.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_41.TabIndex = 412
        Me.txtKOSU_41.Text = " "
        Me.txtKOSU_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_41.Visible = False
        '
        'lblNAME_41
        '
        Me.lblNAME_41.AutoEllipsis = True
        Me.lblNAME_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_41.Location = New System.Drawing.Point(728, 296)
        Me.lblNAME_41.Name = "lblNAME_41"
        Me.lblNAME_41.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_41.TabIndex = 411
        Me.lblNAME_41.Text = " "
        Me.lblNAME_41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_41.Visible = False
        '
        'txtTENPO_41
        '
        Me.txtTENPO_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_41.Location = New System.Drawing.Point(676, 296)
        Me.txtTENPO_41.Name = "txtTENPO_41"
        Me.txtTENPO_41.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_41.TabIndex = 410
        Me.txtTENPO_41.Text = " "
        Me.txtTENPO_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_41.Visible = False
        '
        'txtKOSU_40
        '
        Me.txtKOSU_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_40.Location = New System.Drawing.Point(900, 272)
        Me.txtKOSU_40.Name = "txtKOSU_40"
        Me.txtKOSU_40.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_40.TabIndex = 409
        Me.txtKOSU_40.Text = " "
        Me.txtKOSU_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_40.Visible = False
        '
        'lblNAME_40
        '
        Me.lblNAME_40.AutoEllipsis = True
        Me.lblNAME_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_40.Location = New System.Drawing.Point(728, 272)
        Me.lblNAME_40.Name = "lblNAME_40"
        Me.lblNAME_40.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_40.TabIndex = 408
        Me.lblNAME_40.Text = " "
        Me.lblNAME_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_40.Visible = False
        '
        'txtTENPO_40
        '
        Me.txtTENPO_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_40.Location = New System.Drawing.Point(676, 272)
        Me.txtTENPO_40.Name = "txtTENPO_40"
        Me.txtTENPO_40.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_40.TabIndex = 407
        Me.txtTENPO_40.Text = " "
        Me.txtTENPO_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_40.Visible = False
        '
        'txtKOSU_39
        '
        Me.txtKOSU_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_39.Location = New System.Drawing.Point(900, 248)
        Me.txtKOSU_39.Name = "txtKOSU_39"
        Me.txtKOSU_39.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_39.TabIndex = 406
        Me.txtKOSU_39.Text = " "
        Me.txtKOSU_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_39.Visible = False
        '
        'lblNAME_39
        '
        Me.lblNAME_39.AutoEllipsis = True
        Me.lblNAME_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_39.Location = New System.Drawing.Point(728, 248)
        Me.lblNAME_39.Name = "lblNAME_39"
        Me.lblNAME_39.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_39.TabIndex = 405
        Me.lblNAME_39.Text = " "
        Me.lblNAME_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_39.Visible = False
        '
        'txtTENPO_39
        '
        Me.txtTENPO_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_39.Location = New System.Drawing.Point(676, 248)
        Me.txtTENPO_39.Name = "txtTENPO_39"
        Me.txtTENPO_39.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_39.TabIndex = 404
        Me.txtTENPO_39.Text = " "
        Me.txtTENPO_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_39.Visible = False
        '
        'txtKOSU_38
        '
        Me.txtKOSU_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_38.Location = New System.Drawing.Point(900, 224)
        Me.txtKOSU_38.Name = "txtKOSU_38"
        Me.txtKOSU_38.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_38.TabIndex = 403
        Me.txtKOSU_38.Text = " "
        Me.txtKOSU_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_38.Visible = False
        '
        'lblNAME_38
        '
        Me.lblNAME_38.AutoEllipsis = True
        Me.lblNAME_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_38.Location = New System.Drawing.Point(728, 224)
        Me.lblNAME_38.Name = "lblNAME_38"
        Me.lblNAME_38.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_38.TabIndex = 402
        Me.lblNAME_38.Text = " "
        Me.lblNAME_38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_38.Visible = False
        '
        'txtTENPO_38
        '
        Me.txtTENPO_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_38.Location = New System.Drawing.Point(676, 224)
        Me.txtTENPO_38.Name = "txtTENPO_38"
        Me.txtTENPO_38.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_38.TabIndex = 401
        Me.txtTENPO_38.Text = " "
        Me.txtTENPO_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_38.Visible = False
        '
        'txtKOSU_37
        '
        Me.txtKOSU_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_37.Location = New System.Drawing.Point(900, 200)
        Me.txtKOSU_37.Name = "txtKOSU_37"
        Me.txtKOSU_37.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_37.TabIndex = 400
        Me.txtKOSU_37.Text = " "
        Me.txtKOSU_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_37.Visible = False
        '
        'lblNAME_37
        '
        Me.lblNAME_37.AutoEllipsis = True
        Me.lblNAME_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_37.Location = New System.Drawing.Point(728, 200)
        Me.lblNAME_37.Name = "lblNAME_37"
        Me.lblNAME_37.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_37.TabIndex = 399
        Me.lblNAME_37.Text = " "
        Me.lblNAME_37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_37.Visible = False
        '
        'txtTENPO_37
        '
        Me.txtTENPO_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_37.Location = New System.Drawing.Point(676, 200)
        Me.txtTENPO_37.Name = "txtTENPO_37"
        Me.txtTENPO_37.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_37.TabIndex = 398
        Me.txtTENPO_37.Text = " "
        Me.txtTENPO_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_37.Visible = False
        '
        'txtKOSU_36
        '
        Me.txtKOSU_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_36.Location = New System.Drawing.Point(900, 176)
        Me.txtKOSU_36.Name = "txtKOSU_36"
        Me.txtKOSU_36.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_36.TabIndex = 397
        Me.txtKOSU_36.Text = " "
        Me.txtKOSU_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_36.Visible = False
        '
        'lblNAME_36
        '
        Me.lblNAME_36.AutoEllipsis = True
        Me.lblNAME_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_36.Location = New System.Drawing.Point(728, 176)
        Me.lblNAME_36.Name = "lblNAME_36"
        Me.lblNAME_36.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_36.TabIndex = 396
        Me.lblNAME_36.Text = " "
        Me.lblNAME_36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_36.Visible = False
        '
        'txtTENPO_36
        '
        Me.txtTENPO_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_36.Location = New System.Drawing.Point(676, 176)
        Me.txtTENPO_36.Name = "txtTENPO_36"
        Me.txtTENPO_36.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_36.TabIndex = 395
        Me.txtTENPO_36.Text = " "
        Me.txtTENPO_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_36.Visible = False
        '
        'txtKOSU_35
        '
        Me.txtKOSU_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_35.Location = New System.Drawing.Point(900, 152)
        Me.txtKOSU_35.Name = "txtKOSU_35"
        Me.txtKOSU_35.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_35.TabIndex = 394
        Me.txtKOSU_35.Text = " "
        Me.txtKOSU_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_35.Visible = False
        '
        'lblNAME_35
        '
        Me.lblNAME_35.AutoEllipsis = True
        Me.lblNAME_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_35.Location = New System.Drawing.Point(728, 152)
        Me.lblNAME_35.Name = "lblNAME_35"
        Me.lblNAME_35.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_35.TabIndex = 393
        Me.lblNAME_35.Text = " "
        Me.lblNAME_35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_35.Visible = False
        '
        'txtTENPO_35
        '
        Me.txtTENPO_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_35.Location = New System.Drawing.Point(676, 152)
        Me.txtTENPO_35.Name = "txtTENPO_35"
        Me.txtTENPO_35.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_35.TabIndex = 392
        Me.txtTENPO_35.Text = " "
        Me.txtTENPO_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_35.Visible = False
        '
        'txtKOSU_34
        '
        Me.txtKOSU_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_34.Location = New System.Drawing.Point(900, 128)
        Me.txtKOSU_34.Name = "txtKOSU_34"
        Me.txtKOSU_34.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_34.TabIndex = 391
        Me.txtKOSU_34.Text = " "
        Me.txtKOSU_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_34.Visible = False
        '
        'lblNAME_34
        '
        Me.lblNAME_34.AutoEllipsis = True
        Me.lblNAME_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_34.Location = New System.Drawing.Point(728, 128)
        Me.lblNAME_34.Name = "lblNAME_34"
        Me.lblNAME_34.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_34.TabIndex = 390
        Me.lblNAME_34.Text = " "
        Me.lblNAME_34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_34.Visible = False
        '
        'txtTENPO_34
        '
        Me.txtTENPO_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_34.Location = New System.Drawing.Point(676, 128)
        Me.txtTENPO_34.Name = "txtTENPO_34"
        Me.txtTENPO_34.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_34.TabIndex = 389
        Me.txtTENPO_34.Text = " "
        Me.txtTENPO_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_34.Visible = False
        '
        'txtKOSU_33
        '
        Me.txtKOSU_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_33.Location = New System.Drawing.Point(900, 104)
        Me.txtKOSU_33.Name = "txtKOSU_33"
        Me.txtKOSU_33.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_33.TabIndex = 388
        Me.txtKOSU_33.Text = " "
        Me.txtKOSU_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_33.Visible = False
        '
        'lblNAME_33
        '
        Me.lblNAME_33.AutoEllipsis = True
        Me.lblNAME_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_33.Location = New System.Drawing.Point(728, 104)
        Me.lblNAME_33.Name = "lblNAME_33"
        Me.lblNAME_33.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_33.TabIndex = 387
        Me.lblNAME_33.Text = " "
        Me.lblNAME_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_33.Visible = False
        '
        'txtTENPO_33
        '
        Me.txtTENPO_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_33.Location = New System.Drawing.Point(676, 104)
        Me.txtTENPO_33.Name = "txtTENPO_33"
        Me.txtTENPO_33.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_33.TabIndex = 386
        Me.txtTENPO_33.Text = " "
        Me.txtTENPO_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_33.Visible = False
        '
        'txtKOSU_32
        '
        Me.txtKOSU_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_32.Location = New System.Drawing.Point(900, 80)
        Me.txtKOSU_32.Name = "txtKOSU_32"
        Me.txtKOSU_32.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_32.TabIndex = 385
        Me.txtKOSU_32.Text = " "
        Me.txtKOSU_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_32.Visible = False
        '
        'lblNAME_32
        '
        Me.lblNAME_32.AutoEllipsis = True
        Me.lblNAME_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_32.Location = New System.Drawing.Point(728, 80)
        Me.lblNAME_32.Name = "lblNAME_32"
        Me.lblNAME_32.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_32.TabIndex = 384
        Me.lblNAME_32.Text = " "
        Me.lblNAME_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_32.Visible = False
        '
        'txtTENPO_32
        '
        Me.txtTENPO_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_32.Location = New System.Drawing.Point(676, 80)
        Me.txtTENPO_32.Name = "txtTENPO_32"
        Me.txtTENPO_32.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_32.TabIndex = 383
        Me.txtTENPO_32.Text = " "
        Me.txtTENPO_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_32.Visible = False
        '
        'txtKOSU_31
        '
        Me.txtKOSU_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_31.Location = New System.Drawing.Point(900, 56)
        Me.txtKOSU_31.Name = "txtKOSU_31"
        Me.txtKOSU_31.Size = New System.Drawing.Size(76, 23)
        Me.txtKOSU_31.TabIndex = 382
        Me.txtKOSU_31.Text = " "
        Me.txtKOSU_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_31.Visible = False
        '
        'lblNAME_31
        '
        Me.lblNAME_31.AutoEllipsis = True
        Me.lblNAME_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_31.Location = New System.Drawing.Point(728, 56)
        Me.lblNAME_31.Name = "lblNAME_31"
        Me.lblNAME_31.Size = New System.Drawing.Size(172, 23)
        Me.lblNAME_31.TabIndex = 381
        Me.lblNAME_31.Text = " "
        Me.lblNAME_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_31.Visible = False
        '
        'txtTENPO_31
        '
        Me.txtTENPO_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_31.Location = New System.Drawing.Point(676, 56)
        Me.txtTENPO_31.Name = "txtTENPO_31"
        Me.txtTENPO_31.Size = New System.Drawing.Size(52, 23)
        Me.txtTENPO_31.TabIndex = 380
        Me.txtTENPO_31.Text = " "
        Me.txtTENPO_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_31.Visible = False
        '
        'mFrmMT0732
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cbo店舗From)
        Me.Controls.Add(Me.cbo店舗To)
        Me.Controls.Add(Me.lbl店舗Note)
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmMT0732"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
