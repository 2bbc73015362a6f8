Partial Class mFrmMT1010
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Chk23
        '
        Me.Chk23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk23.Location = New System.Drawing.Point(208, 401)
        Me.Chk23.Name = "Chk23"
        Me.Chk23.Size = New System.Drawing.Size(36, 17)
        Me.Chk23.TabIndex = 615
        Me.Chk23.Text = "　"
        Me.Chk23.UseVisualStyleBackColor = False
        '
        'lblTenpoNM23
        '
        Me.lblTenpoNM23.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM23.Location = New System.Drawing.Point(44, 400)
        Me.lblTenpoNM23.Name = "lblTenpoNM23"
        Me.lblTenpoNM23.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM23.TabIndex = 614
        Me.lblTenpoNM23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo23
        '
        Me.lblTenpo23.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo23.Location = New System.Drawing.Point(0, 400)
        Me.lblTenpo23.Name = "lblTenpo23"
        Me.lblTenpo23.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo23.TabIndex = 613
        Me.lblTenpo23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk45
        '
        Me.Chk45.AutoSize = True
        Me.Chk45.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk45.Location = New System.Drawing.Point(468, 347)
        Me.Chk45.Name = "Chk45"
        Me.Chk45.Size = New System.Drawing.Size(33, 16)
        Me.Chk45.TabIndex = 612
        Me.Chk45.Text = "　"
        Me.Chk45.UseVisualStyleBackColor = False
        '
        'lblTenpoNM45
        '
        Me.lblTenpoNM45.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM45.Location = New System.Drawing.Point(304, 346)
        Me.lblTenpoNM45.Name = "lblTenpoNM45"
        Me.lblTenpoNM45.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM45.TabIndex = 611
        Me.lblTenpoNM45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo45
        '
        Me.lblTenpo45.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo45.Location = New System.Drawing.Point(260, 346)
        Me.lblTenpo45.Name = "lblTenpo45"
        Me.lblTenpo45.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo45.TabIndex = 610
        Me.lblTenpo45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk22
        '
        Me.Chk22.AutoSize = True
        Me.Chk22.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk22.Location = New System.Drawing.Point(208, 383)
        Me.Chk22.Name = "Chk22"
        Me.Chk22.Size = New System.Drawing.Size(36, 17)
        Me.Chk22.TabIndex = 609
        Me.Chk22.Text = "　"
        Me.Chk22.UseVisualStyleBackColor = False
        '
        'lblTenpoNM22
        '
        Me.lblTenpoNM22.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM22.Location = New System.Drawing.Point(44, 382)
        Me.lblTenpoNM22.Name = "lblTenpoNM22"
        Me.lblTenpoNM22.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM22.TabIndex = 608
        Me.lblTenpoNM22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo22
        '
        Me.lblTenpo22.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo22.Location = New System.Drawing.Point(0, 382)
        Me.lblTenpo22.Name = "lblTenpo22"
        Me.lblTenpo22.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo22.TabIndex = 607
        Me.lblTenpo22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk44
        '
        Me.Chk44.AutoSize = True
        Me.Chk44.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk44.Location = New System.Drawing.Point(468, 329)
        Me.Chk44.Name = "Chk44"
        Me.Chk44.Size = New System.Drawing.Size(33, 16)
        Me.Chk44.TabIndex = 606
        Me.Chk44.Text = "　"
        Me.Chk44.UseVisualStyleBackColor = False
        '
        'lblTenpoNM44
        '
        Me.lblTenpoNM44.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM44.Location = New System.Drawing.Point(304, 328)
        Me.lblTenpoNM44.Name = "lblTenpoNM44"
        Me.lblTenpoNM44.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM44.TabIndex = 605
        Me.lblTenpoNM44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo44
        '
        Me.lblTenpo44.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo44.Location = New System.Drawing.Point(260, 328)
        Me.lblTenpo44.Name = "lblTenpo44"
        Me.lblTenpo44.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo44.TabIndex = 604
        Me.lblTenpo44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk21
        '
        Me.Chk21.AutoSize = True
        Me.Chk21.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk21.Location = New System.Drawing.Point(208, 365)
        Me.Chk21.Name = "Chk21"
        Me.Chk21.Size = New System.Drawing.Size(36, 17)
        Me.Chk21.TabIndex = 603
        Me.Chk21.Text = "　"
        Me.Chk21.UseVisualStyleBackColor = False
        '
        'lblTenpoNM21
        '
        Me.lblTenpoNM21.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM21.Location = New System.Drawing.Point(44, 364)
        Me.lblTenpoNM21.Name = "lblTenpoNM21"
        Me.lblTenpoNM21.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM21.TabIndex = 602
        Me.lblTenpoNM21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo21
        '
        Me.lblTenpo21.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo21.Location = New System.Drawing.Point(0, 364)
        Me.lblTenpo21.Name = "lblTenpo21"
        Me.lblTenpo21.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo21.TabIndex = 601
        Me.lblTenpo21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk43
        '
        Me.Chk43.AutoSize = True
        Me.Chk43.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk43.Location = New System.Drawing.Point(468, 311)
        Me.Chk43.Name = "Chk43"
        Me.Chk43.Size = New System.Drawing.Size(33, 16)
        Me.Chk43.TabIndex = 600
        Me.Chk43.Text = "　"
        Me.Chk43.UseVisualStyleBackColor = False
        '
        'lblTenpoNM43
        '
        Me.lblTenpoNM43.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM43.Location = New System.Drawing.Point(304, 310)
        Me.lblTenpoNM43.Name = "lblTenpoNM43"
        Me.lblTenpoNM43.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM43.TabIndex = 599
        Me.lblTenpoNM43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo43
        '
        Me.lblTenpo43.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo43.Location = New System.Drawing.Point(260, 310)
        Me.lblTenpo43.Name = "lblTenpo43"
        Me.lblTenpo43.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo43.TabIndex = 598
        Me.lblTenpo43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk20
        '
        Me.Chk20.AutoSize = True
        Me.Chk20.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk20.Location = New System.Drawing.Point(208, 347)
        Me.Chk20.Name = "Chk20"
        Me.Chk20.Size = New System.Drawing.Size(36, 17)
        Me.Chk20.TabIndex = 597
        Me.Chk20.Text = "　"
        Me.Chk20.UseVisualStyleBackColor = False
        '
        'lblTenpoNM20
        '
        Me.lblTenpoNM20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM20.Location = New System.Drawing.Point(44, 346)
        Me.lblTenpoNM20.Name = "lblTenpoNM20"
        Me.lblTenpoNM20.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM20.TabIndex = 596
        Me.lblTenpoNM20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo20
        '
        Me.lblTenpo20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo20.Location = New System.Drawing.Point(0, 346)
        Me.lblTenpo20.Name = "lblTenpo20"
        Me.lblTenpo20.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo20.TabIndex = 595
        Me.lblTenpo20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk42
        '
        Me.Chk42.AutoSize = True
        Me.Chk42.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk42.Location = New System.Drawing.Point(468, 293)
        Me.Chk42.Name = "Chk42"
        Me.Chk42.Size = New System.Drawing.Size(33, 16)
        Me.Chk42.TabIndex = 594
        Me.Chk42.Text = "　"
        Me.Chk42.UseVisualStyleBackColor = False
        '
        'lblTenpoNM42
        '
        Me.lblTenpoNM42.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM42.Location = New System.Drawing.Point(304, 292)
        Me.lblTenpoNM42.Name = "lblTenpoNM42"
        Me.lblTenpoNM42.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM42.TabIndex = 593
        Me.lblTenpoNM42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo42
        '
        Me.lblTenpo42.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo42.Location = New System.Drawing.Point(260, 292)
        Me.lblTenpo42.Name = "lblTenpo42"
        Me.lblTenpo42.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo42.TabIndex = 592
        Me.lblTenpo42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk19
        '
        Me.Chk19.AutoSize = True
        Me.Chk19.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk19.Location = New System.Drawing.Point(208, 329)
        Me.Chk19.Name = "Chk19"
        Me.Chk19.Size = New System.Drawing.Size(36, 17)
        Me.Chk19.TabIndex = 591
        Me.Chk19.Text = "　"
        Me.Chk19.UseVisualStyleBackColor = False
        '
        'lblTenpoNM19
        '
        Me.lblTenpoNM19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM19.Location = New System.Drawing.Point(44, 328)
        Me.lblTenpoNM19.Name = "lblTenpoNM19"
        Me.lblTenpoNM19.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM19.TabIndex = 590
        Me.lblTenpoNM19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo19
        '
        Me.lblTenpo19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo19.Location = New System.Drawing.Point(0, 328)
        Me.lblTenpo19.Name = "lblTenpo19"
        Me.lblTenpo19.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo19.TabIndex = 589
        Me.lblTenpo19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk41
        '
        Me.Chk41.AutoSize = True
        Me.Chk41.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk41.Location = New System.Drawing.Point(468, 275)
        Me.Chk41.Name = "Chk41"
        Me.Chk41.Size = New System.Drawing.Size(33, 16)
        Me.Chk41.TabIndex = 588
        Me.Chk41.Text = "　"
        Me.Chk41.UseVisualStyleBackColor = False
        '
        'lblTenpoNM41
        '
        Me.lblTenpoNM41.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM41.Location = New System.Drawing.Point(304, 274)
        Me.lblTenpoNM41.Name = "lblTenpoNM41"
        Me.lblTenpoNM41.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM41.TabIndex = 587
        Me.lblTenpoNM41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo41
        '
        Me.lblTenpo41.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo41.Location = New System.Drawing.Point(260, 274)
        Me.lblTenpo41.Name = "lblTenpo41"
        Me.lblTenpo41.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo41.TabIndex = 586
        Me.lblTenpo41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk18
        '
        Me.Chk18.AutoSize = True
        Me.Chk18.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk18.Location = New System.Drawing.Point(208, 311)
        Me.Chk18.Name = "Chk18"
        Me.Chk18.Size = New System.Drawing.Size(36, 17)
        Me.Chk18.TabIndex = 585
        Me.Chk18.Text = "　"
        Me.Chk18.UseVisualStyleBackColor = False
        '
        'lblTenpoNM18
        '
        Me.lblTenpoNM18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM18.Location = New System.Drawing.Point(44, 310)
        Me.lblTenpoNM18.Name = "lblTenpoNM18"
        Me.lblTenpoNM18.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM18.TabIndex = 584
        Me.lblTenpoNM18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo18
        '
        Me.lblTenpo18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo18.Location = New System.Drawing.Point(0, 310)
        Me.lblTenpo18.Name = "lblTenpo18"
        Me.lblTenpo18.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo18.TabIndex = 583
        Me.lblTenpo18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk40
        '
        Me.Chk40.AutoSize = True
        Me.Chk40.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk40.Location = New System.Drawing.Point(468, 257)
        Me.Chk40.Name = "Chk40"
        Me.Chk40.Size = New System.Drawing.Size(33, 16)
        Me.Chk40.TabIndex = 582
        Me.Chk40.Text = "　"
        Me.Chk40.UseVisualStyleBackColor = False
        '
        'lblTenpoNM40
        '
        Me.lblTenpoNM40.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM40.Location = New System.Drawing.Point(304, 256)
        Me.lblTenpoNM40.Name = "lblTenpoNM40"
        Me.lblTenpoNM40.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM40.TabIndex = 581
        Me.lblTenpoNM40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo40
        '
        Me.lblTenpo40.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo40.Location = New System.Drawing.Point(260, 256)
        Me.lblTenpo40.Name = "lblTenpo40"
        Me.lblTenpo40.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo40.TabIndex = 580
        Me.lblTenpo40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk17
        '
        Me.Chk17.AutoSize = True
        Me.Chk17.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk17.Location = New System.Drawing.Point(208, 293)
        Me.Chk17.Name = "Chk17"
        Me.Chk17.Size = New System.Drawing.Size(36, 17)
        Me.Chk17.TabIndex = 579
        Me.Chk17.Text = "　"
        Me.Chk17.UseVisualStyleBackColor = False
        '
        'lblTenpoNM17
        '
        Me.lblTenpoNM17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM17.Location = New System.Drawing.Point(44, 292)
        Me.lblTenpoNM17.Name = "lblTenpoNM17"
        Me.lblTenpoNM17.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM17.TabIndex = 578
        Me.lblTenpoNM17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo17
        '
        Me.lblTenpo17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo17.Location = New System.Drawing.Point(0, 292)
        Me.lblTenpo17.Name = "lblTenpo17"
        Me.lblTenpo17.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo17.TabIndex = 577
        Me.lblTenpo17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk39
        '
        Me.Chk39.AutoSize = True
        Me.Chk39.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk39.Location = New System.Drawing.Point(468, 239)
        Me.Chk39.Name = "Chk39"
        Me.Chk39.Size = New System.Drawing.Size(33, 16)
        Me.Chk39.TabIndex = 576
        Me.Chk39.Text = "　"
        Me.Chk39.UseVisualStyleBackColor = False
        '
        'lblTenpoNM39
        '
        Me.lblTenpoNM39.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM39.Location = New System.Drawing.Point(304, 238)
        Me.lblTenpoNM39.Name = "lblTenpoNM39"
        Me.lblTenpoNM39.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM39.TabIndex = 575
        Me.lblTenpoNM39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo39
        '
        Me.lblTenpo39.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo39.Location = New System.Drawing.Point(260, 238)
        Me.lblTenpo39.Name = "lblTenpo39"
        Me.lblTenpo39.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo39.TabIndex = 574
        Me.lblTenpo39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk16
        '
        Me.Chk16.AutoSize = True
        Me.Chk16.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk16.Location = New System.Drawing.Point(208, 275)
        Me.Chk16.Name = "Chk16"
        Me.Chk16.Size = New System.Drawing.Size(36, 17)
        Me.Chk16.TabIndex = 573
        Me.Chk16.Text = "　"
        Me.Chk16.UseVisualStyleBackColor = False
        '
        'lblTenpoNM16
        '
        Me.lblTenpoNM16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM16.Location = New System.Drawing.Point(44, 274)
        Me.lblTenpoNM16.Name = "lblTenpoNM16"
        Me.lblTenpoNM16.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM16.TabIndex = 572
        Me.lblTenpoNM16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo16
        '
        Me.lblTenpo16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo16.Location = New System.Drawing.Point(0, 274)
        Me.lblTenpo16.Name = "lblTenpo16"
        Me.lblTenpo16.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo16.TabIndex = 571
        Me.lblTenpo16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk38
        '
        Me.Chk38.AutoSize = True
        Me.Chk38.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk38.Location = New System.Drawing.Point(468, 221)
        Me.Chk38.Name = "Chk38"
        Me.Chk38.Size = New System.Drawing.Size(33, 16)
        Me.Chk38.TabIndex = 570
        Me.Chk38.Text = "　"
        Me.Chk38.UseVisualStyleBackColor = False
        '
        'lblTenpoNM38
        '
        Me.lblTenpoNM38.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM38.Location = New System.Drawing.Point(304, 220)
        Me.lblTenpoNM38.Name = "lblTenpoNM38"
        Me.lblTenpoNM38.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM38.TabIndex = 569
        Me.lblTenpoNM38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo38
        '
        Me.lblTenpo38.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo38.Location = New System.Drawing.Point(260, 220)
        Me.lblTenpo38.Name = "lblTenpo38"
        Me.lblTenpo38.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo38.TabIndex = 568
        Me.lblTenpo38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk15
        '
        Me.Chk15.AutoSize = True
        Me.Chk15.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk15.Location = New System.Drawing.Point(208, 257)
        Me.Chk15.Name = "Chk15"
        Me.Chk15.Size = New System.Drawing.Size(36, 17)
        Me.Chk15.TabIndex = 567
        Me.Chk15.Text = "　"
        Me.Chk15.UseVisualStyleBackColor = False
        '
        'lblTenpoNM15
        '
        Me.lblTenpoNM15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM15.Location = New System.Drawing.Point(44, 256)
        Me.lblTenpoNM15.Name = "lblTenpoNM15"
        Me.lblTenpoNM15.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM15.TabIndex = 566
        Me.lblTenpoNM15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo15
        '
        Me.lblTenpo15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo15.Location = New System.Drawing.Point(0, 256)
        Me.lblTenpo15.Name = "lblTenpo15"
        Me.lblTenpo15.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo15.TabIndex = 565
        Me.lblTenpo15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk37
        '
        Me.Chk37.AutoSize = True
        Me.Chk37.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk37.Location = New System.Drawing.Point(468, 203)
        Me.Chk37.Name = "Chk37"
        Me.Chk37.Size = New System.Drawing.Size(33, 16)
        Me.Chk37.TabIndex = 564
        Me.Chk37.Text = "　"
        Me.Chk37.UseVisualStyleBackColor = False
        '
        'lblTenpoNM37
        '
        Me.lblTenpoNM37.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM37.Location = New System.Drawing.Point(304, 202)
        Me.lblTenpoNM37.Name = "lblTenpoNM37"
        Me.lblTenpoNM37.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM37.TabIndex = 563
        Me.lblTenpoNM37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo37
        '
        Me.lblTenpo37.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo37.Location = New System.Drawing.Point(260, 202)
        Me.lblTenpo37.Name = "lblTenpo37"
        Me.lblTenpo37.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo37.TabIndex = 562
        Me.lblTenpo37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk14
        '
        Me.Chk14.AutoSize = True
        Me.Chk14.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk14.Location = New System.Drawing.Point(208, 239)
        Me.Chk14.Name = "Chk14"
        Me.Chk14.Size = New System.Drawing.Size(36, 17)
        Me.Chk14.TabIndex = 561
        Me.Chk14.Text = "　"
        Me.Chk14.UseVisualStyleBackColor = False
        '
        'lblTenpoNM14
        '
        Me.lblTenpoNM14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM14.Location = New System.Drawing.Point(44, 238)
        Me.lblTenpoNM14.Name = "lblTenpoNM14"
        Me.lblTenpoNM14.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM14.TabIndex = 560
        Me.lblTenpoNM14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo14
        '
        Me.lblTenpo14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo14.Location = New System.Drawing.Point(0, 238)
        Me.lblTenpo14.Name = "lblTenpo14"
        Me.lblTenpo14.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo14.TabIndex = 559
        Me.lblTenpo14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk36
        '
        Me.Chk36.AutoSize = True
        Me.Chk36.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk36.Location = New System.Drawing.Point(468, 185)
        Me.Chk36.Name = "Chk36"
        Me.Chk36.Size = New System.Drawing.Size(33, 16)
        Me.Chk36.TabIndex = 558
        Me.Chk36.Text = "　"
        Me.Chk36.UseVisualStyleBackColor = False
        '
        'lblTenpoNM36
        '
        Me.lblTenpoNM36.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM36.Location = New System.Drawing.Point(304, 184)
        Me.lblTenpoNM36.Name = "lblTenpoNM36"
        Me.lblTenpoNM36.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM36.TabIndex = 557
        Me.lblTenpoNM36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo36
        '
        Me.lblTenpo36.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo36.Location = New System.Drawing.Point(260, 184)
        Me.lblTenpo36.Name = "lblTenpo36"
        Me.lblTenpo36.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo36.TabIndex = 556
        Me.lblTenpo36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk13
        '
        Me.Chk13.AutoSize = True
        Me.Chk13.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk13.Location = New System.Drawing.Point(208, 221)
        Me.Chk13.Name = "Chk13"
        Me.Chk13.Size = New System.Drawing.Size(36, 17)
        Me.Chk13.TabIndex = 555
        Me.Chk13.Text = "　"
        Me.Chk13.UseVisualStyleBackColor = False
        '
        'lblTenpoNM13
        '
        Me.lblTenpoNM13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM13.Location = New System.Drawing.Point(44, 220)
        Me.lblTenpoNM13.Name = "lblTenpoNM13"
        Me.lblTenpoNM13.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM13.TabIndex = 554
        Me.lblTenpoNM13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo13
        '
        Me.lblTenpo13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo13.Location = New System.Drawing.Point(0, 220)
        Me.lblTenpo13.Name = "lblTenpo13"
        Me.lblTenpo13.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo13.TabIndex = 553
        Me.lblTenpo13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk35
        '
        Me.Chk35.AutoSize = True
        Me.Chk35.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk35.Location = New System.Drawing.Point(468, 167)
        Me.Chk35.Name = "Chk35"
        Me.Chk35.Size = New System.Drawing.Size(33, 16)
        Me.Chk35.TabIndex = 552
        Me.Chk35.Text = "　"
        Me.Chk35.UseVisualStyleBackColor = False
        '
        'lblTenpoNM35
        '
        Me.lblTenpoNM35.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM35.Location = New System.Drawing.Point(304, 166)
        Me.lblTenpoNM35.Name = "lblTenpoNM35"
        Me.lblTenpoNM35.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM35.TabIndex = 551
        Me.lblTenpoNM35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo35
        '
        Me.lblTenpo35.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo35.Location = New System.Drawing.Point(260, 166)
        Me.lblTenpo35.Name = "lblTenpo35"
        Me.lblTenpo35.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo35.TabIndex = 550
        Me.lblTenpo35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk12
        '
        Me.Chk12.AutoSize = True
        Me.Chk12.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk12.Location = New System.Drawing.Point(208, 203)
        Me.Chk12.Name = "Chk12"
        Me.Chk12.Size = New System.Drawing.Size(36, 17)
        Me.Chk12.TabIndex = 549
        Me.Chk12.Text = "　"
        Me.Chk12.UseVisualStyleBackColor = False
        '
        'lblTenpoNM12
        '
        Me.lblTenpoNM12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM12.Location = New System.Drawing.Point(44, 202)
        Me.lblTenpoNM12.Name = "lblTenpoNM12"
        Me.lblTenpoNM12.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM12.TabIndex = 548
        Me.lblTenpoNM12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo12
        '
        Me.lblTenpo12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo12.Location = New System.Drawing.Point(0, 202)
        Me.lblTenpo12.Name = "lblTenpo12"
        Me.lblTenpo12.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo12.TabIndex = 547
        Me.lblTenpo12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk34
        '
        Me.Chk34.AutoSize = True
        Me.Chk34.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk34.Location = New System.Drawing.Point(468, 149)
        Me.Chk34.Name = "Chk34"
        Me.Chk34.Size = New System.Drawing.Size(33, 16)
        Me.Chk34.TabIndex = 546
        Me.Chk34.Text = "　"
        Me.Chk34.UseVisualStyleBackColor = False
        '
        'lblTenpoNM34
        '
        Me.lblTenpoNM34.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM34.Location = New System.Drawing.Point(304, 148)
        Me.lblTenpoNM34.Name = "lblTenpoNM34"
        Me.lblTenpoNM34.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM34.TabIndex = 545
        Me.lblTenpoNM34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo34
        '
        Me.lblTenpo34.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo34.Location = New System.Drawing.Point(260, 148)
        Me.lblTenpo34.Name = "lblTenpo34"
        Me.lblTenpo34.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo34.TabIndex = 544
        Me.lblTenpo34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk11
        '
        Me.Chk11.AutoSize = True
        Me.Chk11.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk11.Location = New System.Drawing.Point(208, 185)
        Me.Chk11.Name = "Chk11"
        Me.Chk11.Size = New System.Drawing.Size(36, 17)
        Me.Chk11.TabIndex = 543
        Me.Chk11.Text = "　"
        Me.Chk11.UseVisualStyleBackColor = False
        '
        'lblTenpoNM11
        '
        Me.lblTenpoNM11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM11.Location = New System.Drawing.Point(44, 184)
        Me.lblTenpoNM11.Name = "lblTenpoNM11"
        Me.lblTenpoNM11.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM11.TabIndex = 542
        Me.lblTenpoNM11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo11
        '
        Me.lblTenpo11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo11.Location = New System.Drawing.Point(0, 184)
        Me.lblTenpo11.Name = "lblTenpo11"
        Me.lblTenpo11.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo11.TabIndex = 541
        Me.lblTenpo11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk33
        '
        Me.Chk33.AutoSize = True
        Me.Chk33.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk33.Location = New System.Drawing.Point(468, 131)
        Me.Chk33.Name = "Chk33"
        Me.Chk33.Size = New System.Drawing.Size(33, 16)
        Me.Chk33.TabIndex = 540
        Me.Chk33.Text = "　"
        Me.Chk33.UseVisualStyleBackColor = False
        '
        'lblTenpoNM33
        '
        Me.lblTenpoNM33.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM33.Location = New System.Drawing.Point(304, 130)
        Me.lblTenpoNM33.Name = "lblTenpoNM33"
        Me.lblTenpoNM33.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM33.TabIndex = 539
        Me.lblTenpoNM33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo33
        '
        Me.lblTenpo33.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo33.Location = New System.Drawing.Point(260, 130)
        Me.lblTenpo33.Name = "lblTenpo33"
        Me.lblTenpo33.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo33.TabIndex = 538
        Me.lblTenpo33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk10
        '
        Me.Chk10.AutoSize = True
        Me.Chk10.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk10.Location = New System.Drawing.Point(208, 167)
        Me.Chk10.Name = "Chk10"
        Me.Chk10.Size = New System.Drawing.Size(36, 17)
        Me.Chk10.TabIndex = 537
        Me.Chk10.Text = "　"
        Me.Chk10.UseVisualStyleBackColor = False
        '
        'lblTenpoNM10
        '
        Me.lblTenpoNM10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM10.Location = New System.Drawing.Point(44, 166)
        Me.lblTenpoNM10.Name = "lblTenpoNM10"
        Me.lblTenpoNM10.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM10.TabIndex = 536
        Me.lblTenpoNM10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo10
        '
        Me.lblTenpo10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo10.Location = New System.Drawing.Point(0, 166)
        Me.lblTenpo10.Name = "lblTenpo10"
        Me.lblTenpo10.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo10.TabIndex = 535
        Me.lblTenpo10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk32
        '
        Me.Chk32.AutoSize = True
        Me.Chk32.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk32.Location = New System.Drawing.Point(468, 113)
        Me.Chk32.Name = "Chk32"
        Me.Chk32.Size = New System.Drawing.Size(33, 16)
        Me.Chk32.TabIndex = 534
        Me.Chk32.Text = "　"
        Me.Chk32.UseVisualStyleBackColor = False
        '
        'lblTenpoNM32
        '
        Me.lblTenpoNM32.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM32.Location = New System.Drawing.Point(304, 112)
        Me.lblTenpoNM32.Name = "lblTenpoNM32"
        Me.lblTenpoNM32.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM32.TabIndex = 533
        Me.lblTenpoNM32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo32
        '
        Me.lblTenpo32.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo32.Location = New System.Drawing.Point(260, 112)
        Me.lblTenpo32.Name = "lblTenpo32"
        Me.lblTenpo32.Size = New System.Drawing.Size(44, 18)
        Me.lblTenpo32.TabIndex = 532
        Me.lblTenpo32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk09
        '
        Me.Chk09.AutoSize = True
        Me.Chk09.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk09.Location = New System.Drawing.Point(208, 149)
        Me.Chk09.Name = "Chk09"
        Me.Chk09.Size = New System.Drawing.Size(36, 17)
        Me.Chk09.TabIndex = 531
        Me.Chk09.Text = "　"
        Me.Chk09.UseVisualStyleBackColor = False
        '
        'lblTenpoNM09
        '
        Me.lblTenpoNM09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoNM09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM09.Location = New System.Drawing.Point(44, 148)
        Me.lblTenpoNM09.Name = "lblTenpoNM09"
        Me.lblTenpoNM09.Size = New System.Drawing.Size(160, 18)
        Me.lblTenpoNM09.TabIndex = 530
        Me.lblTenpoNM09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpo09
        '
        Me.lblTenpo09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpo09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpo09.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpo09.Location = New System.Drawing.Point(0, 148)
        Me.lblTenpo09.Name = "lblTenpo09"
    End Sub

End Class
