Partial Public Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTITLE = New System.Windows.Forms.Label
        Me.CntFP = New cntFkeyPanel86.cntFkeyPanel86
        Me.lbl名前 = New System.Windows.Forms.Label
        Me.txt名前 = New NnsTextBox.NnsTextBox
        Me.pnlHead = New System.Windows.Forms.Panel
        Me.lbl担当者名称 = New System.Windows.Forms.Label
        Me.txt担当者 = New NnsTextBox.NnsTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl店舗名称 = New System.Windows.Forms.Label
        Me.txt店舗 = New NnsTextBox.NnsTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt顧客番号 = New NnsTextBox.NnsTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt携帯 = New NnsTextBox.NnsTextBox
        Me.lbl携帯 = New System.Windows.Forms.Label
        Me.txt電話 = New NnsTextBox.NnsTextBox
        Me.lbl電話 = New System.Windows.Forms.Label
        Me.txt住所 = New NnsTextBox.NnsTextBox
        Me.lbl住所 = New System.Windows.Forms.Label
        Me.txt郵便 = New NnsTextBox.NnsTextBox
        Me.lbl郵便 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Chk46 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM46 = New System.Windows.Forms.Label
        Me.lblTenpo46 = New System.Windows.Forms.Label
        Me.Chk23 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM23 = New System.Windows.Forms.Label
        Me.lblTenpo23 = New System.Windows.Forms.Label
        Me.Chk45 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM45 = New System.Windows.Forms.Label
        Me.lblTenpo45 = New System.Windows.Forms.Label
        Me.Chk22 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM22 = New System.Windows.Forms.Label
        Me.lblTenpo22 = New System.Windows.Forms.Label
        Me.Chk44 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM44 = New System.Windows.Forms.Label
        Me.lblTenpo44 = New System.Windows.Forms.Label
        Me.Chk21 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM21 = New System.Windows.Forms.Label
        Me.lblTenpo21 = New System.Windows.Forms.Label
        Me.Chk43 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM43 = New System.Windows.Forms.Label
        Me.lblTenpo43 = New System.Windows.Forms.Label
        Me.Chk20 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM20 = New System.Windows.Forms.Label
        Me.lblTenpo20 = New System.Windows.Forms.Label
        Me.Chk42 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM42 = New System.Windows.Forms.Label
        Me.lblTenpo42 = New System.Windows.Forms.Label
        Me.Chk19 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM19 = New System.Windows.Forms.Label
        Me.lblTenpo19 = New System.Windows.Forms.Label
        Me.Chk41 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM41 = New System.Windows.Forms.Label
        Me.lblTenpo41 = New System.Windows.Forms.Label
        Me.Chk18 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM18 = New System.Windows.Forms.Label
        Me.lblTenpo18 = New System.Windows.Forms.Label
        Me.Chk40 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM40 = New System.Windows.Forms.Label
        Me.lblTenpo40 = New System.Windows.Forms.Label
        Me.Chk17 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM17 = New System.Windows.Forms.Label
        Me.lblTenpo17 = New System.Windows.Forms.Label
        Me.Chk39 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM39 = New System.Windows.Forms.Label
        Me.lblTenpo39 = New System.Windows.Forms.Label
        Me.Chk16 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM16 = New System.Windows.Forms.Label
        Me.lblTenpo16 = New System.Windows.Forms.Label
        Me.Chk38 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM38 = New System.Windows.Forms.Label
        Me.lblTenpo38 = New System.Windows.Forms.Label
        Me.Chk15 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM15 = New System.Windows.Forms.Label
        Me.lblTenpo15 = New System.Windows.Forms.Label
        Me.Chk37 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM37 = New System.Windows.Forms.Label
        Me.lblTenpo37 = New System.Windows.Forms.Label
        Me.Chk14 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM14 = New System.Windows.Forms.Label
        Me.lblTenpo14 = New System.Windows.Forms.Label
        Me.Chk36 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM36 = New System.Windows.Forms.Label
        Me.lblTenpo36 = New System.Windows.Forms.Label
        Me.Chk13 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM13 = New System.Windows.Forms.Label
        Me.lblTenpo13 = New System.Windows.Forms.Label
        Me.Chk35 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM35 = New System.Windows.Forms.Label
        Me.lblTenpo35 = New System.Windows.Forms.Label
        Me.Chk12 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM12 = New System.Windows.Forms.Label
        Me.lblTenpo12 = New System.Windows.Forms.Label
        Me.Chk34 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM34 = New System.Windows.Forms.Label
        Me.lblTenpo34 = New System.Windows.Forms.Label
        Me.Chk11 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM11 = New System.Windows.Forms.Label
        Me.lblTenpo11 = New System.Windows.Forms.Label
        Me.Chk33 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM33 = New System.Windows.Forms.Label
        Me.lblTenpo33 = New System.Windows.Forms.Label
        Me.Chk10 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM10 = New System.Windows.Forms.Label
        Me.lblTenpo10 = New System.Windows.Forms.Label
        Me.Chk32 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM32 = New System.Windows.Forms.Label
        Me.lblTenpo32 = New System.Windows.Forms.Label
        Me.Chk09 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM09 = New System.Windows.Forms.Label
        Me.lblTenpo09 = New System.Windows.Forms.Label
        Me.Chk31 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM31 = New System.Windows.Forms.Label
        Me.lblTenpo31 = New System.Windows.Forms.Label
        Me.Chk08 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM08 = New System.Windows.Forms.Label
        Me.lblTenpo08 = New System.Windows.Forms.Label
        Me.Chk30 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM30 = New System.Windows.Forms.Label
        Me.lblTenpo30 = New System.Windows.Forms.Label
        Me.Chk07 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM07 = New System.Windows.Forms.Label
        Me.lblTenpo07 = New System.Windows.Forms.Label
        Me.Chk29 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM29 = New System.Windows.Forms.Label
        Me.lblTenpo29 = New System.Windows.Forms.Label
        Me.Chk06 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM06 = New System.Windows.Forms.Label
        Me.lblTenpo06 = New System.Windows.Forms.Label
        Me.Chk28 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM28 = New System.Windows.Forms.Label
        Me.lblTenpo28 = New System.Windows.Forms.Label
        Me.Chk05 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM05 = New System.Windows.Forms.Label
        Me.lblTenpo05 = New System.Windows.Forms.Label
        Me.Chk27 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM27 = New System.Windows.Forms.Label
        Me.lblTenpo27 = New System.Windows.Forms.Label
        Me.Chk04 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM04 = New System.Windows.Forms.Label
        Me.lblTenpo04 = New System.Windows.Forms.Label
        Me.Chk26 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM26 = New System.Windows.Forms.Label
        Me.lblTenpo26 = New System.Windows.Forms.Label
        Me.Chk03 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM03 = New System.Windows.Forms.Label
        Me.lblTenpo03 = New System.Windows.Forms.Label
        Me.Chk25 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM25 = New System.Windows.Forms.Label
        Me.lblTenpo25 = New System.Windows.Forms.Label
        Me.Chk02 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM02 = New System.Windows.Forms.Label
        Me.lblTenpo02 = New System.Windows.Forms.Label
        Me.Chk24 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM24 = New System.Windows.Forms.Label
        Me.lblTenpo24 = New System.Windows.Forms.Label
        Me.Chk01 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM01 = New System.Windows.Forms.Label
        Me.lblTenpo01 = New System.Windows.Forms.Label
        Me.lblTenpoNM50 = New System.Windows.Forms.Label
        Me.lblTenpo50 = New System.Windows.Forms.Label
        Me.lblTenpoNM49 = New System.Windows.Forms.Label
        Me.lblTenpo49 = New System.Windows.Forms.Label
        Me.lblTenpoNM48 = New System.Windows.Forms.Label
        Me.lblTenpo48 = New System.Windows.Forms.Label
        Me.lblTenpoNM47 = New System.Windows.Forms.Label
        Me.lblTenpo47 = New System.Windows.Forms.Label
        Me.Chk50 = New System.Windows.Forms.CheckBox
        Me.Chk49 = New System.Windows.Forms.CheckBox
        Me.Chk48 = New System.Windows.Forms.CheckBox
        Me.Chk47 = New System.Windows.Forms.CheckBox
        Me.Chk73 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM73 = New System.Windows.Forms.Label
        Me.lblTenpo73 = New System.Windows.Forms.Label
        Me.Chk72 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM72 = New System.Windows.Forms.Label
        Me.lblTenpo72 = New System.Windows.Forms.Label
        Me.Chk71 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM71 = New System.Windows.Forms.Label
        Me.lblTenpo71 = New System.Windows.Forms.Label
        Me.Chk70 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM70 = New System.Windows.Forms.Label
        Me.lblTenpo70 = New System.Windows.Forms.Label
        Me.Chk69 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM69 = New System.Windows.Forms.Label
        Me.lblTenpo69 = New System.Windows.Forms.Label
        Me.Chk68 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM68 = New System.Windows.Forms.Label
        Me.lblTenpo68 = New System.Windows.Forms.Label
        Me.Chk67 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM67 = New System.Windows.Forms.Label
        Me.lblTenpo67 = New System.Windows.Forms.Label
        Me.Chk66 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM66 = New System.Windows.Forms.Label
        Me.lblTenpo66 = New System.Windows.Forms.Label
        Me.Chk65 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM65 = New System.Windows.Forms.Label
        Me.lblTenpo65 = New System.Windows.Forms.Label
        Me.Chk64 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM64 = New System.Windows.Forms.Label
        Me.lblTenpo64 = New System.Windows.Forms.Label
        Me.Chk63 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM63 = New System.Windows.Forms.Label
        Me.lblTenpo63 = New System.Windows.Forms.Label
        Me.Chk62 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM62 = New System.Windows.Forms.Label
        Me.lblTenpo62 = New System.Windows.Forms.Label
        Me.Chk61 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM61 = New System.Windows.Forms.Label
        Me.lblTenpo61 = New System.Windows.Forms.Label
        Me.Chk60 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM60 = New System.Windows.Forms.Label
        Me.lblTenpo60 = New System.Windows.Forms.Label
        Me.Chk59 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM59 = New System.Windows.Forms.Label
        Me.lblTenpo59 = New System.Windows.Forms.Label
        Me.Chk58 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM58 = New System.Windows.Forms.Label
        Me.lblTenpo58 = New System.Windows.Forms.Label
        Me.Chk57 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM57 = New System.Windows.Forms.Label
        Me.lblTenpo57 = New System.Windows.Forms.Label
        Me.Chk56 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM56 = New System.Windows.Forms.Label
        Me.lblTenpo56 = New System.Windows.Forms.Label
        Me.Chk55 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM55 = New System.Windows.Forms.Label
        Me.lblTenpo55 = New System.Windows.Forms.Label
        Me.Chk54 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM54 = New System.Windows.Forms.Label
        Me.lblTenpo54 = New System.Windows.Forms.Label
        Me.Chk53 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM53 = New System.Windows.Forms.Label
        Me.lblTenpo53 = New System.Windows.Forms.Label
        Me.Chk75 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM75 = New System.Windows.Forms.Label
        Me.lblTenpo75 = New System.Windows.Forms.Label
        Me.Chk52 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM52 = New System.Windows.Forms.Label
        Me.lblTenpo52 = New System.Windows.Forms.Label
        Me.Chk74 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM74 = New System.Windows.Forms.Label
        Me.lblTenpo74 = New System.Windows.Forms.Label
        Me.Chk51 = New System.Windows.Forms.CheckBox
        Me.lblTenpoNM51 = New System.Windows.Forms.Label
        Me.lblTenpo51 = New System.Windows.Forms.Label
        Me.pnlHead.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTITLE
        '
        Me.lblTITLE.BackColor = System.Drawing.Color.Blue
        Me.lblTITLE.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTITLE.ForeColor = System.Drawing.Color.Yellow
        Me.lblTITLE.Location = New System.Drawing.Point(4, 4)
        Me.lblTITLE.Name = "lblTITLE"
        Me.lblTITLE.Size = New System.Drawing.Size(788, 28)
        Me.lblTITLE.TabIndex = 78
        Me.lblTITLE.Text = "顧客店舗ＤＭ設定処理"
        Me.lblTITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 608)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(796, 92)
        Me.CntFP.TabIndex = 1
        '
        'lbl名前
        '
        Me.lbl名前.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl名前.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl名前.Location = New System.Drawing.Point(4, 34)
        Me.lbl名前.Name = "lbl名前"
        Me.lbl名前.Size = New System.Drawing.Size(120, 22)
        Me.lbl名前.TabIndex = 447
        Me.lbl名前.Text = "名前 :"
        Me.lbl名前.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt名前
        '
        Me.txt名前.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt名前.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt名前.Location = New System.Drawing.Point(124, 34)
        Me.txt名前.MaxLength = 40
        Me.txt名前.Name = "txt名前"
        Me.txt名前.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt名前.NnsDecimal = 0
        Me.txt名前.NnsDefault = ""
        Me.txt名前.NnsErrValue = False
        Me.txt名前.NnsExitCheck = True
        Me.txt名前.NnsFormat = ""
        Me.txt名前.NnsMaxByte = 40
        Me.txt名前.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt名前.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt名前.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt名前.NnsMsg = ""
        Me.txt名前.NnsNextFocus = True
        Me.txt名前.NnsOnlyChar = ""
        Me.txt名前.NnsSelAll = True
        Me.txt名前.Nnsﾏｲﾅｽ = False
        Me.txt名前.ReadOnly = True
        Me.txt名前.Size = New System.Drawing.Size(364, 22)
        Me.txt名前.TabIndex = 1
        '
        'pnlHead
        '
        Me.pnlHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlHead.Controls.Add(Me.lbl担当者名称)
        Me.pnlHead.Controls.Add(Me.txt担当者)
        Me.pnlHead.Controls.Add(Me.Label4)
        Me.pnlHead.Controls.Add(Me.lbl店舗名称)
        Me.pnlHead.Controls.Add(Me.txt店舗)
        Me.pnlHead.Controls.Add(Me.Label1)
        Me.pnlHead.Controls.Add(Me.txt顧客番号)
        Me.pnlHead.Controls.Add(Me.Label3)
        Me.pnlHead.Controls.Add(Me.txt携帯)
        Me.pnlHead.Controls.Add(Me.lbl携帯)
        Me.pnlHead.Controls.Add(Me.txt電話)
        Me.pnlHead.Controls.Add(Me.lbl電話)
        Me.pnlHead.Controls.Add(Me.txt住所)
        Me.pnlHead.Controls.Add(Me.lbl住所)
        Me.pnlHead.Controls.Add(Me.txt郵便)
        Me.pnlHead.Controls.Add(Me.lbl郵便)
        Me.pnlHead.Controls.Add(Me.txt名前)
        Me.pnlHead.Controls.Add(Me.lbl名前)
        Me.pnlHead.Location = New System.Drawing.Point(4, 32)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(788, 106)
        Me.pnlHead.TabIndex = 0
        '
        'lbl担当者名称
        '
        Me.lbl担当者名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者名称.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者名称.Location = New System.Drawing.Point(612, 80)
        Me.lbl担当者名称.Name = "lbl担当者名称"
        Me.lbl担当者名称.Size = New System.Drawing.Size(168, 20)
        Me.lbl担当者名称.TabIndex = 484
        Me.lbl担当者名称.Text = "登録店舗 :"
        Me.lbl担当者名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt担当者
        '
        Me.txt担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt担当者.Location = New System.Drawing.Point(492, 80)
        Me.txt担当者.MaxLength = 15
        Me.txt担当者.Name = "txt担当者"
        Me.txt担当者.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt担当者.NnsDecimal = 0
        Me.txt担当者.NnsDefault = ""
        Me.txt担当者.NnsErrValue = False
        Me.txt担当者.NnsExitCheck = True
        Me.txt担当者.NnsFormat = ""
        Me.txt担当者.NnsMaxByte = 15
        Me.txt担当者.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt担当者.NnsMsg = ""
        Me.txt担当者.NnsNextFocus = True
        Me.txt担当者.NnsOnlyChar = "1234567890-"
        Me.txt担当者.NnsSelAll = True
        Me.txt担当者.Nnsﾏｲﾅｽ = False
        Me.txt担当者.ReadOnly = True
        Me.txt担当者.Size = New System.Drawing.Size(120, 20)
        Me.txt担当者.TabIndex = 482
        Me.txt担当者.Tag = "8"
        Me.txt担当者.Text = "1234567890123"
        Me.txt担当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(380, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 20)
        Me.Label4.TabIndex = 483
        Me.Label4.Text = "顧客担当者 :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl店舗名称
        '
        Me.lbl店舗名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗名称.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗名称.Location = New System.Drawing.Point(176, 80)
        Me.lbl店舗名称.Name = "lbl店舗名称"
        Me.lbl店舗名称.Size = New System.Drawing.Size(204, 20)
        Me.lbl店舗名称.TabIndex = 481
        Me.lbl店舗名称.Text = "登録店舗 :"
        Me.lbl店舗名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt店舗
        '
        Me.txt店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗.Location = New System.Drawing.Point(124, 80)
        Me.txt店舗.MaxLength = 15
        Me.txt店舗.Name = "txt店舗"
        Me.txt店舗.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt店舗.NnsDecimal = 0
        Me.txt店舗.NnsDefault = ""
        Me.txt店舗.NnsErrValue = False
        Me.txt店舗.NnsExitCheck = True
        Me.txt店舗.NnsFormat = ""
        Me.txt店舗.NnsMaxByte = 15
        Me.txt店舗.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt店舗.NnsMsg = ""
        Me.txt店舗.NnsNextFocus = True
        Me.txt店舗.NnsOnlyChar = "1234567890-"
        Me.txt店舗.NnsSelAll = True
        Me.txt店舗.Nnsﾏｲﾅｽ = False
        Me.txt店舗.ReadOnly = True
        Me.txt店舗.Size = New System.Drawing.Size(52, 20)
        Me.txt店舗.TabIndex = 479
        Me.txt店舗.Tag = "8"
        Me.txt店舗.Text = "12345"
        Me.txt店舗.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 480
        Me.Label1.Text = "登録店舗 :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt顧客番号
        '
        Me.txt顧客番号.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt顧客番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客番号.Location = New System.Drawing.Point(124, 4)
        Me.txt顧客番号.MaxLength = 10
        Me.txt顧客番号.Name = "txt顧客番号"
        Me.txt顧客番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt顧客番号.NnsDecimal = 0
        Me.txt顧客番号.NnsDefault = ""
        Me.txt顧客番号.NnsErrValue = False
        Me.txt顧客番号.NnsExitCheck = True
        Me.txt顧客番号.NnsFormat = ""
        Me.txt顧客番号.NnsMaxByte = 10
        Me.txt顧客番号.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt顧客番号.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt顧客番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS_MODE
        Me.txt顧客番号.NnsMsg = ""
        Me.txt顧客番号.NnsNextFocus = True
        Me.txt顧客番号.NnsOnlyChar = ""
        Me.txt顧客番号.NnsSelAll = True
        Me.txt顧客番号.Nnsﾏｲﾅｽ = False
        Me.txt顧客番号.ReadOnly = True
        Me.txt顧客番号.Size = New System.Drawing.Size(124, 23)
        Me.txt顧客番号.TabIndex = 477
        Me.txt顧客番号.Tag = "8"
        Me.txt顧客番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 478
        Me.Label3.Text = "顧客番号 :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt携帯
        '
        Me.txt携帯.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt携帯.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt携帯.Location = New System.Drawing.Point(612, 56)
        Me.txt携帯.MaxLength = 15
        Me.txt携帯.Name = "txt携帯"
        Me.txt携帯.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt携帯.NnsDecimal = 0
        Me.txt携帯.NnsDefault = ""
        Me.txt携帯.NnsErrValue = False
        Me.txt携帯.NnsExitCheck = True
        Me.txt携帯.NnsFormat = ""
        Me.txt携帯.NnsMaxByte = 15
        Me.txt携帯.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt携帯.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt携帯.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt携帯.NnsMsg = ""
        Me.txt携帯.NnsNextFocus = True
        Me.txt携帯.NnsOnlyChar = "1234567890-"
        Me.txt携帯.NnsSelAll = True
        Me.txt携帯.Nnsﾏｲﾅｽ = False
        Me.txt携帯.ReadOnly = True
        Me.txt携帯.Size = New System.Drawing.Size(120, 20)
        Me.txt携帯.TabIndex = 4
        Me.txt携帯.Tag = "8"
        '
        'lbl携帯
        '
        Me.lbl携帯.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl携帯.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl携帯.Location = New System.Drawing.Point(492, 56)
        Me.lbl携帯.Name = "lbl携帯"
        Me.lbl携帯.Size = New System.Drawing.Size(120, 20)
        Me.lbl携帯.TabIndex = 473
        Me.lbl携帯.Text = "携帯番号 :"
        Me.lbl携帯.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt電話
        '
        Me.txt電話.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt電話.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt電話.Location = New System.Drawing.Point(612, 36)
        Me.txt電話.MaxLength = 15
        Me.txt電話.Name = "txt電話"
        Me.txt電話.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt電話.NnsDecimal = 0
        Me.txt電話.NnsDefault = ""
        Me.txt電話.NnsErrValue = False
        Me.txt電話.NnsExitCheck = True
        Me.txt電話.NnsFormat = ""
        Me.txt電話.NnsMaxByte = 15
        Me.txt電話.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt電話.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt電話.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt電話.NnsMsg = ""
        Me.txt電話.NnsNextFocus = True
        Me.txt電話.NnsOnlyChar = "1234567890-"
        Me.txt電話.NnsSelAll = True
        Me.txt電話.Nnsﾏｲﾅｽ = False
        Me.txt電話.ReadOnly = True
        Me.txt電話.Size = New System.Drawing.Size(120, 20)
        Me.txt電話.TabIndex = 3
        Me.txt電話.Tag = "8"
        '
        'lbl電話
        '
        Me.lbl電話.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl電話.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl電話.Location = New System.Drawing.Point(492, 36)
        Me.lbl電話.Name = "lbl電話"
        Me.lbl電話.Size = New System.Drawing.Size(120, 20)
        Me.lbl電話.TabIndex = 471
        Me.lbl電話.Text = "電話番号 :"
        Me.lbl電話.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt住所
        '
        Me.txt住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt住所.Location = New System.Drawing.Point(124, 56)
        Me.txt住所.MaxLength = 40
        Me.txt住所.Name = "txt住所"
        Me.txt住所.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt住所.NnsDecimal = 0
        Me.txt住所.NnsDefault = ""
        Me.txt住所.NnsErrValue = False
        Me.txt住所.NnsExitCheck = True
        Me.txt住所.NnsFormat = ""
        Me.txt住所.NnsMaxByte = 40
        Me.txt住所.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt住所.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt住所.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt住所.NnsMsg = ""
        Me.txt住所.NnsNextFocus = True
        Me.txt住所.NnsOnlyChar = ""
        Me.txt住所.NnsSelAll = True
        Me.txt住所.Nnsﾏｲﾅｽ = False
        Me.txt住所.ReadOnly = True
        Me.txt住所.Size = New System.Drawing.Size(364, 22)
        Me.txt住所.TabIndex = 2
        '
        'lbl住所
        '
        Me.lbl住所.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl住所.Location = New System.Drawing.Point(4, 56)
        Me.lbl住所.Name = "lbl住所"
        Me.lbl住所.Size = New System.Drawing.Size(120, 22)
        Me.lbl住所.TabIndex = 467
        Me.lbl住所.Text = "住所 :"
        Me.lbl住所.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt郵便
        '
        Me.txt郵便.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt郵便.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt郵便.Location = New System.Drawing.Point(612, 16)
        Me.txt郵便.MaxLength = 8
        Me.txt郵便.Name = "txt郵便"
        Me.txt郵便.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU_ONLY
        Me.txt郵便.NnsDecimal = 0
        Me.txt郵便.NnsDefault = ""
        Me.txt郵便.NnsErrValue = False
        Me.txt郵便.NnsExitCheck = True
        Me.txt郵便.NnsFormat = ""
        Me.txt郵便.NnsMaxByte = 8
        Me.txt郵便.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt郵便.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt郵便.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FREE_MODE
        Me.txt郵便.NnsMsg = ""
        Me.txt郵便.NnsNextFocus = True
        Me.txt郵便.NnsOnlyChar = "1234567890-"
        Me.txt郵便.NnsSelAll = True
        Me.txt郵便.Nnsﾏｲﾅｽ = False
        Me.txt郵便.ReadOnly = True
        Me.txt郵便.Size = New System.Drawing.Size(120, 20)
        Me.txt郵便.TabIndex = 0
        Me.txt郵便.Tag = "8"
        '
        'lbl郵便
        '
        Me.lbl郵便.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便.Location = New System.Drawing.Point(492, 16)
        Me.lbl郵便.Name = "lbl郵便"
        Me.lbl郵便.Size = New System.Drawing.Size(120, 20)
        Me.lbl郵便.TabIndex = 467
        Me.lbl郵便.Text = "郵便 :"
        Me.lbl郵便.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Chk73)
        Me.Panel1.Controls.Add(Me.lblTenpoNM73)
        Me.Panel1.Controls.Add(Me.lblTenpo73)
        Me.Panel1.Controls.Add(Me.Chk72)
        Me.Panel1.Controls.Add(Me.lblTenpoNM72)
        Me.Panel1.Controls.Add(Me.lblTenpo72)
        Me.Panel1.Controls.Add(Me.Chk71)
        Me.Panel1.Controls.Add(Me.lblTenpoNM71)
        Me.Panel1.Controls.Add(Me.lblTenpo71)
        Me.Panel1.Controls.Add(Me.Chk70)
        Me.Panel1.Controls.Add(Me.lblTenpoNM70)
        Me.Panel1.Controls.Add(Me.lblTenpo70)
        Me.Panel1.Controls.Add(Me.Chk69)
        Me.Panel1.Controls.Add(Me.lblTenpoNM69)
        Me.Panel1.Controls.Add(Me.lblTenpo69)
        Me.Panel1.Controls.Add(Me.Chk68)
        Me.Panel1.Controls.Add(Me.lblTenpoNM68)
        Me.Panel1.Controls.Add(Me.lblTenpo68)
        Me.Panel1.Controls.Add(Me.Chk67)
        Me.Panel1.Controls.Add(Me.lblTenpoNM67)
        Me.Panel1.Controls.Add(Me.lblTenpo67)
        Me.Panel1.Controls.Add(Me.Chk66)
        Me.Panel1.Controls.Add(Me.lblTenpoNM66)
        Me.Panel1.Controls.Add(Me.lblTenpo66)
        Me.Panel1.Controls.Add(Me.Chk65)
        Me.Panel1.Controls.Add(Me.lblTenpoNM65)
        Me.Panel1.Controls.Add(Me.lblTenpo65)
        Me.Panel1.Controls.Add(Me.Chk64)
        Me.Panel1.Controls.Add(Me.lblTenpoNM64)
        Me.Panel1.Controls.Add(Me.lblTenpo64)
        Me.Panel1.Controls.Add(Me.Chk63)
        Me.Panel1.Controls.Add(Me.lblTenpoNM63)
        Me.Panel1.Controls.Add(Me.lblTenpo63)
        Me.Panel1.Controls.Add(Me.Chk62)
        Me.Panel1.Controls.Add(Me.lblTenpoNM62)
        Me.Panel1.Controls.Add(Me.lblTenpo62)
        Me.Panel1.Controls.Add(Me.Chk61)
        Me.Panel1.Controls.Add(Me.lblTenpoNM61)
        Me.Panel1.Controls.Add(Me.lblTenpo61)
        Me.Panel1.Controls.Add(Me.Chk60)
        Me.Panel1.Controls.Add(Me.lblTenpoNM60)
        Me.Panel1.Controls.Add(Me.lblTenpo60)
        Me.Panel1.Controls.Add(Me.Chk59)
        Me.Panel1.Controls.Add(Me.lblTenpoNM59)
        Me.Panel1.Controls.Add(Me.lblTenpo59)
        Me.Panel1.Controls.Add(Me.Chk58)
        Me.Panel1.Controls.Add(Me.lblTenpoNM58)
        Me.Panel1.Controls.Add(Me.lblTenpo58)
        Me.Panel1.Controls.Add(Me.Chk57)
        Me.Panel1.Controls.Add(Me.lblTenpoNM57)
        Me.Panel1.Controls.Add(Me.lblTenpo57)
        Me.Panel1.Controls.Add(Me.Chk56)
        Me.Panel1.Controls.Add(Me.lblTenpoNM56)
        Me.Panel1.Controls.Add(Me.lblTenpo56)
        Me.Panel1.Controls.Add(Me.Chk55)
        Me.Panel1.Controls.Add(Me.lblTenpoNM55)
        Me.Panel1.Controls.Add(Me.lblTenpo55)
        Me.Panel1.Controls.Add(Me.Chk54)
        Me.Panel1.Controls.Add(Me.lblTenpoNM54)
        Me.Panel1.Controls.Add(Me.lblTenpo54)
        Me.Panel1.Controls.Add(Me.Chk53)
        Me.Panel1.Controls.Add(Me.lblTenpoNM53)
        Me.Panel1.Controls.Add(Me.lblTenpo53)
        Me.Panel1.Controls.Add(Me.Chk75)
        Me.Panel1.Controls.Add(Me.lblTenpoNM75)
        Me.Panel1.Controls.Add(Me.lblTenpo75)
        Me.Panel1.Controls.Add(Me.Chk52)
        Me.Panel1.Controls.Add(Me.lblTenpoNM52)
        Me.Panel1.Controls.Add(Me.lblTenpo52)
        Me.Panel1.Controls.Add(Me.Chk74)
        Me.Panel1.Controls.Add(Me.lblTenpoNM74)
        Me.Panel1.Controls.Add(Me.lblTenpo74)
        Me.Panel1.Controls.Add(Me.Chk51)
        Me.Panel1.Controls.Add(Me.lblTenpoNM51)
        Me.Panel1.Controls.Add(Me.lblTenpo51)
        Me.Panel1.Controls.Add(Me.Chk50)
        Me.Panel1.Controls.Add(Me.Chk49)
        Me.Panel1.Controls.Add(Me.Chk48)
        Me.Panel1.Controls.Add(Me.Chk47)
        Me.Panel1.Controls.Add(Me.lblTenpoNM50)
        Me.Panel1.Controls.Add(Me.lblTenpo50)
        Me.Panel1.Controls.Add(Me.lblTenpoNM49)
        Me.Panel1.Controls.Add(Me.lblTenpo49)
        Me.Panel1.Controls.Add(Me.lblTenpoNM48)
        Me.Panel1.Controls.Add(Me.lblTenpo48)
        Me.Panel1.Controls.Add(Me.lblTenpoNM47)
        Me.Panel1.Controls.Add(Me.lblTenpo47)
        Me.Panel1.Controls.Add(Me.Chk46)
        Me.Panel1.Controls.Add(Me.lblTenpoNM46)
        Me.Panel1.Controls.Add(Me.lblTenpo46)
        Me.Panel1.Controls.Add(Me.Chk23)
        Me.Panel1.Controls.Add(Me.lblTenpoNM23)
        Me.Panel1.Controls.Add(Me.lblTenpo23)
        Me.Panel1.Controls.Add(Me.Chk45)
        Me.Panel1.Controls.Add(Me.lblTenpoNM45)
        Me.Panel1.Controls.Add(Me.lblTenpo45)
        Me.Panel1.Controls.Add(Me.Chk22)
        Me.Panel1.Controls.Add(Me.lblTenpoNM22)
        Me.Panel1.Controls.Add(Me.lblTenpo22)
        Me.Panel1.Controls.Add(Me.Chk44)
        Me.Panel1.Controls.Add(Me.lblTenpoNM44)
        Me.Panel1.Controls.Add(Me.lblTenpo44)
        Me.Panel1.Controls.Add(Me.Chk21)
        Me.Panel1.Controls.Add(Me.lblTenpoNM21)
        Me.Panel1.Controls.Add(Me.lblTenpo21)
        Me.Panel1.Controls.Add(Me.Chk43)
        Me.Panel1.Controls.Add(Me.lblTenpoNM43)
        Me.Panel1.Controls.Add(Me.lblTenpo43)
        Me.Panel1.Controls.Add(Me.Chk20)
        Me.Panel1.Controls.Add(Me.lblTenpoNM20)
        Me.Panel1.Controls.Add(Me.lblTenpo20)
        Me.Panel1.Controls.Add(Me.Chk42)
        Me.Panel1.Controls.Add(Me.lblTenpoNM42)
        Me.Panel1.Controls.Add(Me.lblTenpo42)
        Me.Panel1.Controls.Add(Me.Chk19)
        Me.Panel1.Controls.Add(Me.lblTenpoNM19)
        Me.Panel1.Controls.Add(Me.lblTenpo19)
        Me.Panel1.Controls.Add(Me.Chk41)
        Me.Panel1.Controls.Add(Me.lblTenpoNM41)
        Me.Panel1.Controls.Add(Me.lblTenpo41)
        Me.Panel1.Controls.Add(Me.Chk18)
        Me.Panel1.Controls.Add(Me.lblTenpoNM18)
        Me.Panel1.Controls.Add(Me.lblTenpo18)
        Me.Panel1.Controls.Add(Me.Chk40)
        Me.Panel1.Controls.Add(Me.lblTenpoNM40)
        Me.Panel1.Controls.Add(Me.lblTenpo40)
        Me.Panel1.Controls.Add(Me.Chk17)
        Me.Panel1.Controls.Add(Me.lblTenpoNM17)
        Me.Panel1.Controls.Add(Me.lblTenpo17)
        Me.Panel1.Controls.Add(Me.Chk39)
        Me.Panel1.Controls.Add(Me.lblTenpoNM39)
        Me.Panel1.Controls.Add(Me.lblTenpo39)
        Me.Panel1.Controls.Add(Me.Chk16)
        Me.Panel1.Controls.Add(Me.lblTenpoNM16)
        Me.Panel1.Controls.Add(Me.lblTenpo16)
        Me.Panel1.Controls.Add(Me.Chk38)
        Me.Panel1.Controls.Add(Me.lblTenpoNM38)
        Me.Panel1.Controls.Add(Me.lblTenpo38)
        Me.Panel1.Controls.Add(Me.Chk15)
        Me.Panel1.Controls.Add(Me.lblTenpoNM15)
        Me.Panel1.Controls.Add(Me.lblTenpo15)
        Me.Panel1.Controls.Add(Me.Chk37)
        Me.Panel1.Controls.Add(Me.lblTenpoNM37)
        Me.Panel1.Controls.Add(Me.lblTenpo37)
        Me.Panel1.Controls.Add(Me.Chk14)
        Me.Panel1.Controls.Add(Me.lblTenpoNM14)
        Me.Panel1.Controls.Add(Me.lblTenpo14)
        Me.Panel1.Controls.Add(Me.Chk36)
        Me.Panel1.Controls.Add(Me.lblTenpoNM36)
        Me.Panel1.Controls.Add(Me.lblTenpo36)
        Me.Panel1.Controls.Add(Me.Chk13)
        Me.Panel1.Controls.Add(Me.lblTenpoNM13)
        Me.Panel1.Controls.Add(Me.lblTenpo13)
        Me.Panel1.Controls.Add(Me.Chk35)
        Me.Panel1.Controls.Add(Me.lblTenpoNM35)
        Me.Panel1.Controls.Add(Me.lblTenpo35)
        Me.Panel1.Controls.Add(Me.Chk12)
        Me.Panel1.Controls.Add(Me.lblTenpoNM12)
        Me.Panel1.Controls.Add(Me.lblTenpo12)
        Me.Panel1.Controls.Add(Me.Chk34)
        Me.Panel1.Controls.Add(Me.lblTenpoNM34)
        Me.Panel1.Controls.Add(Me.lblTenpo34)
        Me.Panel1.Controls.Add(Me.Chk11)
        Me.Panel1.Controls.Add(Me.lblTenpoNM11)
        Me.Panel1.Controls.Add(Me.lblTenpo11)
        Me.Panel1.Controls.Add(Me.Chk33)
        Me.Panel1.Controls.Add(Me.lblTenpoNM33)
        Me.Panel1.Controls.Add(Me.lblTenpo33)
        Me.Panel1.Controls.Add(Me.Chk10)
        Me.Panel1.Controls.Add(Me.lblTenpoNM10)
        Me.Panel1.Controls.Add(Me.lblTenpo10)
        Me.Panel1.Controls.Add(Me.Chk32)
        Me.Panel1.Controls.Add(Me.lblTenpoNM32)
        Me.Panel1.Controls.Add(Me.lblTenpo32)
        Me.Panel1.Controls.Add(Me.Chk09)
        Me.Panel1.Controls.Add(Me.lblTenpoNM09)
        Me.Panel1.Controls.Add(Me.lblTenpo09)
        Me.Panel1.Controls.Add(Me.Chk31)
        Me.Panel1.Controls.Add(Me.lblTenpoNM31)
        Me.Panel1.Controls.Add(Me.lblTenpo31)
        Me.Panel1.Controls.Add(Me.Chk08)
        Me.Panel1.Controls.Add(Me.lblTenpoNM08)
        Me.Panel1.Controls.Add(Me.lblTenpo08)
        Me.Panel1.Controls.Add(Me.Chk30)
        Me.Panel1.Controls.Add(Me.lblTenpoNM30)
        Me.Panel1.Controls.Add(Me.lblTenpo30)
        Me.Panel1.Controls.Add(Me.Chk07)
        Me.Panel1.Controls.Add(Me.lblTenpoNM07)
        Me.Panel1.Controls.Add(Me.lblTenpo07)
        Me.Panel1.Controls.Add(Me.Chk29)
        Me.Panel1.Controls.Add(Me.lblTenpoNM29)
        Me.Panel1.Controls.Add(Me.lblTenpo29)
        Me.Panel1.Controls.Add(Me.Chk06)
        Me.Panel1.Controls.Add(Me.lblTenpoNM06)
        Me.Panel1.Controls.Add(Me.lblTenpo06)
        Me.Panel1.Controls.Add(Me.Chk28)
        Me.Panel1.Controls.Add(Me.lblTenpoNM28)
        Me.Panel1.Controls.Add(Me.lblTenpo28)
        Me.Panel1.Controls.Add(Me.Chk05)
        Me.Panel1.Controls.Add(Me.lblTenpoNM05)
        Me.Panel1.Controls.Add(Me.lblTenpo05)
        Me.Panel1.Controls.Add(Me.Chk27)
        Me.Panel1.Controls.Add(Me.lblTenpoNM27)
        Me.Panel1.Controls.Add(Me.lblTenpo27)
        Me.Panel1.Controls.Add(Me.Chk04)
        Me.Panel1.Controls.Add(Me.lblTenpoNM04)
        Me.Panel1.Controls.Add(Me.lblTenpo04)
        Me.Panel1.Controls.Add(Me.Chk26)
        Me.Panel1.Controls.Add(Me.lblTenpoNM26)
        Me.Panel1.Controls.Add(Me.lblTenpo26)
        Me.Panel1.Controls.Add(Me.Chk03)
        Me.Panel1.Controls.Add(Me.lblTenpoNM03)
        Me.Panel1.Controls.Add(Me.lblTenpo03)
        Me.Panel1.Controls.Add(Me.Chk25)
        Me.Panel1.Controls.Add(Me.lblTenpoNM25)
        Me.Panel1.Controls.Add(Me.lblTenpo25)
        Me.Panel1.Controls.Add(Me.Chk02)
        Me.Panel1.Controls.Add(Me.lblTenpoNM02)
        Me.Panel1.Controls.Add(Me.lblTenpo02)
        Me.Panel1.Controls.Add(Me.Chk24)
        Me.Panel1.Controls.Add(Me.lblTenpoNM24)
        Me.Panel1.Controls.Add(Me.lblTenpo24)
        Me.Panel1.Controls.Add(Me.Chk01)
        Me.Panel1.Controls.Add(Me.lblTenpoNM01)
        Me.Panel1.Controls.Add(Me.lblTenpo01)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(4, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(788, 460)
        Me.Panel1.TabIndex = 79
        '
        'Chk46
        '
        Me.Chk46.AutoSize = True
        Me.Chk46.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk46.Location = New System.Drawing.Point(468, 365)
        Me.Chk46.Name = "Chk46"
        Me.Chk46.Size = New System.Drawing.Size(33, 16)
        Me.Chk46.TabIndex = 618
        Me.Chk46.Text = "　"
        Me.Chk46.UseVisualStyleBackColor = False
        '
        'lblTenpoNM46
        '
        Me.lblTenpoNM46.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM46.Location = New System.Drawing.Point(304, 364)
        Me.lblTenpoNM46.Name = "lblTenpoNM46"
        Me.lblTenpoNM46.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM46.TabIndex = 617
        Me.lblTenpoNM46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo46
        '
        Me.lblTenpo46.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo46.Location = New System.Drawing.Point(260, 364)
        Me.lblTenpo46.Name = "lblTenpo46"
        Me.lblTenpo46.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo46.TabIndex = 616
        Me.lblTenpo46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk23
        '
        Me.Chk23.AutoSize = True
        Me.Chk23.BackColor = System.Drawing.Color.Gainsboro
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
