Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'N_umatan2_odds15
        '
        Me.N_umatan2_odds15.Location = New System.Drawing.Point(926, 376)
        Me.N_umatan2_odds15.Name = "N_umatan2_odds15"
        Me.N_umatan2_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds15.TabIndex = 415
        Me.N_umatan2_odds15.Text = "100.0"
        Me.N_umatan2_odds15.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou15
        '
        Me.N_umatan1_haitou15.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou15.Location = New System.Drawing.Point(860, 388)
        Me.N_umatan1_haitou15.Name = "N_umatan1_haitou15"
        Me.N_umatan1_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou15.TabIndex = 414
        Me.N_umatan1_haitou15.Text = "10000000"
        Me.N_umatan1_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds15
        '
        Me.N_umatan1_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds15.AutoSize = True
        Me.N_umatan1_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds15.Location = New System.Drawing.Point(818, 376)
        Me.N_umatan1_odds15.Name = "N_umatan1_odds15"
        Me.N_umatan1_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds15.TabIndex = 412
        Me.N_umatan1_odds15.Text = "100.0"
        Me.N_umatan1_odds15.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou15
        '
        Me.N_umaren_haitou15.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou15.Location = New System.Drawing.Point(752, 388)
        Me.N_umaren_haitou15.Name = "N_umaren_haitou15"
        Me.N_umaren_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou15.TabIndex = 411
        Me.N_umaren_haitou15.Text = "10000000"
        Me.N_umaren_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds15
        '
        Me.N_umaren_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds15.AutoSize = True
        Me.N_umaren_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds15.Location = New System.Drawing.Point(710, 376)
        Me.N_umaren_odds15.Name = "N_umaren_odds15"
        Me.N_umaren_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds15.TabIndex = 409
        Me.N_umaren_odds15.Text = "100.0"
        Me.N_umaren_odds15.UseVisualStyleBackColor = True
        '
        'N_wide_haitou15
        '
        Me.N_wide_haitou15.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou15.Location = New System.Drawing.Point(644, 388)
        Me.N_wide_haitou15.Name = "N_wide_haitou15"
        Me.N_wide_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou15.TabIndex = 408
        Me.N_wide_haitou15.Text = "10000000"
        Me.N_wide_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds15
        '
        Me.N_wide_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds15.AutoSize = True
        Me.N_wide_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds15.Location = New System.Drawing.Point(602, 376)
        Me.N_wide_odds15.Name = "N_wide_odds15"
        Me.N_wide_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds15.TabIndex = 406
        Me.N_wide_odds15.Text = "100.0"
        Me.N_wide_odds15.UseVisualStyleBackColor = True
        '
        'N_waku_haitou15
        '
        Me.N_waku_haitou15.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou15.Location = New System.Drawing.Point(536, 388)
        Me.N_waku_haitou15.Name = "N_waku_haitou15"
        Me.N_waku_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou15.TabIndex = 405
        Me.N_waku_haitou15.Text = "10000000"
        Me.N_waku_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds15
        '
        Me.N_waku_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds15.AutoSize = True
        Me.N_waku_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds15.Location = New System.Drawing.Point(494, 376)
        Me.N_waku_odds15.Name = "N_waku_odds15"
        Me.N_waku_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds15.TabIndex = 403
        Me.N_waku_odds15.Text = "100.0"
        Me.N_waku_odds15.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(968, 365)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(60, 10)
        Me.Label155.TabIndex = 402
        Me.Label155.Text = "10000000"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds14
        '
        Me.N_umatan2_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds14.AutoSize = True
        Me.N_umatan2_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds14.Location = New System.Drawing.Point(926, 353)
        Me.N_umatan2_odds14.Name = "N_umatan2_odds14"
        Me.N_umatan2_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds14.TabIndex = 400
        Me.N_umatan2_odds14.Text = "100.0"
        Me.N_umatan2_odds14.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou14
        '
        Me.N_umatan1_haitou14.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou14.Location = New System.Drawing.Point(860, 365)
        Me.N_umatan1_haitou14.Name = "N_umatan1_haitou14"
        Me.N_umatan1_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou14.TabIndex = 399
        Me.N_umatan1_haitou14.Text = "10000000"
        Me.N_umatan1_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin14
        '
        Me.N_umatan1_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin14.Location = New System.Drawing.Point(860, 353)
        Me.N_umatan1_kin14.Name = "N_umatan1_kin14"
        Me.N_umatan1_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin14.TabIndex = 398
        Me.N_umatan1_kin14.Text = "100000"
        Me.N_umatan1_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds14
        '
        Me.N_umatan1_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds14.AutoSize = True
        Me.N_umatan1_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds14.Location = New System.Drawing.Point(818, 353)
        Me.N_umatan1_odds14.Name = "N_umatan1_odds14"
        Me.N_umatan1_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds14.TabIndex = 397
        Me.N_umatan1_odds14.Text = "100.0"
        Me.N_umatan1_odds14.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou14
        '
        Me.N_umaren_haitou14.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou14.Location = New System.Drawing.Point(752, 365)
        Me.N_umaren_haitou14.Name = "N_umaren_haitou14"
        Me.N_umaren_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou14.TabIndex = 396
        Me.N_umaren_haitou14.Text = "10000000"
        Me.N_umaren_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin14
        '
        Me.N_umaren_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin14.Location = New System.Drawing.Point(752, 353)
        Me.N_umaren_kin14.Name = "N_umaren_kin14"
        Me.N_umaren_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin14.TabIndex = 395
        Me.N_umaren_kin14.Text = "100000"
        Me.N_umaren_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds14
        '
        Me.N_umaren_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds14.AutoSize = True
        Me.N_umaren_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds14.Location = New System.Drawing.Point(710, 353)
        Me.N_umaren_odds14.Name = "N_umaren_odds14"
        Me.N_umaren_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds14.TabIndex = 394
        Me.N_umaren_odds14.Text = "100.0"
        Me.N_umaren_odds14.UseVisualStyleBackColor = True
        '
        'N_wide_haitou14
        '
        Me.N_wide_haitou14.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou14.Location = New System.Drawing.Point(644, 365)
        Me.N_wide_haitou14.Name = "N_wide_haitou14"
        Me.N_wide_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou14.TabIndex = 393
        Me.N_wide_haitou14.Text = "10000000"
        Me.N_wide_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin14
        '
        Me.N_wide_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin14.Location = New System.Drawing.Point(644, 353)
        Me.N_wide_kin14.Name = "N_wide_kin14"
        Me.N_wide_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin14.TabIndex = 392
        Me.N_wide_kin14.Text = "100000"
        Me.N_wide_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds14
        '
        Me.N_wide_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds14.AutoSize = True
        Me.N_wide_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds14.Location = New System.Drawing.Point(602, 353)
        Me.N_wide_odds14.Name = "N_wide_odds14"
        Me.N_wide_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds14.TabIndex = 391
        Me.N_wide_odds14.Text = "100.0"
        Me.N_wide_odds14.UseVisualStyleBackColor = True
        '
        'N_waku_haitou14
        '
        Me.N_waku_haitou14.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou14.Location = New System.Drawing.Point(536, 365)
        Me.N_waku_haitou14.Name = "N_waku_haitou14"
        Me.N_waku_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou14.TabIndex = 390
        Me.N_waku_haitou14.Text = "10000000"
        Me.N_waku_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds14
        '
        Me.N_waku_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds14.AutoSize = True
        Me.N_waku_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds14.Location = New System.Drawing.Point(494, 353)
        Me.N_waku_odds14.Name = "N_waku_odds14"
        Me.N_waku_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds14.TabIndex = 388
        Me.N_waku_odds14.Text = "100.0"
        Me.N_waku_odds14.UseVisualStyleBackColor = True
        '
        'N_fuku_odds15
        '
        Me.N_fuku_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds15.AutoSize = True
        Me.N_fuku_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds15.Location = New System.Drawing.Point(385, 376)
        Me.N_fuku_odds15.Name = "N_fuku_odds15"
        Me.N_fuku_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds15.TabIndex = 387
        Me.N_fuku_odds15.Text = "100.0"
        Me.N_fuku_odds15.UseVisualStyleBackColor = True
        '
        'N_fuku_odds14
        '
        Me.N_fuku_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds14.AutoSize = True
        Me.N_fuku_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds14.Location = New System.Drawing.Point(385, 353)
        Me.N_fuku_odds14.Name = "N_fuku_odds14"
        Me.N_fuku_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds14.TabIndex = 386
        Me.N_fuku_odds14.Text = "100.0"
        Me.N_fuku_odds14.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou15
        '
        Me.N_fuku_haitou15.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou15.Location = New System.Drawing.Point(426, 388)
        Me.N_fuku_haitou15.Name = "N_fuku_haitou15"
        Me.N_fuku_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou15.TabIndex = 385
        Me.N_fuku_haitou15.Text = "10000000"
        Me.N_fuku_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou14
        '
        Me.N_fuku_haitou14.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou14.Location = New System.Drawing.Point(426, 365)
        Me.N_fuku_haitou14.Name = "N_fuku_haitou14"
        Me.N_fuku_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou14.TabIndex = 384
        Me.N_fuku_haitou14.Text = "10000000"
        Me.N_fuku_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin15
        '
        Me.N_fuku_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin15.Location = New System.Drawing.Point(426, 376)
        Me.N_fuku_kin15.Name = "N_fuku_kin15"
        Me.N_fuku_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin15.TabIndex = 383
        Me.N_fuku_kin15.Text = "100000"
        Me.N_fuku_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin14
        '
        Me.N_fuku_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin14.Location = New System.Drawing.Point(426, 353)
        Me.N_fuku_kin14.Name = "N_fuku_kin14"
        Me.N_fuku_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin14.TabIndex = 382
        Me.N_fuku_kin14.Text = "100000"
        Me.N_fuku_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds15
        '
        Me.N_tan_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds15.AutoSize = True
        Me.N_tan_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds15.Location = New System.Drawing.Point(277, 376)
        Me.N_tan_odds15.Name = "N_tan_odds15"
        Me.N_tan_odds15.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds15.TabIndex = 381
        Me.N_tan_odds15.Text = "100.0"
        Me.N_tan_odds15.UseVisualStyleBackColor = True
        '
        'N_tan_odds14
        '
        Me.N_tan_odds14.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds14.AutoSize = True
        Me.N_tan_odds14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds14.Location = New System.Drawing.Point(277, 353)
        Me.N_tan_odds14.Name = "N_tan_odds14"
        Me.N_tan_odds14.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds14.TabIndex = 380
        Me.N_tan_odds14.Text = "100.0"
        Me.N_tan_odds14.UseVisualStyleBackColor = True
        '
        'N_tan_haitou15
        '
        Me.N_tan_haitou15.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou15.Location = New System.Drawing.Point(318, 388)
        Me.N_tan_haitou15.Name = "N_tan_haitou15"
        Me.N_tan_haitou15.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou15.TabIndex = 379
        Me.N_tan_haitou15.Text = "10000000"
        Me.N_tan_haitou15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou14
        '
        Me.N_tan_haitou14.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou14.Location = New System.Drawing.Point(318, 365)
        Me.N_tan_haitou14.Name = "N_tan_haitou14"
        Me.N_tan_haitou14.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou14.TabIndex = 378
        Me.N_tan_haitou14.Text = "10000000"
        Me.N_tan_haitou14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin15
        '
        Me.N_tan_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin15.Location = New System.Drawing.Point(318, 376)
        Me.N_tan_kin15.Name = "N_tan_kin15"
        Me.N_tan_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin15.TabIndex = 377
        Me.N_tan_kin15.Text = "100000"
        Me.N_tan_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin14
        '
        Me.N_tan_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin14.Location = New System.Drawing.Point(318, 353)
        Me.N_tan_kin14.Name = "N_tan_kin14"
        Me.N_tan_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin14.TabIndex = 376
        Me.N_tan_kin14.Text = "100000"
        Me.N_tan_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(968, 342)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(60, 10)
        Me.Label164.TabIndex = 375
        Me.Label164.Text = "10000000"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds13
        '
        Me.N_umatan2_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds13.AutoSize = True
        Me.N_umatan2_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds13.Location = New System.Drawing.Point(926, 330)
        Me.N_umatan2_odds13.Name = "N_umatan2_odds13"
        Me.N_umatan2_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds13.TabIndex = 373
        Me.N_umatan2_odds13.Text = "100.0"
        Me.N_umatan2_odds13.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou13
        '
        Me.N_umatan1_haitou13.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou13.Location = New System.Drawing.Point(860, 342)
        Me.N_umatan1_haitou13.Name = "N_umatan1_haitou13"
        Me.N_umatan1_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou13.TabIndex = 372
        Me.N_umatan1_haitou13.Text = "10000000"
        Me.N_umatan1_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin13
        '
        Me.N_umatan1_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin13.Location = New System.Drawing.Point(860, 330)
        Me.N_umatan1_kin13.Name = "N_umatan1_kin13"
        Me.N_umatan1_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin13.TabIndex = 371
        Me.N_umatan1_kin13.Text = "100000"
        Me.N_umatan1_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds13
        '
        Me.N_umatan1_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds13.AutoSize = True
        Me.N_umatan1_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds13.Location = New System.Drawing.Point(818, 330)
        Me.N_umatan1_odds13.Name = "N_umatan1_odds13"
        Me.N_umatan1_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds13.TabIndex = 370
        Me.N_umatan1_odds13.Text = "100.0"
        Me.N_umatan1_odds13.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou13
        '
        Me.N_umaren_haitou13.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou13.Location = New System.Drawing.Point(752, 342)
        Me.N_umaren_haitou13.Name = "N_umaren_haitou13"
        Me.N_umaren_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou13.TabIndex = 369
        Me.N_umaren_haitou13.Text = "10000000"
        Me.N_umaren_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin13
        '
        Me.N_umaren_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin13.Location = New System.Drawing.Point(752, 330)
        Me.N_umaren_kin13.Name = "N_umaren_kin13"
        Me.N_umaren_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin13.TabIndex = 368
        Me.N_umaren_kin13.Text = "100000"
        Me.N_umaren_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds13
        '
        Me.N_umaren_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds13.AutoSize = True
        Me.N_umaren_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds13.Location = New System.Drawing.Point(710, 330)
        Me.N_umaren_odds13.Name = "N_umaren_odds13"
        Me.N_umaren_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds13.TabIndex = 367
        Me.N_umaren_odds13.Text = "100.0"
        Me.N_umaren_odds13.UseVisualStyleBackColor = True
        '
        'N_wide_haitou13
        '
        Me.N_wide_haitou13.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou13.Location = New System.Drawing.Point(644, 342)
        Me.N_wide_haitou13.Name = "N_wide_haitou13"
        Me.N_wide_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou13.TabIndex = 366
        Me.N_wide_haitou13.Text = "10000000"
        Me.N_wide_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin13
        '
        Me.N_wide_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin13.Location = New System.Drawing.Point(644, 330)
        Me.N_wide_kin13.Name = "N_wide_kin13"
        Me.N_wide_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin13.TabIndex = 365
        Me.N_wide_kin13.Text = "100000"
        Me.N_wide_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds13
        '
        Me.N_wide_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds13.AutoSize = True
        Me.N_wide_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds13.Location = New System.Drawing.Point(602, 330)
        Me.N_wide_odds13.Name = "N_wide_odds13"
        Me.N_wide_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds13.TabIndex = 364
        Me.N_wide_odds13.Text = "100.0"
        Me.N_wide_odds13.UseVisualStyleBackColor = True
        '
        'N_waku_haitou13
        '
        Me.N_waku_haitou13.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou13.Location = New System.Drawing.Point(536, 342)
        Me.N_waku_haitou13.Name = "N_waku_haitou13"
        Me.N_waku_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou13.TabIndex = 363
        Me.N_waku_haitou13.Text = "10000000"
        Me.N_waku_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin13
        '
        Me.N_waku_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin13.Location = New System.Drawing.Point(536, 330)
        Me.N_waku_kin13.Name = "N_waku_kin13"
        Me.N_waku_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin13.TabIndex = 362
        Me.N_waku_kin13.Text = "100000"
        Me.N_waku_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds13
        '
        Me.N_waku_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds13.AutoSize = True
        Me.N_waku_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds13.Location = New System.Drawing.Point(494, 330)
        Me.N_waku_odds13.Name = "N_waku_odds13"
        Me.N_waku_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds13.TabIndex = 361
        Me.N_waku_odds13.Text = "100.0"
        Me.N_waku_odds13.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou13
        '
        Me.N_fuku_haitou13.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou13.Location = New System.Drawing.Point(427, 342)
        Me.N_fuku_haitou13.Name = "N_fuku_haitou13"
        Me.N_fuku_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou13.TabIndex = 360
        Me.N_fuku_haitou13.Text = "10000000"
        Me.N_fuku_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin13
        '
        Me.N_fuku_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin13.Location = New System.Drawing.Point(427, 330)
        Me.N_fuku_kin13.Name = "N_fuku_kin13"
        Me.N_fuku_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin13.TabIndex = 359
        Me.N_fuku_kin13.Text = "100000"
        Me.N_fuku_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds13
        '
        Me.N_fuku_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds13.AutoSize = True
        Me.N_fuku_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds13.Location = New System.Drawing.Point(385, 330)
        Me.N_fuku_odds13.Name = "N_fuku_odds13"
        Me.N_fuku_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds13.TabIndex = 358
        Me.N_fuku_odds13.Text = "100.0"
        Me.N_fuku_odds13.UseVisualStyleBackColor = True
        '
        'N_tan_haitou13
        '
        Me.N_tan_haitou13.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou13.Location = New System.Drawing.Point(318, 342)
        Me.N_tan_haitou13.Name = "N_tan_haitou13"
        Me.N_tan_haitou13.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou13.TabIndex = 357
        Me.N_tan_haitou13.Text = "10000000"
        Me.N_tan_haitou13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin13
        '
        Me.N_tan_kin13.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin13.Location = New System.Drawing.Point(318, 330)
        Me.N_tan_kin13.Name = "N_tan_kin13"
        Me.N_tan_kin13.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin13.TabIndex = 356
        Me.N_tan_kin13.Text = "100000"
        Me.N_tan_kin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds13
        '
        Me.N_tan_odds13.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds13.AutoSize = True
        Me.N_tan_odds13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds13.Location = New System.Drawing.Point(277, 330)
        Me.N_tan_odds13.Name = "N_tan_odds13"
        Me.N_tan_odds13.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds13.TabIndex = 355
        Me.N_tan_odds13.Text = "100.0"
        Me.N_tan_odds13.UseVisualStyleBackColor = True
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(968, 376)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(60, 18)
        Me.TextBox110.TabIndex = 416
        Me.TextBox110.Text = "100000"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(968, 353)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(60, 18)
        Me.TextBox111.TabIndex = 401
        Me.TextBox111.Text = "100000"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(968, 330)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(60, 18)
        Me.TextBox112.TabIndex = 374
        Me.TextBox112.Text = "100000"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin15
        '
        Me.N_waku_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin15.Location = New System.Drawing.Point(536, 376)
        Me.N_waku_kin15.Name = "N_waku_kin15"
        Me.N_waku_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin15.TabIndex = 404
        Me.N_waku_kin15.Text = "100000"
        Me.N_waku_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin14
        '
        Me.N_waku_kin14.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin14.Location = New System.Drawing.Point(536, 353)
        Me.N_waku_kin14.Name = "N_waku_kin14"
        Me.N_waku_kin14.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin14.TabIndex = 389
        Me.N_waku_kin14.Text = "100000"
        Me.N_waku_kin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_kin15
        '
        Me.N_wide_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin15.Location = New System.Drawing.Point(644, 376)
        Me.N_wide_kin15.Name = "N_wide_kin15"
        Me.N_wide_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin15.TabIndex = 407
        Me.N_wide_kin15.Text = "100000"
        Me.N_wide_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin15
        '
        Me.N_umaren_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin15.Location = New System.Drawing.Point(752, 376)
        Me.N_umaren_kin15.Name = "N_umaren_kin15"
        Me.N_umaren_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin15.TabIndex = 410
        Me.N_umaren_kin15.Text = "100000"
        Me.N_umaren_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin15
        '
        Me.N_umatan1_kin15.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin15.Location = New System.Drawing.Point(860, 376)
        Me.N_umatan1_kin15.Name = "N_umatan1_kin15"
        Me.N_umatan1_kin15.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin15.TabIndex = 413
        Me.N_umatan1_kin15.Text = "100000"
        Me.N_umatan1_kin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(968, 319)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 10)
        Me.Label87.TabIndex = 354
        Me.Label87.Text = "10000000"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds12
        '
        Me.N_umatan2_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds12.AutoSize = True
        Me.N_umatan2_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds12.Location = New System.Drawing.Point(926, 307)
        Me.N_umatan2_odds12.Name = "N_umatan2_odds12"
        Me.N_umatan2_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds12.TabIndex = 352
        Me.N_umatan2_odds12.Text = "100.0"
        Me.N_umatan2_odds12.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou12
        '
        Me.N_umatan1_haitou12.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou12.Location = New System.Drawing.Point(860, 319)
        Me.N_umatan1_haitou12.Name = "N_umatan1_haitou12"
        Me.N_umatan1_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou12.TabIndex = 351
        Me.N_umatan1_haitou12.Text = "10000000"
        Me.N_umatan1_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds12
        '
        Me.N_umatan1_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds12.AutoSize = True
        Me.N_umatan1_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds12.Location = New System.Drawing.Point(818, 307)
        Me.N_umatan1_odds12.Name = "N_umatan1_odds12"
        Me.N_umatan1_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds12.TabIndex = 349
        Me.N_umatan1_odds12.Text = "100.0"
        Me.N_umatan1_odds12.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou12
        '
        Me.N_umaren_haitou12.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou12.Location = New System.Drawing.Point(752, 319)
        Me.N_umaren_haitou12.Name = "N_umaren_haitou12"
        Me.N_umaren_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou12.TabIndex = 348
        Me.N_umaren_haitou12.Text = "10000000"
        Me.N_umaren_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds12
        '
        Me.N_umaren_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds12.AutoSize = True
        Me.N_umaren_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds12.Location = New System.Drawing.Point(710, 307)
        Me.N_umaren_odds12.Name = "N_umaren_odds12"
        Me.N_umaren_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds12.TabIndex = 346
        Me.N_umaren_odds12.Text = "100.0"
        Me.N_umaren_odds12.UseVisualStyleBackColor = True
        '
        'N_wide_haitou12
        '
        Me.N_wide_haitou12.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou12.Location = New System.Drawing.Point(644, 319)
        Me.N_wide_haitou12.Name = "N_wide_haitou12"
        Me.N_wide_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou12.TabIndex = 345
        Me.N_wide_haitou12.Text = "10000000"
        Me.N_wide_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds12
        '
        Me.N_wide_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds12.AutoSize = True
        Me.N_wide_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds12.Location = New System.Drawing.Point(602, 307)
        Me.N_wide_odds12.Name = "N_wide_odds12"
        Me.N_wide_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds12.TabIndex = 343
        Me.N_wide_odds12.Text = "100.0"
        Me.N_wide_odds12.UseVisualStyleBackColor = True
        '
        'N_waku_haitou12
        '
        Me.N_waku_haitou12.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou12.Location = New System.Drawing.Point(536, 319)
        Me.N_waku_haitou12.Name = "N_waku_haitou12"
        Me.N_waku_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou12.TabIndex = 342
        Me.N_waku_haitou12.Text = "10000000"
        Me.N_waku_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds12
        '
        Me.N_waku_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds12.AutoSize = True
        Me.N_waku_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds12.Location = New System.Drawing.Point(494, 307)
        Me.N_waku_odds12.Name = "N_waku_odds12"
        Me.N_waku_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds12.TabIndex = 340
        Me.N_waku_odds12.Text = "100.0"
        Me.N_waku_odds12.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(968, 296)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(60, 10)
        Me.Label92.TabIndex = 339
        Me.Label92.Text = "10000000"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds11
        '
        Me.N_umatan2_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds11.AutoSize = True
        Me.N_umatan2_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds11.Location = New System.Drawing.Point(926, 284)
        Me.N_umatan2_odds11.Name = "N_umatan2_odds11"
        Me.N_umatan2_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds11.TabIndex = 337
        Me.N_umatan2_odds11.Text = "100.0"
        Me.N_umatan2_odds11.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou11
        '
        Me.N_umatan1_haitou11.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou11.Location = New System.Drawing.Point(860, 296)
        Me.N_umatan1_haitou11.Name = "N_umatan1_haitou11"
        Me.N_umatan1_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou11.TabIndex = 336
        Me.N_umatan1_haitou11.Text = "10000000"
        Me.N_umatan1_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin11
        '
        Me.N_umatan1_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin11.Location = New System.Drawing.Point(860, 284)
        Me.N_umatan1_kin11.Name = "N_umatan1_kin11"
        Me.N_umatan1_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin11.TabIndex = 335
        Me.N_umatan1_kin11.Text = "100000"
        Me.N_umatan1_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds11
        '
        Me.N_umatan1_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds11.AutoSize = True
        Me.N_umatan1_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds11.Location = New System.Drawing.Point(818, 284)
        Me.N_umatan1_odds11.Name = "N_umatan1_odds11"
        Me.N_umatan1_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds11.TabIndex = 334
        Me.N_umatan1_odds11.Text = "100.0"
        Me.N_umatan1_odds11.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou11
        '
        Me.N_umaren_haitou11.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou11.Location = New System.Drawing.Point(752, 296)
        Me.N_umaren_haitou11.Name = "N_umaren_haitou11"
        Me.N_umaren_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou11.TabIndex = 333
        Me.N_umaren_haitou11.Text = "10000000"
        Me.N_umaren_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin11
        '
        Me.N_umaren_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin11.Location = New System.Drawing.Point(752, 284)
        Me.N_umaren_kin11.Name = "N_umaren_kin11"
        Me.N_umaren_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin11.TabIndex = 332
        Me.N_umaren_kin11.Text = "100000"
        Me.N_umaren_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds11
        '
        Me.N_umaren_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds11.AutoSize = True
        Me.N_umaren_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds11.Location = New System.Drawing.Point(710, 284)
        Me.N_umaren_odds11.Name = "N_umaren_odds11"
        Me.N_umaren_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds11.TabIndex = 331
        Me.N_umaren_odds11.Text = "100.0"
        Me.N_umaren_odds11.UseVisualStyleBackColor = True
        '
        'N_wide_haitou11
        '
        Me.N_wide_haitou11.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou11.Location = New System.Drawing.Point(644, 296)
        Me.N_wide_haitou11.Name = "N_wide_haitou11"
        Me.N_wide_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou11.TabIndex = 330
        Me.N_wide_haitou11.Text = "10000000"
        Me.N_wide_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin11
        '
        Me.N_wide_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin11.Location = New System.Drawing.Point(644, 284)
        Me.N_wide_kin11.Name = "N_wide_kin11"
        Me.N_wide_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin11.TabIndex = 329
        Me.N_wide_kin11.Text = "100000"
        Me.N_wide_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds11
        '
        Me.N_wide_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds11.AutoSize = True
    End Sub

End Class
