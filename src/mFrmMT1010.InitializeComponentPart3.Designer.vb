Partial Public Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblTenpo09
        '
        Me.lblTenpo09.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo09.TabIndex = 529
        Me.lblTenpo09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk31
        '
        Me.Chk31.AutoSize = True
        Me.Chk31.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk31.Location = New System.Drawing.Point(468, 95)
        Me.Chk31.Name = "Chk31"
        Me.Chk31.Size = New System.Drawing.Size(33, 16)
        Me.Chk31.TabIndex = 528
        Me.Chk31.Text = "　"
        Me.Chk31.UseVisualStyleBackColor = False
        '
        'lblTenpoNM31
        '
        Me.lblTenpoNM31.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM31.Location = New System.Drawing.Point(304, 94)
        Me.lblTenpoNM31.Name = "lblTenpoNM31"
        Me.lblTenpoNM31.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM31.TabIndex = 527
        Me.lblTenpoNM31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo31
        '
        Me.lblTenpo31.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo31.Location = New System.Drawing.Point(260, 94)
        Me.lblTenpo31.Name = "lblTenpo31"
        Me.lblTenpo31.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo31.TabIndex = 526
        Me.lblTenpo31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk08
        '
        Me.Chk08.AutoSize = True
        Me.Chk08.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk08.Location = New System.Drawing.Point(208, 131)
        Me.Chk08.Name = "Chk08"
        Me.Chk08.Size = New System.Drawing.Size(36, 17)
        Me.Chk08.TabIndex = 525
        Me.Chk08.Text = "　"
        Me.Chk08.UseVisualStyleBackColor = False
        '
        'lblTenpoNM08
        '
        Me.lblTenpoNM08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM08.Location = New System.Drawing.Point(44, 130)
        Me.lblTenpoNM08.Name = "lblTenpoNM08"
        Me.lblTenpoNM08.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM08.TabIndex = 524
        Me.lblTenpoNM08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo08
        '
        Me.lblTenpo08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo08.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo08.Location = New System.Drawing.Point(0, 130)
        Me.lblTenpo08.Name = "lblTenpo08"
        Me.lblTenpo08.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo08.TabIndex = 523
        Me.lblTenpo08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk30
        '
        Me.Chk30.AutoSize = True
        Me.Chk30.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk30.Location = New System.Drawing.Point(468, 77)
        Me.Chk30.Name = "Chk30"
        Me.Chk30.Size = New System.Drawing.Size(33, 16)
        Me.Chk30.TabIndex = 522
        Me.Chk30.Text = "　"
        Me.Chk30.UseVisualStyleBackColor = False
        '
        'lblTenpoNM30
        '
        Me.lblTenpoNM30.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM30.Location = New System.Drawing.Point(304, 76)
        Me.lblTenpoNM30.Name = "lblTenpoNM30"
        Me.lblTenpoNM30.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM30.TabIndex = 521
        Me.lblTenpoNM30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo30
        '
        Me.lblTenpo30.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo30.Location = New System.Drawing.Point(260, 76)
        Me.lblTenpo30.Name = "lblTenpo30"
        Me.lblTenpo30.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo30.TabIndex = 520
        Me.lblTenpo30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk07
        '
        Me.Chk07.AutoSize = True
        Me.Chk07.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk07.Location = New System.Drawing.Point(208, 113)
        Me.Chk07.Name = "Chk07"
        Me.Chk07.Size = New System.Drawing.Size(36, 17)
        Me.Chk07.TabIndex = 519
        Me.Chk07.Text = "　"
        Me.Chk07.UseVisualStyleBackColor = False
        '
        'lblTenpoNM07
        '
        Me.lblTenpoNM07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM07.Location = New System.Drawing.Point(44, 112)
        Me.lblTenpoNM07.Name = "lblTenpoNM07"
        Me.lblTenpoNM07.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM07.TabIndex = 518
        Me.lblTenpoNM07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo07
        '
        Me.lblTenpo07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo07.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo07.Location = New System.Drawing.Point(0, 112)
        Me.lblTenpo07.Name = "lblTenpo07"
        Me.lblTenpo07.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo07.TabIndex = 517
        Me.lblTenpo07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk29
        '
        Me.Chk29.AutoSize = True
        Me.Chk29.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk29.Location = New System.Drawing.Point(468, 59)
        Me.Chk29.Name = "Chk29"
        Me.Chk29.Size = New System.Drawing.Size(33, 16)
        Me.Chk29.TabIndex = 516
        Me.Chk29.Text = "　"
        Me.Chk29.UseVisualStyleBackColor = False
        '
        'lblTenpoNM29
        '
        Me.lblTenpoNM29.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM29.Location = New System.Drawing.Point(304, 58)
        Me.lblTenpoNM29.Name = "lblTenpoNM29"
        Me.lblTenpoNM29.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM29.TabIndex = 515
        Me.lblTenpoNM29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo29
        '
        Me.lblTenpo29.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo29.Location = New System.Drawing.Point(260, 58)
        Me.lblTenpo29.Name = "lblTenpo29"
        Me.lblTenpo29.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo29.TabIndex = 514
        Me.lblTenpo29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk06
        '
        Me.Chk06.AutoSize = True
        Me.Chk06.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk06.Location = New System.Drawing.Point(208, 95)
        Me.Chk06.Name = "Chk06"
        Me.Chk06.Size = New System.Drawing.Size(36, 17)
        Me.Chk06.TabIndex = 513
        Me.Chk06.Text = "　"
        Me.Chk06.UseVisualStyleBackColor = False
        '
        'lblTenpoNM06
        '
        Me.lblTenpoNM06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM06.Location = New System.Drawing.Point(44, 94)
        Me.lblTenpoNM06.Name = "lblTenpoNM06"
        Me.lblTenpoNM06.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM06.TabIndex = 512
        Me.lblTenpoNM06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo06
        '
        Me.lblTenpo06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo06.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo06.Location = New System.Drawing.Point(0, 94)
        Me.lblTenpo06.Name = "lblTenpo06"
        Me.lblTenpo06.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo06.TabIndex = 511
        Me.lblTenpo06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk28
        '
        Me.Chk28.AutoSize = True
        Me.Chk28.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk28.Location = New System.Drawing.Point(468, 41)
        Me.Chk28.Name = "Chk28"
        Me.Chk28.Size = New System.Drawing.Size(33, 16)
        Me.Chk28.TabIndex = 510
        Me.Chk28.Text = "　"
        Me.Chk28.UseVisualStyleBackColor = False
        '
        'lblTenpoNM28
        '
        Me.lblTenpoNM28.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM28.Location = New System.Drawing.Point(304, 40)
        Me.lblTenpoNM28.Name = "lblTenpoNM28"
        Me.lblTenpoNM28.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM28.TabIndex = 509
        Me.lblTenpoNM28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo28
        '
        Me.lblTenpo28.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo28.Location = New System.Drawing.Point(260, 40)
        Me.lblTenpo28.Name = "lblTenpo28"
        Me.lblTenpo28.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo28.TabIndex = 508
        Me.lblTenpo28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk05
        '
        Me.Chk05.AutoSize = True
        Me.Chk05.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk05.Location = New System.Drawing.Point(208, 77)
        Me.Chk05.Name = "Chk05"
        Me.Chk05.Size = New System.Drawing.Size(36, 17)
        Me.Chk05.TabIndex = 507
        Me.Chk05.Text = "　"
        Me.Chk05.UseVisualStyleBackColor = False
        '
        'lblTenpoNM05
        '
        Me.lblTenpoNM05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM05.Location = New System.Drawing.Point(44, 76)
        Me.lblTenpoNM05.Name = "lblTenpoNM05"
        Me.lblTenpoNM05.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM05.TabIndex = 506
        Me.lblTenpoNM05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo05
        '
        Me.lblTenpo05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo05.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo05.Location = New System.Drawing.Point(0, 76)
        Me.lblTenpo05.Name = "lblTenpo05"
        Me.lblTenpo05.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo05.TabIndex = 505
        Me.lblTenpo05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk27
        '
        Me.Chk27.AutoSize = True
        Me.Chk27.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk27.Location = New System.Drawing.Point(468, 23)
        Me.Chk27.Name = "Chk27"
        Me.Chk27.Size = New System.Drawing.Size(33, 16)
        Me.Chk27.TabIndex = 504
        Me.Chk27.Text = "　"
        Me.Chk27.UseVisualStyleBackColor = False
        '
        'lblTenpoNM27
        '
        Me.lblTenpoNM27.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM27.Location = New System.Drawing.Point(304, 22)
        Me.lblTenpoNM27.Name = "lblTenpoNM27"
        Me.lblTenpoNM27.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM27.TabIndex = 503
        Me.lblTenpoNM27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo27
        '
        Me.lblTenpo27.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo27.Location = New System.Drawing.Point(260, 22)
        Me.lblTenpo27.Name = "lblTenpo27"
        Me.lblTenpo27.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo27.TabIndex = 502
        Me.lblTenpo27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk04
        '
        Me.Chk04.AutoSize = True
        Me.Chk04.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk04.Location = New System.Drawing.Point(208, 59)
        Me.Chk04.Name = "Chk04"
        Me.Chk04.Size = New System.Drawing.Size(36, 17)
        Me.Chk04.TabIndex = 501
        Me.Chk04.Text = "　"
        Me.Chk04.UseVisualStyleBackColor = False
        '
        'lblTenpoNM04
        '
        Me.lblTenpoNM04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM04.Location = New System.Drawing.Point(44, 58)
        Me.lblTenpoNM04.Name = "lblTenpoNM04"
        Me.lblTenpoNM04.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM04.TabIndex = 500
        Me.lblTenpoNM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo04
        '
        Me.lblTenpo04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo04.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo04.Location = New System.Drawing.Point(0, 58)
        Me.lblTenpo04.Name = "lblTenpo04"
        Me.lblTenpo04.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo04.TabIndex = 499
        Me.lblTenpo04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk26
        '
        Me.Chk26.AutoSize = True
        Me.Chk26.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk26.Location = New System.Drawing.Point(468, 5)
        Me.Chk26.Name = "Chk26"
        Me.Chk26.Size = New System.Drawing.Size(36, 17)
        Me.Chk26.TabIndex = 498
        Me.Chk26.Text = "　"
        Me.Chk26.UseVisualStyleBackColor = False
        '
        'lblTenpoNM26
        '
        Me.lblTenpoNM26.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM26.Location = New System.Drawing.Point(304, 4)
        Me.lblTenpoNM26.Name = "lblTenpoNM26"
        Me.lblTenpoNM26.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM26.TabIndex = 497
        Me.lblTenpoNM26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo26
        '
        Me.lblTenpo26.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo26.Location = New System.Drawing.Point(260, 4)
        Me.lblTenpo26.Name = "lblTenpo26"
        Me.lblTenpo26.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo26.TabIndex = 496
        Me.lblTenpo26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk03
        '
        Me.Chk03.AutoSize = True
        Me.Chk03.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk03.Location = New System.Drawing.Point(208, 41)
        Me.Chk03.Name = "Chk03"
        Me.Chk03.Size = New System.Drawing.Size(36, 17)
        Me.Chk03.TabIndex = 495
        Me.Chk03.Text = "　"
        Me.Chk03.UseVisualStyleBackColor = False
        '
        'lblTenpoNM03
        '
        Me.lblTenpoNM03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM03.Location = New System.Drawing.Point(44, 40)
        Me.lblTenpoNM03.Name = "lblTenpoNM03"
        Me.lblTenpoNM03.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM03.TabIndex = 494
        Me.lblTenpoNM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo03
        '
        Me.lblTenpo03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo03.Location = New System.Drawing.Point(0, 40)
        Me.lblTenpo03.Name = "lblTenpo03"
        Me.lblTenpo03.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo03.TabIndex = 493
        Me.lblTenpo03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk25
        '
        Me.Chk25.AutoSize = True
        Me.Chk25.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk25.Location = New System.Drawing.Point(208, 437)
        Me.Chk25.Name = "Chk25"
        Me.Chk25.Size = New System.Drawing.Size(36, 17)
        Me.Chk25.TabIndex = 492
        Me.Chk25.Text = "　"
        Me.Chk25.UseVisualStyleBackColor = False
        '
        'lblTenpoNM25
        '
        Me.lblTenpoNM25.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM25.Location = New System.Drawing.Point(44, 436)
        Me.lblTenpoNM25.Name = "lblTenpoNM25"
        Me.lblTenpoNM25.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM25.TabIndex = 491
        Me.lblTenpoNM25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo25
        '
        Me.lblTenpo25.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo25.Location = New System.Drawing.Point(0, 436)
        Me.lblTenpo25.Name = "lblTenpo25"
        Me.lblTenpo25.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo25.TabIndex = 490
        Me.lblTenpo25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk02
        '
        Me.Chk02.AutoSize = True
        Me.Chk02.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk02.Location = New System.Drawing.Point(208, 23)
        Me.Chk02.Name = "Chk02"
        Me.Chk02.Size = New System.Drawing.Size(36, 17)
        Me.Chk02.TabIndex = 489
        Me.Chk02.Text = "　"
        Me.Chk02.UseVisualStyleBackColor = False
        '
        'lblTenpoNM02
        '
        Me.lblTenpoNM02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM02.Location = New System.Drawing.Point(44, 22)
        Me.lblTenpoNM02.Name = "lblTenpoNM02"
        Me.lblTenpoNM02.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM02.TabIndex = 488
        Me.lblTenpoNM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo02
        '
        Me.lblTenpo02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo02.Location = New System.Drawing.Point(0, 22)
        Me.lblTenpo02.Name = "lblTenpo02"
        Me.lblTenpo02.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo02.TabIndex = 487
        Me.lblTenpo02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk24
        '
        Me.Chk24.AutoSize = True
        Me.Chk24.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk24.Location = New System.Drawing.Point(208, 419)
        Me.Chk24.Name = "Chk24"
        Me.Chk24.Size = New System.Drawing.Size(36, 17)
        Me.Chk24.TabIndex = 486
        Me.Chk24.Text = "　"
        Me.Chk24.UseVisualStyleBackColor = False
        '
        'lblTenpoNM24
        '
        Me.lblTenpoNM24.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM24.Location = New System.Drawing.Point(44, 418)
        Me.lblTenpoNM24.Name = "lblTenpoNM24"
        Me.lblTenpoNM24.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM24.TabIndex = 485
        Me.lblTenpoNM24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo24
        '
        Me.lblTenpo24.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo24.Location = New System.Drawing.Point(0, 418)
        Me.lblTenpo24.Name = "lblTenpo24"
        Me.lblTenpo24.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo24.TabIndex = 484
        Me.lblTenpo24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk01
        '
        Me.Chk01.AutoSize = True
        Me.Chk01.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk01.Location = New System.Drawing.Point(208, 5)
        Me.Chk01.Name = "Chk01"
        Me.Chk01.Size = New System.Drawing.Size(36, 17)
        Me.Chk01.TabIndex = 483
        Me.Chk01.Text = "　"
        Me.Chk01.UseVisualStyleBackColor = False
        '
        'lblTenpoNM01
        '
        Me.lblTenpoNM01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM01.Location = New System.Drawing.Point(44, 4)
        Me.lblTenpoNM01.Name = "lblTenpoNM01"
        Me.lblTenpoNM01.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM01.TabIndex = 482
        Me.lblTenpoNM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo01
        '
        Me.lblTenpo01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo01.Location = New System.Drawing.Point(0, 4)
        Me.lblTenpo01.Name = "lblTenpo01"
        Me.lblTenpo01.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo01.TabIndex = 481
        Me.lblTenpo01.Text = "12345"
        Me.lblTenpo01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenpoNM50
        '
        Me.lblTenpoNM50.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM50.Location = New System.Drawing.Point(304, 436)
        Me.lblTenpoNM50.Name = "lblTenpoNM50"
        Me.lblTenpoNM50.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM50.TabIndex = 626
        Me.lblTenpoNM50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo50
        '
        Me.lblTenpo50.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo50.Location = New System.Drawing.Point(260, 436)
        Me.lblTenpo50.Name = "lblTenpo50"
        Me.lblTenpo50.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo50.TabIndex = 625
        Me.lblTenpo50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenpoNM49
        '
        Me.lblTenpoNM49.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM49.Location = New System.Drawing.Point(304, 418)
        Me.lblTenpoNM49.Name = "lblTenpoNM49"
        Me.lblTenpoNM49.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM49.TabIndex = 624
        Me.lblTenpoNM49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo49
        '
        Me.lblTenpo49.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo49.Location = New System.Drawing.Point(260, 418)
        Me.lblTenpo49.Name = "lblTenpo49"
        Me.lblTenpo49.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo49.TabIndex = 623
        Me.lblTenpo49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenpoNM48
        '
        Me.lblTenpoNM48.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM48.Location = New System.Drawing.Point(304, 400)
        Me.lblTenpoNM48.Name = "lblTenpoNM48"
        Me.lblTenpoNM48.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM48.TabIndex = 622
        Me.lblTenpoNM48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo48
        '
        Me.lblTenpo48.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo48.Location = New System.Drawing.Point(260, 400)
        Me.lblTenpo48.Name = "lblTenpo48"
        Me.lblTenpo48.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo48.TabIndex = 621
        Me.lblTenpo48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenpoNM47
        '
        Me.lblTenpoNM47.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM47.Location = New System.Drawing.Point(304, 382)
        Me.lblTenpoNM47.Name = "lblTenpoNM47"
        Me.lblTenpoNM47.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM47.TabIndex = 620
        Me.lblTenpoNM47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo47
        '
        Me.lblTenpo47.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo47.Location = New System.Drawing.Point(260, 382)
        Me.lblTenpo47.Name = "lblTenpo47"
        Me.lblTenpo47.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo47.TabIndex = 619
        Me.lblTenpo47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk50
        '
        Me.Chk50.AutoSize = True
        Me.Chk50.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk50.Location = New System.Drawing.Point(468, 437)
        Me.Chk50.Name = "Chk50"
        Me.Chk50.Size = New System.Drawing.Size(33, 16)
        Me.Chk50.TabIndex = 630
        Me.Chk50.Text = "　"
        Me.Chk50.UseVisualStyleBackColor = False
        '
        'Chk49
        '
        Me.Chk49.AutoSize = True
        Me.Chk49.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk49.Location = New System.Drawing.Point(468, 419)
        Me.Chk49.Name = "Chk49"
        Me.Chk49.Size = New System.Drawing.Size(33, 16)
        Me.Chk49.TabIndex = 629
        Me.Chk49.Text = "　"
        Me.Chk49.UseVisualStyleBackColor = False
        '
        'Chk48
        '
        Me.Chk48.AutoSize = True
        Me.Chk48.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk48.Location = New System.Drawing.Point(468, 401)
        Me.Chk48.Name = "Chk48"
        Me.Chk48.Size = New System.Drawing.Size(33, 16)
        Me.Chk48.TabIndex = 628
        Me.Chk48.Text = "　"
        Me.Chk48.UseVisualStyleBackColor = False
        '
        'Chk47
        '
        Me.Chk47.AutoSize = True
        Me.Chk47.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk47.Location = New System.Drawing.Point(468, 383)
        Me.Chk47.Name = "Chk47"
        Me.Chk47.Size = New System.Drawing.Size(33, 16)
        Me.Chk47.TabIndex = 627
        Me.Chk47.Text = "　"
        Me.Chk47.UseVisualStyleBackColor = False
        '
        'Chk73
        '
        Me.Chk73.AutoSize = True
        Me.Chk73.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk73.Location = New System.Drawing.Point(732, 401)
        Me.Chk73.Name = "Chk73"
        Me.Chk73.Size = New System.Drawing.Size(36, 17)
        Me.Chk73.TabIndex = 705
        Me.Chk73.Text = "　"
        Me.Chk73.UseVisualStyleBackColor = False
        '
        'lblTenpoNM73
        '
        Me.lblTenpoNM73.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM73.Location = New System.Drawing.Point(568, 400)
        Me.lblTenpoNM73.Name = "lblTenpoNM73"
        Me.lblTenpoNM73.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM73.TabIndex = 704
        Me.lblTenpoNM73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo73
        '
        Me.lblTenpo73.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo73.Location = New System.Drawing.Point(524, 400)
        Me.lblTenpo73.Name = "lblTenpo73"
        Me.lblTenpo73.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo73.TabIndex = 703
        Me.lblTenpo73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk72
        '
        Me.Chk72.AutoSize = True
        Me.Chk72.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk72.Location = New System.Drawing.Point(732, 383)
        Me.Chk72.Name = "Chk72"
        Me.Chk72.Size = New System.Drawing.Size(36, 17)
        Me.Chk72.TabIndex = 702
        Me.Chk72.Text = "　"
        Me.Chk72.UseVisualStyleBackColor = False
        '
        'lblTenpoNM72
        '
        Me.lblTenpoNM72.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM72.Location = New System.Drawing.Point(568, 382)
        Me.lblTenpoNM72.Name = "lblTenpoNM72"
        Me.lblTenpoNM72.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM72.TabIndex = 701
        Me.lblTenpoNM72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo72
        '
        Me.lblTenpo72.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo72.Location = New System.Drawing.Point(524, 382)
        Me.lblTenpo72.Name = "lblTenpo72"
        Me.lblTenpo72.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo72.TabIndex = 700
        Me.lblTenpo72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk71
        '
        Me.Chk71.AutoSize = True
        Me.Chk71.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk71.Location = New System.Drawing.Point(732, 365)
        Me.Chk71.Name = "Chk71"
        Me.Chk71.Size = New System.Drawing.Size(36, 17)
        Me.Chk71.TabIndex = 699
        Me.Chk71.Text = "　"
        Me.Chk71.UseVisualStyleBackColor = False
        '
        'lblTenpoNM71
        '
        Me.lblTenpoNM71.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM71.Location = New System.Drawing.Point(568, 364)
        Me.lblTenpoNM71.Name = "lblTenpoNM71"
        Me.lblTenpoNM71.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM71.TabIndex = 698
        Me.lblTenpoNM71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo71
        '
        Me.lblTenpo71.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo71.Location = New System.Drawing.Point(524, 364)
        Me.lblTenpo71.Name = "lblTenpo71"
        Me.lblTenpo71.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo71.TabIndex = 697
        Me.lblTenpo71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk70
        '
        Me.Chk70.AutoSize = True
        Me.Chk70.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk70.Location = New System.Drawing.Point(732, 347)
        Me.Chk70.Name = "Chk70"
        Me.Chk70.Size = New System.Drawing.Size(36, 17)
        Me.Chk70.TabIndex = 696
        Me.Chk70.Text = "　"
        Me.Chk70.UseVisualStyleBackColor = False
        '
        'lblTenpoNM70
        '
        Me.lblTenpoNM70.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM70.Location = New System.Drawing.Point(568, 346)
        Me.lblTenpoNM70.Name = "lblTenpoNM70"
        Me.lblTenpoNM70.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM70.TabIndex = 695
        Me.lblTenpoNM70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo70
        '
        Me.lblTenpo70.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo70.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo70.Location = New System.Drawing.Point(524, 346)
        Me.lblTenpo70.Name = "lblTenpo70"
        Me.lblTenpo70.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo70.TabIndex = 694
        Me.lblTenpo70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk69
        '
        Me.Chk69.AutoSize = True
        Me.Chk69.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk69.Location = New System.Drawing.Point(732, 329)
        Me.Chk69.Name = "Chk69"
        Me.Chk69.Size = New System.Drawing.Size(36, 17)
        Me.Chk69.TabIndex = 693
        Me.Chk69.Text = "　"
        Me.Chk69.UseVisualStyleBackColor = False
        '
        'lblTenpoNM69
        '
        Me.lblTenpoNM69.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM69.Location = New System.Drawing.Point(568, 328)
        Me.lblTenpoNM69.Name = "lblTenpoNM69"
        Me.lblTenpoNM69.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM69.TabIndex = 692
        Me.lblTenpoNM69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo69
        '
        Me.lblTenpo69.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo69.Location = New System.Drawing.Point(524, 328)
        Me.lblTenpo69.Name = "lblTenpo69"
        Me.lblTenpo69.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo69.TabIndex = 691
        Me.lblTenpo69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk68
        '
        Me.Chk68.AutoSize = True
        Me.Chk68.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk68.Location = New System.Drawing.Point(732, 311)
        Me.Chk68.Name = "Chk68"
        Me.Chk68.Size = New System.Drawing.Size(36, 17)
        Me.Chk68.TabIndex = 690
        Me.Chk68.Text = "　"
        Me.Chk68.UseVisualStyleBackColor = False
        '
        'lblTenpoNM68
        '
        Me.lblTenpoNM68.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM68.Location = New System.Drawing.Point(568, 310)
        Me.lblTenpoNM68.Name = "lblTenpoNM68"
        Me.lblTenpoNM68.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM68.TabIndex = 689
        Me.lblTenpoNM68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo68
        '
        Me.lblTenpo68.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo68.Location = New System.Drawing.Point(524, 310)
        Me.lblTenpo68.Name = "lblTenpo68"
        Me.lblTenpo68.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo68.TabIndex = 688
        Me.lblTenpo68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk67
        '
        Me.Chk67.AutoSize = True
        Me.Chk67.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk67.Location = New System.Drawing.Point(732, 293)
        Me.Chk67.Name = "Chk67"
        Me.Chk67.Size = New System.Drawing.Size(36, 17)
        Me.Chk67.TabIndex = 687
        Me.Chk67.Text = "　"
        Me.Chk67.UseVisualStyleBackColor = False
        '
        'lblTenpoNM67
        '
        Me.lblTenpoNM67.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM67.Location = New System.Drawing.Point(568, 292)
        Me.lblTenpoNM67.Name = "lblTenpoNM67"
        Me.lblTenpoNM67.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM67.TabIndex = 686
        Me.lblTenpoNM67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo67
        '
        Me.lblTenpo67.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo67.Location = New System.Drawing.Point(524, 292)
        Me.lblTenpo67.Name = "lblTenpo67"
        Me.lblTenpo67.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo67.TabIndex = 685
        Me.lblTenpo67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk66
        '
        Me.Chk66.AutoSize = True
        Me.Chk66.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk66.Location = New System.Drawing.Point(732, 275)
        Me.Chk66.Name = "Chk66"
        Me.Chk66.Size = New System.Drawing.Size(36, 17)
        Me.Chk66.TabIndex = 684
        Me.Chk66.Text = "　"
        Me.Chk66.UseVisualStyleBackColor = False
        '
        'lblTenpoNM66
        '
        Me.lblTenpoNM66.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM66.Location = New System.Drawing.Point(568, 274)
        Me.lblTenpoNM66.Name = "lblTenpoNM66"
        Me.lblTenpoNM66.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM66.TabIndex = 683
        Me.lblTenpoNM66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo66
        '
        Me.lblTenpo66.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo66.Location = New System.Drawing.Point(524, 274)
        Me.lblTenpo66.Name = "lblTenpo66"
        Me.lblTenpo66.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo66.TabIndex = 682
        Me.lblTenpo66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk65
        '
        Me.Chk65.AutoSize = True
        Me.Chk65.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk65.Location = New System.Drawing.Point(732, 257)
        Me.Chk65.Name = "Chk65"
        Me.Chk65.Size = New System.Drawing.Size(36, 17)
        Me.Chk65.TabIndex = 681
        Me.Chk65.Text = "　"
        Me.Chk65.UseVisualStyleBackColor = False
        '
        'lblTenpoNM65
        '
        Me.lblTenpoNM65.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D

    End Sub

End Class
