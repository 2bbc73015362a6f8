Partial Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblTenpoNM65
        '
        Me.lblTenpoNM65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM65.Location = New System.Drawing.Point(568, 256)
        Me.lblTenpoNM65.Name = "lblTenpoNM65"
        Me.lblTenpoNM65.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM65.TabIndex = 680
        Me.lblTenpoNM65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo65
        '
        Me.lblTenpo65.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo65.Location = New System.Drawing.Point(524, 256)
        Me.lblTenpo65.Name = "lblTenpo65"
        Me.lblTenpo65.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo65.TabIndex = 679
        Me.lblTenpo65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk64
        '
        Me.Chk64.AutoSize = True
        Me.Chk64.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk64.Location = New System.Drawing.Point(732, 239)
        Me.Chk64.Name = "Chk64"
        Me.Chk64.Size = New System.Drawing.Size(36, 17)
        Me.Chk64.TabIndex = 678
        Me.Chk64.Text = "　"
        Me.Chk64.UseVisualStyleBackColor = False
        '
        'lblTenpoNM64
        '
        Me.lblTenpoNM64.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM64.Location = New System.Drawing.Point(568, 238)
        Me.lblTenpoNM64.Name = "lblTenpoNM64"
        Me.lblTenpoNM64.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM64.TabIndex = 677
        Me.lblTenpoNM64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo64
        '
        Me.lblTenpo64.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo64.Location = New System.Drawing.Point(524, 238)
        Me.lblTenpo64.Name = "lblTenpo64"
        Me.lblTenpo64.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo64.TabIndex = 676
        Me.lblTenpo64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk63
        '
        Me.Chk63.AutoSize = True
        Me.Chk63.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk63.Location = New System.Drawing.Point(732, 221)
        Me.Chk63.Name = "Chk63"
        Me.Chk63.Size = New System.Drawing.Size(36, 17)
        Me.Chk63.TabIndex = 675
        Me.Chk63.Text = "　"
        Me.Chk63.UseVisualStyleBackColor = False
        '
        'lblTenpoNM63
        '
        Me.lblTenpoNM63.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM63.Location = New System.Drawing.Point(568, 220)
        Me.lblTenpoNM63.Name = "lblTenpoNM63"
        Me.lblTenpoNM63.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM63.TabIndex = 674
        Me.lblTenpoNM63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo63
        '
        Me.lblTenpo63.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo63.Location = New System.Drawing.Point(524, 220)
        Me.lblTenpo63.Name = "lblTenpo63"
        Me.lblTenpo63.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo63.TabIndex = 673
        Me.lblTenpo63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk62
        '
        Me.Chk62.AutoSize = True
        Me.Chk62.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk62.Location = New System.Drawing.Point(732, 203)
        Me.Chk62.Name = "Chk62"
        Me.Chk62.Size = New System.Drawing.Size(36, 17)
        Me.Chk62.TabIndex = 672
        Me.Chk62.Text = "　"
        Me.Chk62.UseVisualStyleBackColor = False
        '
        'lblTenpoNM62
        '
        Me.lblTenpoNM62.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM62.Location = New System.Drawing.Point(568, 202)
        Me.lblTenpoNM62.Name = "lblTenpoNM62"
        Me.lblTenpoNM62.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM62.TabIndex = 671
        Me.lblTenpoNM62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo62
        '
        Me.lblTenpo62.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo62.Location = New System.Drawing.Point(524, 202)
        Me.lblTenpo62.Name = "lblTenpo62"
        Me.lblTenpo62.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo62.TabIndex = 670
        Me.lblTenpo62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk61
        '
        Me.Chk61.AutoSize = True
        Me.Chk61.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk61.Location = New System.Drawing.Point(732, 185)
        Me.Chk61.Name = "Chk61"
        Me.Chk61.Size = New System.Drawing.Size(36, 17)
        Me.Chk61.TabIndex = 669
        Me.Chk61.Text = "　"
        Me.Chk61.UseVisualStyleBackColor = False
        '
        'lblTenpoNM61
        '
        Me.lblTenpoNM61.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM61.Location = New System.Drawing.Point(568, 184)
        Me.lblTenpoNM61.Name = "lblTenpoNM61"
        Me.lblTenpoNM61.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM61.TabIndex = 668
        Me.lblTenpoNM61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo61
        '
        Me.lblTenpo61.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo61.Location = New System.Drawing.Point(524, 184)
        Me.lblTenpo61.Name = "lblTenpo61"
        Me.lblTenpo61.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo61.TabIndex = 667
        Me.lblTenpo61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk60
        '
        Me.Chk60.AutoSize = True
        Me.Chk60.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk60.Location = New System.Drawing.Point(732, 167)
        Me.Chk60.Name = "Chk60"
        Me.Chk60.Size = New System.Drawing.Size(36, 17)
        Me.Chk60.TabIndex = 666
        Me.Chk60.Text = "　"
        Me.Chk60.UseVisualStyleBackColor = False
        '
        'lblTenpoNM60
        '
        Me.lblTenpoNM60.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM60.Location = New System.Drawing.Point(568, 166)
        Me.lblTenpoNM60.Name = "lblTenpoNM60"
        Me.lblTenpoNM60.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM60.TabIndex = 665
        Me.lblTenpoNM60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo60
        '
        Me.lblTenpo60.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo60.Location = New System.Drawing.Point(524, 166)
        Me.lblTenpo60.Name = "lblTenpo60"
        Me.lblTenpo60.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo60.TabIndex = 664
        Me.lblTenpo60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk59
        '
        Me.Chk59.AutoSize = True
        Me.Chk59.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk59.Location = New System.Drawing.Point(732, 149)
        Me.Chk59.Name = "Chk59"
        Me.Chk59.Size = New System.Drawing.Size(36, 17)
        Me.Chk59.TabIndex = 663
        Me.Chk59.Text = "　"
        Me.Chk59.UseVisualStyleBackColor = False
        '
        'lblTenpoNM59
        '
        Me.lblTenpoNM59.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM59.Location = New System.Drawing.Point(568, 148)
        Me.lblTenpoNM59.Name = "lblTenpoNM59"
        Me.lblTenpoNM59.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM59.TabIndex = 662
        Me.lblTenpoNM59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo59
        '
        Me.lblTenpo59.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo59.Location = New System.Drawing.Point(524, 148)
        Me.lblTenpo59.Name = "lblTenpo59"
        Me.lblTenpo59.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo59.TabIndex = 661
        Me.lblTenpo59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk58
        '
        Me.Chk58.AutoSize = True
        Me.Chk58.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk58.Location = New System.Drawing.Point(732, 131)
        Me.Chk58.Name = "Chk58"
        Me.Chk58.Size = New System.Drawing.Size(36, 17)
        Me.Chk58.TabIndex = 660
        Me.Chk58.Text = "　"
        Me.Chk58.UseVisualStyleBackColor = False
        '
        'lblTenpoNM58
        '
        Me.lblTenpoNM58.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM58.Location = New System.Drawing.Point(568, 130)
        Me.lblTenpoNM58.Name = "lblTenpoNM58"
        Me.lblTenpoNM58.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM58.TabIndex = 659
        Me.lblTenpoNM58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo58
        '
        Me.lblTenpo58.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo58.Location = New System.Drawing.Point(524, 130)
        Me.lblTenpo58.Name = "lblTenpo58"
        Me.lblTenpo58.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo58.TabIndex = 658
        Me.lblTenpo58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk57
        '
        Me.Chk57.AutoSize = True
        Me.Chk57.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk57.Location = New System.Drawing.Point(732, 113)
        Me.Chk57.Name = "Chk57"
        Me.Chk57.Size = New System.Drawing.Size(36, 17)
        Me.Chk57.TabIndex = 657
        Me.Chk57.Text = "　"
        Me.Chk57.UseVisualStyleBackColor = False
        '
        'lblTenpoNM57
        '
        Me.lblTenpoNM57.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM57.Location = New System.Drawing.Point(568, 112)
        Me.lblTenpoNM57.Name = "lblTenpoNM57"
        Me.lblTenpoNM57.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM57.TabIndex = 656
        Me.lblTenpoNM57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo57
        '
        Me.lblTenpo57.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo57.Location = New System.Drawing.Point(524, 112)
        Me.lblTenpo57.Name = "lblTenpo57"
        Me.lblTenpo57.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo57.TabIndex = 655
        Me.lblTenpo57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk56
        '
        Me.Chk56.AutoSize = True
        Me.Chk56.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk56.Location = New System.Drawing.Point(732, 95)
        Me.Chk56.Name = "Chk56"
        Me.Chk56.Size = New System.Drawing.Size(36, 17)
        Me.Chk56.TabIndex = 654
        Me.Chk56.Text = "　"
        Me.Chk56.UseVisualStyleBackColor = False
        '
        'lblTenpoNM56
        '
        Me.lblTenpoNM56.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM56.Location = New System.Drawing.Point(568, 94)
        Me.lblTenpoNM56.Name = "lblTenpoNM56"
        Me.lblTenpoNM56.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM56.TabIndex = 653
        Me.lblTenpoNM56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo56
        '
        Me.lblTenpo56.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo56.Location = New System.Drawing.Point(524, 94)
        Me.lblTenpo56.Name = "lblTenpo56"
        Me.lblTenpo56.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo56.TabIndex = 652
        Me.lblTenpo56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk55
        '
        Me.Chk55.AutoSize = True
        Me.Chk55.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk55.Location = New System.Drawing.Point(732, 77)
        Me.Chk55.Name = "Chk55"
        Me.Chk55.Size = New System.Drawing.Size(36, 17)
        Me.Chk55.TabIndex = 651
        Me.Chk55.Text = "　"
        Me.Chk55.UseVisualStyleBackColor = False
        '
        'lblTenpoNM55
        '
        Me.lblTenpoNM55.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM55.Location = New System.Drawing.Point(568, 76)
        Me.lblTenpoNM55.Name = "lblTenpoNM55"
        Me.lblTenpoNM55.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM55.TabIndex = 650
        Me.lblTenpoNM55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo55
        '
        Me.lblTenpo55.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo55.Location = New System.Drawing.Point(524, 76)
        Me.lblTenpo55.Name = "lblTenpo55"
        Me.lblTenpo55.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo55.TabIndex = 649
        Me.lblTenpo55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk54
        '
        Me.Chk54.AutoSize = True
        Me.Chk54.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk54.Location = New System.Drawing.Point(732, 59)
        Me.Chk54.Name = "Chk54"
        Me.Chk54.Size = New System.Drawing.Size(36, 17)
        Me.Chk54.TabIndex = 648
        Me.Chk54.Text = "　"
        Me.Chk54.UseVisualStyleBackColor = False
        '
        'lblTenpoNM54
        '
        Me.lblTenpoNM54.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM54.Location = New System.Drawing.Point(568, 58)
        Me.lblTenpoNM54.Name = "lblTenpoNM54"
        Me.lblTenpoNM54.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM54.TabIndex = 647
        Me.lblTenpoNM54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo54
        '
        Me.lblTenpo54.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo54.Location = New System.Drawing.Point(524, 58)
        Me.lblTenpo54.Name = "lblTenpo54"
        Me.lblTenpo54.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo54.TabIndex = 646
        Me.lblTenpo54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk53
        '
        Me.Chk53.AutoSize = True
        Me.Chk53.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk53.Location = New System.Drawing.Point(732, 41)
        Me.Chk53.Name = "Chk53"
        Me.Chk53.Size = New System.Drawing.Size(36, 17)
        Me.Chk53.TabIndex = 645
        Me.Chk53.Text = "　"
        Me.Chk53.UseVisualStyleBackColor = False
        '
        'lblTenpoNM53
        '
        Me.lblTenpoNM53.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM53.Location = New System.Drawing.Point(568, 40)
        Me.lblTenpoNM53.Name = "lblTenpoNM53"
        Me.lblTenpoNM53.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM53.TabIndex = 644
        Me.lblTenpoNM53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo53
        '
        Me.lblTenpo53.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo53.Location = New System.Drawing.Point(524, 40)
        Me.lblTenpo53.Name = "lblTenpo53"
        Me.lblTenpo53.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo53.TabIndex = 643
        Me.lblTenpo53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk75
        '
        Me.Chk75.AutoSize = True
        Me.Chk75.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk75.Location = New System.Drawing.Point(732, 437)
        Me.Chk75.Name = "Chk75"
        Me.Chk75.Size = New System.Drawing.Size(36, 17)
        Me.Chk75.TabIndex = 642
        Me.Chk75.Text = "　"
        Me.Chk75.UseVisualStyleBackColor = False
        '
        'lblTenpoNM75
        '
        Me.lblTenpoNM75.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM75.Location = New System.Drawing.Point(568, 436)
        Me.lblTenpoNM75.Name = "lblTenpoNM75"
        Me.lblTenpoNM75.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM75.TabIndex = 641
        Me.lblTenpoNM75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo75
        '
        Me.lblTenpo75.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo75.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo75.Location = New System.Drawing.Point(524, 436)
        Me.lblTenpo75.Name = "lblTenpo75"
        Me.lblTenpo75.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo75.TabIndex = 640
        Me.lblTenpo75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk52
        '
        Me.Chk52.AutoSize = True
        Me.Chk52.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk52.Location = New System.Drawing.Point(732, 23)
        Me.Chk52.Name = "Chk52"
        Me.Chk52.Size = New System.Drawing.Size(36, 17)
        Me.Chk52.TabIndex = 639
        Me.Chk52.Text = "　"
        Me.Chk52.UseVisualStyleBackColor = False
        '
        'lblTenpoNM52
        '
        Me.lblTenpoNM52.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM52.Location = New System.Drawing.Point(568, 22)
        Me.lblTenpoNM52.Name = "lblTenpoNM52"
        Me.lblTenpoNM52.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM52.TabIndex = 638
        Me.lblTenpoNM52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo52
        '
        Me.lblTenpo52.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo52.Location = New System.Drawing.Point(524, 22)
        Me.lblTenpo52.Name = "lblTenpo52"
        Me.lblTenpo52.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo52.TabIndex = 637
        Me.lblTenpo52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk74
        '
        Me.Chk74.AutoSize = True
        Me.Chk74.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk74.Location = New System.Drawing.Point(732, 419)
        Me.Chk74.Name = "Chk74"
        Me.Chk74.Size = New System.Drawing.Size(36, 17)
        Me.Chk74.TabIndex = 636
        Me.Chk74.Text = "　"
        Me.Chk74.UseVisualStyleBackColor = False
        '
        'lblTenpoNM74
        '
        Me.lblTenpoNM74.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM74.Location = New System.Drawing.Point(568, 418)
        Me.lblTenpoNM74.Name = "lblTenpoNM74"
        Me.lblTenpoNM74.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM74.TabIndex = 635
        Me.lblTenpoNM74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo74
        '
        Me.lblTenpo74.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo74.Location = New System.Drawing.Point(524, 418)
        Me.lblTenpo74.Name = "lblTenpo74"
        Me.lblTenpo74.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo74.TabIndex = 634
        Me.lblTenpo74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk51
        '
        Me.Chk51.AutoSize = True
        Me.Chk51.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk51.Location = New System.Drawing.Point(732, 5)
        Me.Chk51.Name = "Chk51"
        Me.Chk51.Size = New System.Drawing.Size(36, 17)
        Me.Chk51.TabIndex = 633
        Me.Chk51.Text = "　"
        Me.Chk51.UseVisualStyleBackColor = False
        '
        'lblTenpoNM51
        '
        Me.lblTenpoNM51.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM51.Location = New System.Drawing.Point(568, 4)
        Me.lblTenpoNM51.Name = "lblTenpoNM51"
        Me.lblTenpoNM51.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM51.TabIndex = 632
        Me.lblTenpoNM51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo51
        '
        Me.lblTenpo51.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo51.Location = New System.Drawing.Point(524, 4)
        Me.lblTenpo51.Name = "lblTenpo51"
        Me.lblTenpo51.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo51.TabIndex = 631
        Me.lblTenpo51.Text = "12345"
        Me.lblTenpo51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mFrmMT1010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.pnlHead)
        Me.Controls.Add(Me.lblTITLE)
        Me.KeyPreview = True
        Me.Name = "mFrmMT1010"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧客店舗ＤＭ処理"
        Me.pnlHead.ResumeLayout(False)
        Me.pnlHead.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
