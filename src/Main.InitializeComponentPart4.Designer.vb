Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Windowsフォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'N_wide_odds11
        '
        Me.N_wide_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds11.Location = New System.Drawing.Point(602, 284)
        Me.N_wide_odds11.Name = "N_wide_odds11"
        Me.N_wide_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds11.TabIndex = 328
        Me.N_wide_odds11.Text = "100.0"
        Me.N_wide_odds11.UseVisualStyleBackColor = True
        '
        'N_waku_haitou11
        '
        Me.N_waku_haitou11.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou11.Location = New System.Drawing.Point(536, 296)
        Me.N_waku_haitou11.Name = "N_waku_haitou11"
        Me.N_waku_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou11.TabIndex = 327
        Me.N_waku_haitou11.Text = "10000000"
        Me.N_waku_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds11
        '
        Me.N_waku_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds11.AutoSize = True
        Me.N_waku_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds11.Location = New System.Drawing.Point(494, 284)
        Me.N_waku_odds11.Name = "N_waku_odds11"
        Me.N_waku_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds11.TabIndex = 325
        Me.N_waku_odds11.Text = "100.0"
        Me.N_waku_odds11.UseVisualStyleBackColor = True
        '
        'N_fuku_odds12
        '
        Me.N_fuku_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds12.AutoSize = True
        Me.N_fuku_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds12.Location = New System.Drawing.Point(385, 307)
        Me.N_fuku_odds12.Name = "N_fuku_odds12"
        Me.N_fuku_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds12.TabIndex = 324
        Me.N_fuku_odds12.Text = "100.0"
        Me.N_fuku_odds12.UseVisualStyleBackColor = True
        '
        'N_fuku_odds11
        '
        Me.N_fuku_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds11.AutoSize = True
        Me.N_fuku_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds11.Location = New System.Drawing.Point(385, 284)
        Me.N_fuku_odds11.Name = "N_fuku_odds11"
        Me.N_fuku_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds11.TabIndex = 323
        Me.N_fuku_odds11.Text = "100.0"
        Me.N_fuku_odds11.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou12
        '
        Me.N_fuku_haitou12.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou12.Location = New System.Drawing.Point(426, 319)
        Me.N_fuku_haitou12.Name = "N_fuku_haitou12"
        Me.N_fuku_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou12.TabIndex = 322
        Me.N_fuku_haitou12.Text = "10000000"
        Me.N_fuku_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou11
        '
        Me.N_fuku_haitou11.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou11.Location = New System.Drawing.Point(426, 296)
        Me.N_fuku_haitou11.Name = "N_fuku_haitou11"
        Me.N_fuku_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou11.TabIndex = 321
        Me.N_fuku_haitou11.Text = "10000000"
        Me.N_fuku_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin12
        '
        Me.N_fuku_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin12.Location = New System.Drawing.Point(426, 307)
        Me.N_fuku_kin12.Name = "N_fuku_kin12"
        Me.N_fuku_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin12.TabIndex = 320
        Me.N_fuku_kin12.Text = "100000"
        Me.N_fuku_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin11
        '
        Me.N_fuku_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin11.Location = New System.Drawing.Point(426, 284)
        Me.N_fuku_kin11.Name = "N_fuku_kin11"
        Me.N_fuku_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin11.TabIndex = 319
        Me.N_fuku_kin11.Text = "100000"
        Me.N_fuku_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds12
        '
        Me.N_tan_odds12.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds12.AutoSize = True
        Me.N_tan_odds12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds12.Location = New System.Drawing.Point(277, 307)
        Me.N_tan_odds12.Name = "N_tan_odds12"
        Me.N_tan_odds12.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds12.TabIndex = 318
        Me.N_tan_odds12.Text = "100.0"
        Me.N_tan_odds12.UseVisualStyleBackColor = True
        '
        'N_tan_odds11
        '
        Me.N_tan_odds11.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds11.AutoSize = True
        Me.N_tan_odds11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds11.Location = New System.Drawing.Point(277, 284)
        Me.N_tan_odds11.Name = "N_tan_odds11"
        Me.N_tan_odds11.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds11.TabIndex = 317
        Me.N_tan_odds11.Text = "100.0"
        Me.N_tan_odds11.UseVisualStyleBackColor = True
        '
        'N_tan_haitou12
        '
        Me.N_tan_haitou12.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou12.Location = New System.Drawing.Point(318, 319)
        Me.N_tan_haitou12.Name = "N_tan_haitou12"
        Me.N_tan_haitou12.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou12.TabIndex = 316
        Me.N_tan_haitou12.Text = "10000000"
        Me.N_tan_haitou12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou11
        '
        Me.N_tan_haitou11.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou11.Location = New System.Drawing.Point(318, 296)
        Me.N_tan_haitou11.Name = "N_tan_haitou11"
        Me.N_tan_haitou11.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou11.TabIndex = 315
        Me.N_tan_haitou11.Text = "10000000"
        Me.N_tan_haitou11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin12
        '
        Me.N_tan_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin12.Location = New System.Drawing.Point(318, 307)
        Me.N_tan_kin12.Name = "N_tan_kin12"
        Me.N_tan_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin12.TabIndex = 314
        Me.N_tan_kin12.Text = "100000"
        Me.N_tan_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin11
        '
        Me.N_tan_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin11.Location = New System.Drawing.Point(318, 284)
        Me.N_tan_kin11.Name = "N_tan_kin11"
        Me.N_tan_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin11.TabIndex = 313
        Me.N_tan_kin11.Text = "100000"
        Me.N_tan_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(968, 273)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(60, 10)
        Me.Label101.TabIndex = 312
        Me.Label101.Text = "10000000"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds10
        '
        Me.N_umatan2_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds10.AutoSize = True
        Me.N_umatan2_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds10.Location = New System.Drawing.Point(926, 261)
        Me.N_umatan2_odds10.Name = "N_umatan2_odds10"
        Me.N_umatan2_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds10.TabIndex = 310
        Me.N_umatan2_odds10.Text = "100.0"
        Me.N_umatan2_odds10.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou10
        '
        Me.N_umatan1_haitou10.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou10.Location = New System.Drawing.Point(860, 273)
        Me.N_umatan1_haitou10.Name = "N_umatan1_haitou10"
        Me.N_umatan1_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou10.TabIndex = 309
        Me.N_umatan1_haitou10.Text = "10000000"
        Me.N_umatan1_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin10
        '
        Me.N_umatan1_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin10.Location = New System.Drawing.Point(860, 261)
        Me.N_umatan1_kin10.Name = "N_umatan1_kin10"
        Me.N_umatan1_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin10.TabIndex = 308
        Me.N_umatan1_kin10.Text = "100000"
        Me.N_umatan1_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds10
        '
        Me.N_umatan1_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds10.AutoSize = True
        Me.N_umatan1_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds10.Location = New System.Drawing.Point(818, 261)
        Me.N_umatan1_odds10.Name = "N_umatan1_odds10"
        Me.N_umatan1_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds10.TabIndex = 307
        Me.N_umatan1_odds10.Text = "100.0"
        Me.N_umatan1_odds10.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou10
        '
        Me.N_umaren_haitou10.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou10.Location = New System.Drawing.Point(752, 273)
        Me.N_umaren_haitou10.Name = "N_umaren_haitou10"
        Me.N_umaren_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou10.TabIndex = 306
        Me.N_umaren_haitou10.Text = "10000000"
        Me.N_umaren_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin10
        '
        Me.N_umaren_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin10.Location = New System.Drawing.Point(752, 261)
        Me.N_umaren_kin10.Name = "N_umaren_kin10"
        Me.N_umaren_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin10.TabIndex = 305
        Me.N_umaren_kin10.Text = "100000"
        Me.N_umaren_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds10
        '
        Me.N_umaren_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds10.AutoSize = True
        Me.N_umaren_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds10.Location = New System.Drawing.Point(710, 261)
        Me.N_umaren_odds10.Name = "N_umaren_odds10"
        Me.N_umaren_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds10.TabIndex = 304
        Me.N_umaren_odds10.Text = "100.0"
        Me.N_umaren_odds10.UseVisualStyleBackColor = True
        '
        'N_wide_haitou10
        '
        Me.N_wide_haitou10.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou10.Location = New System.Drawing.Point(644, 273)
        Me.N_wide_haitou10.Name = "N_wide_haitou10"
        Me.N_wide_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou10.TabIndex = 303
        Me.N_wide_haitou10.Text = "10000000"
        Me.N_wide_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin10
        '
        Me.N_wide_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin10.Location = New System.Drawing.Point(644, 261)
        Me.N_wide_kin10.Name = "N_wide_kin10"
        Me.N_wide_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin10.TabIndex = 302
        Me.N_wide_kin10.Text = "100000"
        Me.N_wide_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds10
        '
        Me.N_wide_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds10.AutoSize = True
        Me.N_wide_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds10.Location = New System.Drawing.Point(602, 261)
        Me.N_wide_odds10.Name = "N_wide_odds10"
        Me.N_wide_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds10.TabIndex = 301
        Me.N_wide_odds10.Text = "100.0"
        Me.N_wide_odds10.UseVisualStyleBackColor = True
        '
        'N_waku_haitou10
        '
        Me.N_waku_haitou10.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou10.Location = New System.Drawing.Point(536, 273)
        Me.N_waku_haitou10.Name = "N_waku_haitou10"
        Me.N_waku_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou10.TabIndex = 300
        Me.N_waku_haitou10.Text = "10000000"
        Me.N_waku_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin10
        '
        Me.N_waku_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin10.Location = New System.Drawing.Point(536, 261)
        Me.N_waku_kin10.Name = "N_waku_kin10"
        Me.N_waku_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin10.TabIndex = 299
        Me.N_waku_kin10.Text = "100000"
        Me.N_waku_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds10
        '
        Me.N_waku_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds10.AutoSize = True
        Me.N_waku_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds10.Location = New System.Drawing.Point(494, 261)
        Me.N_waku_odds10.Name = "N_waku_odds10"
        Me.N_waku_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds10.TabIndex = 298
        Me.N_waku_odds10.Text = "100.0"
        Me.N_waku_odds10.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou10
        '
        Me.N_fuku_haitou10.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou10.Location = New System.Drawing.Point(427, 273)
        Me.N_fuku_haitou10.Name = "N_fuku_haitou10"
        Me.N_fuku_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou10.TabIndex = 297
        Me.N_fuku_haitou10.Text = "10000000"
        Me.N_fuku_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin10
        '
        Me.N_fuku_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin10.Location = New System.Drawing.Point(427, 261)
        Me.N_fuku_kin10.Name = "N_fuku_kin10"
        Me.N_fuku_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin10.TabIndex = 296
        Me.N_fuku_kin10.Text = "100000"
        Me.N_fuku_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds10
        '
        Me.N_fuku_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds10.AutoSize = True
        Me.N_fuku_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds10.Location = New System.Drawing.Point(385, 261)
        Me.N_fuku_odds10.Name = "N_fuku_odds10"
        Me.N_fuku_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds10.TabIndex = 295
        Me.N_fuku_odds10.Text = "100.0"
        Me.N_fuku_odds10.UseVisualStyleBackColor = True
        '
        'N_tan_haitou10
        '
        Me.N_tan_haitou10.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou10.Location = New System.Drawing.Point(318, 273)
        Me.N_tan_haitou10.Name = "N_tan_haitou10"
        Me.N_tan_haitou10.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou10.TabIndex = 294
        Me.N_tan_haitou10.Text = "10000000"
        Me.N_tan_haitou10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin10
        '
        Me.N_tan_kin10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin10.Location = New System.Drawing.Point(318, 261)
        Me.N_tan_kin10.Name = "N_tan_kin10"
        Me.N_tan_kin10.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin10.TabIndex = 293
        Me.N_tan_kin10.Text = "100000"
        Me.N_tan_kin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds10
        '
        Me.N_tan_odds10.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds10.AutoSize = True
        Me.N_tan_odds10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds10.Location = New System.Drawing.Point(277, 261)
        Me.N_tan_odds10.Name = "N_tan_odds10"
        Me.N_tan_odds10.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds10.TabIndex = 292
        Me.N_tan_odds10.Text = "100.0"
        Me.N_tan_odds10.UseVisualStyleBackColor = True
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(968, 307)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(60, 18)
        Me.TextBox47.TabIndex = 353
        Me.TextBox47.Text = "100000"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(968, 284)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(60, 18)
        Me.TextBox48.TabIndex = 338
        Me.TextBox48.Text = "100000"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(968, 261)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(60, 18)
        Me.TextBox49.TabIndex = 311
        Me.TextBox49.Text = "100000"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin12
        '
        Me.N_waku_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin12.Location = New System.Drawing.Point(536, 307)
        Me.N_waku_kin12.Name = "N_waku_kin12"
        Me.N_waku_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin12.TabIndex = 341
        Me.N_waku_kin12.Text = "100000"
        Me.N_waku_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin11
        '
        Me.N_waku_kin11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin11.Location = New System.Drawing.Point(536, 284)
        Me.N_waku_kin11.Name = "N_waku_kin11"
        Me.N_waku_kin11.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin11.TabIndex = 326
        Me.N_waku_kin11.Text = "100000"
        Me.N_waku_kin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_kin12
        '
        Me.N_wide_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin12.Location = New System.Drawing.Point(644, 307)
        Me.N_wide_kin12.Name = "N_wide_kin12"
        Me.N_wide_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin12.TabIndex = 344
        Me.N_wide_kin12.Text = "100000"
        Me.N_wide_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin12
        '
        Me.N_umaren_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin12.Location = New System.Drawing.Point(752, 307)
        Me.N_umaren_kin12.Name = "N_umaren_kin12"
        Me.N_umaren_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin12.TabIndex = 347
        Me.N_umaren_kin12.Text = "100000"
        Me.N_umaren_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin12
        '
        Me.N_umatan1_kin12.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin12.Location = New System.Drawing.Point(860, 307)
        Me.N_umatan1_kin12.Name = "N_umatan1_kin12"
        Me.N_umatan1_kin12.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin12.TabIndex = 350
        Me.N_umatan1_kin12.Text = "100000"
        Me.N_umatan1_kin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(968, 250)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(60, 10)
        Me.Label108.TabIndex = 291
        Me.Label108.Text = "10000000"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds09
        '
        Me.N_umatan2_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds09.AutoSize = True
        Me.N_umatan2_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds09.Location = New System.Drawing.Point(926, 238)
        Me.N_umatan2_odds09.Name = "N_umatan2_odds09"
        Me.N_umatan2_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds09.TabIndex = 289
        Me.N_umatan2_odds09.Text = "100.0"
        Me.N_umatan2_odds09.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou09
        '
        Me.N_umatan1_haitou09.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou09.Location = New System.Drawing.Point(860, 250)
        Me.N_umatan1_haitou09.Name = "N_umatan1_haitou09"
        Me.N_umatan1_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou09.TabIndex = 288
        Me.N_umatan1_haitou09.Text = "10000000"
        Me.N_umatan1_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds09
        '
        Me.N_umatan1_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds09.AutoSize = True
        Me.N_umatan1_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds09.Location = New System.Drawing.Point(818, 238)
        Me.N_umatan1_odds09.Name = "N_umatan1_odds09"
        Me.N_umatan1_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds09.TabIndex = 286
        Me.N_umatan1_odds09.Text = "100.0"
        Me.N_umatan1_odds09.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou09
        '
        Me.N_umaren_haitou09.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou09.Location = New System.Drawing.Point(752, 250)
        Me.N_umaren_haitou09.Name = "N_umaren_haitou09"
        Me.N_umaren_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou09.TabIndex = 285
        Me.N_umaren_haitou09.Text = "10000000"
        Me.N_umaren_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds09
        '
        Me.N_umaren_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds09.AutoSize = True
        Me.N_umaren_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds09.Location = New System.Drawing.Point(710, 238)
        Me.N_umaren_odds09.Name = "N_umaren_odds09"
        Me.N_umaren_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds09.TabIndex = 283
        Me.N_umaren_odds09.Text = "100.0"
        Me.N_umaren_odds09.UseVisualStyleBackColor = True
        '
        'N_wide_haitou09
        '
        Me.N_wide_haitou09.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou09.Location = New System.Drawing.Point(644, 250)
        Me.N_wide_haitou09.Name = "N_wide_haitou09"
        Me.N_wide_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou09.TabIndex = 282
        Me.N_wide_haitou09.Text = "10000000"
        Me.N_wide_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds09
        '
        Me.N_wide_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds09.AutoSize = True
        Me.N_wide_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds09.Location = New System.Drawing.Point(602, 239)
        Me.N_wide_odds09.Name = "N_wide_odds09"
        Me.N_wide_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds09.TabIndex = 280
        Me.N_wide_odds09.Text = "100.0"
        Me.N_wide_odds09.UseVisualStyleBackColor = True
        '
        'N_waku_haitou09
        '
        Me.N_waku_haitou09.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou09.Location = New System.Drawing.Point(536, 250)
        Me.N_waku_haitou09.Name = "N_waku_haitou09"
        Me.N_waku_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou09.TabIndex = 279
        Me.N_waku_haitou09.Text = "10000000"
        Me.N_waku_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds09
        '
        Me.N_waku_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds09.AutoSize = True
        Me.N_waku_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds09.Location = New System.Drawing.Point(494, 238)
        Me.N_waku_odds09.Name = "N_waku_odds09"
        Me.N_waku_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds09.TabIndex = 277
        Me.N_waku_odds09.Text = "100.0"
        Me.N_waku_odds09.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(968, 227)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(60, 10)
        Me.Label113.TabIndex = 276
        Me.Label113.Text = "10000000"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds08
        '
        Me.N_umatan2_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds08.AutoSize = True
        Me.N_umatan2_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds08.Location = New System.Drawing.Point(926, 216)
        Me.N_umatan2_odds08.Name = "N_umatan2_odds08"
        Me.N_umatan2_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds08.TabIndex = 274
        Me.N_umatan2_odds08.Text = "100.0"
        Me.N_umatan2_odds08.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou08
        '
        Me.N_umatan1_haitou08.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou08.Location = New System.Drawing.Point(860, 227)
        Me.N_umatan1_haitou08.Name = "N_umatan1_haitou08"
        Me.N_umatan1_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou08.TabIndex = 273
        Me.N_umatan1_haitou08.Text = "10000000"
        Me.N_umatan1_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin08
        '
        Me.N_umatan1_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin08.Location = New System.Drawing.Point(860, 215)
        Me.N_umatan1_kin08.Name = "N_umatan1_kin08"
        Me.N_umatan1_kin08.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin08.TabIndex = 272
        Me.N_umatan1_kin08.Text = "100000"
        Me.N_umatan1_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds08
        '
        Me.N_umatan1_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds08.AutoSize = True
        Me.N_umatan1_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds08.Location = New System.Drawing.Point(818, 216)
        Me.N_umatan1_odds08.Name = "N_umatan1_odds08"
        Me.N_umatan1_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds08.TabIndex = 271
        Me.N_umatan1_odds08.Text = "100.0"
        Me.N_umatan1_odds08.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou08
        '
        Me.N_umaren_haitou08.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou08.Location = New System.Drawing.Point(752, 227)
        Me.N_umaren_haitou08.Name = "N_umaren_haitou08"
        Me.N_umaren_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou08.TabIndex = 270
        Me.N_umaren_haitou08.Text = "10000000"
        Me.N_umaren_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin08
        '
        Me.N_umaren_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin08.Location = New System.Drawing.Point(752, 215)
        Me.N_umaren_kin08.Name = "N_umaren_kin08"
        Me.N_umaren_kin08.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin08.TabIndex = 269
        Me.N_umaren_kin08.Text = "100000"
        Me.N_umaren_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds08
        '
        Me.N_umaren_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds08.AutoSize = True
        Me.N_umaren_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds08.Location = New System.Drawing.Point(710, 216)
        Me.N_umaren_odds08.Name = "N_umaren_odds08"
        Me.N_umaren_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds08.TabIndex = 268
        Me.N_umaren_odds08.Text = "100.0"
        Me.N_umaren_odds08.UseVisualStyleBackColor = True
        '
        'N_wide_haitou08
        '
        Me.N_wide_haitou08.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou08.Location = New System.Drawing.Point(644, 227)
        Me.N_wide_haitou08.Name = "N_wide_haitou08"
        Me.N_wide_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou08.TabIndex = 267
        Me.N_wide_haitou08.Text = "10000000"
        Me.N_wide_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin08
        '
        Me.N_wide_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin08.Location = New System.Drawing.Point(644, 215)
        Me.N_wide_kin08.Name = "N_wide_kin08"
        Me.N_wide_kin08.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin08.TabIndex = 266
        Me.N_wide_kin08.Text = "100000"
        Me.N_wide_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds08
        '
        Me.N_wide_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds08.AutoSize = True
        Me.N_wide_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds08.Location = New System.Drawing.Point(602, 216)
        Me.N_wide_odds08.Name = "N_wide_odds08"
        Me.N_wide_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds08.TabIndex = 265
        Me.N_wide_odds08.Text = "100.0"
        Me.N_wide_odds08.UseVisualStyleBackColor = True
        '
        'N_waku_haitou08
        '
        Me.N_waku_haitou08.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou08.Location = New System.Drawing.Point(536, 227)
        Me.N_waku_haitou08.Name = "N_waku_haitou08"
        Me.N_waku_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou08.TabIndex = 264
        Me.N_waku_haitou08.Text = "10000000"
        Me.N_waku_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds08
        '
        Me.N_waku_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds08.AutoSize = True
        Me.N_waku_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds08.Location = New System.Drawing.Point(494, 216)
        Me.N_waku_odds08.Name = "N_waku_odds08"
        Me.N_waku_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds08.TabIndex = 262
        Me.N_waku_odds08.Text = "100.0"
        Me.N_waku_odds08.UseVisualStyleBackColor = True
        '
        'N_fuku_odds09
        '
        Me.N_fuku_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds09.AutoSize = True
        Me.N_fuku_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds09.Location = New System.Drawing.Point(385, 238)
        Me.N_fuku_odds09.Name = "N_fuku_odds09"
        Me.N_fuku_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds09.TabIndex = 261
        Me.N_fuku_odds09.Text = "100.0"
        Me.N_fuku_odds09.UseVisualStyleBackColor = True
        '
        'N_fuku_odds08
        '
        Me.N_fuku_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds08.AutoSize = True
        Me.N_fuku_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds08.Location = New System.Drawing.Point(385, 215)
        Me.N_fuku_odds08.Name = "N_fuku_odds08"
        Me.N_fuku_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds08.TabIndex = 260
        Me.N_fuku_odds08.Text = "100.0"
        Me.N_fuku_odds08.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou09
        '
        Me.N_fuku_haitou09.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou09.Location = New System.Drawing.Point(426, 250)
        Me.N_fuku_haitou09.Name = "N_fuku_haitou09"
        Me.N_fuku_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou09.TabIndex = 259
        Me.N_fuku_haitou09.Text = "10000000"
        Me.N_fuku_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou08
        '
        Me.N_fuku_haitou08.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou08.Location = New System.Drawing.Point(426, 227)
        Me.N_fuku_haitou08.Name = "N_fuku_haitou08"
        Me.N_fuku_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou08.TabIndex = 258
        Me.N_fuku_haitou08.Text = "10000000"
        Me.N_fuku_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin09
        '
        Me.N_fuku_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin09.Location = New System.Drawing.Point(426, 238)
        Me.N_fuku_kin09.Name = "N_fuku_kin09"
        Me.N_fuku_kin09.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin09.TabIndex = 257
        Me.N_fuku_kin09.Text = "100000"
        Me.N_fuku_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin08
        '
        Me.N_fuku_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin08.Location = New System.Drawing.Point(426, 215)
        Me.N_fuku_kin08.Name = "N_fuku_kin08"
        Me.N_fuku_kin08.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin08.TabIndex = 256
        Me.N_fuku_kin08.Text = "100000"
        Me.N_fuku_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds09
        '
        Me.N_tan_odds09.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds09.AutoSize = True
        Me.N_tan_odds09.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds09.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds09.Location = New System.Drawing.Point(277, 238)
        Me.N_tan_odds09.Name = "N_tan_odds09"
        Me.N_tan_odds09.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds09.TabIndex = 255
        Me.N_tan_odds09.Text = "100.0"
        Me.N_tan_odds09.UseVisualStyleBackColor = True
        '
        'N_tan_odds08
        '
        Me.N_tan_odds08.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds08.AutoSize = True
        Me.N_tan_odds08.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds08.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds08.Location = New System.Drawing.Point(277, 215)
        Me.N_tan_odds08.Name = "N_tan_odds08"
        Me.N_tan_odds08.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds08.TabIndex = 254
        Me.N_tan_odds08.Text = "100.0"
        Me.N_tan_odds08.UseVisualStyleBackColor = True
        '
        'N_tan_haitou09
        '
        Me.N_tan_haitou09.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou09.Location = New System.Drawing.Point(318, 250)
        Me.N_tan_haitou09.Name = "N_tan_haitou09"
        Me.N_tan_haitou09.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou09.TabIndex = 253
        Me.N_tan_haitou09.Text = "10000000"
        Me.N_tan_haitou09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou08
        '
        Me.N_tan_haitou08.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou08.Location = New System.Drawing.Point(318, 227)
        Me.N_tan_haitou08.Name = "N_tan_haitou08"
        Me.N_tan_haitou08.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou08.TabIndex = 252
        Me.N_tan_haitou08.Text = "10000000"
        Me.N_tan_haitou08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin09
        '
        Me.N_tan_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin09.Location = New System.Drawing.Point(318, 238)
        Me.N_tan_kin09.Name = "N_tan_kin09"
        Me.N_tan_kin09.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin09.TabIndex = 251
        Me.N_tan_kin09.Text = "100000"
        Me.N_tan_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin08
        '
        Me.N_tan_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin08.Location = New System.Drawing.Point(318, 215)
        Me.N_tan_kin08.Name = "N_tan_kin08"
        Me.N_tan_kin08.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin08.TabIndex = 250
        Me.N_tan_kin08.Text = "100000"
        Me.N_tan_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(968, 204)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(60, 10)
        Me.Label122.TabIndex = 249
        Me.Label122.Text = "10000000"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds07
        '
        Me.N_umatan2_odds07.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds07.AutoSize = True
        Me.N_umatan2_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds07.Location = New System.Drawing.Point(926, 192)
        Me.N_umatan2_odds07.Name = "N_umatan2_odds07"
        Me.N_umatan2_odds07.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds07.TabIndex = 247
        Me.N_umatan2_odds07.Text = "100.0"
        Me.N_umatan2_odds07.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou07
        '
        Me.N_umatan1_haitou07.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou07.Location = New System.Drawing.Point(860, 204)
        Me.N_umatan1_haitou07.Name = "N_umatan1_haitou07"
        Me.N_umatan1_haitou07.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou07.TabIndex = 246
        Me.N_umatan1_haitou07.Text = "10000000"
        Me.N_umatan1_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin07
        '
        Me.N_umatan1_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin07.Location = New System.Drawing.Point(860, 192)
        Me.N_umatan1_kin07.Name = "N_umatan1_kin07"
        Me.N_umatan1_kin07.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin07.TabIndex = 245
        Me.N_umatan1_kin07.Text = "100000"
        Me.N_umatan1_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds07
        '
        Me.N_umatan1_odds07.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds07.AutoSize = True
        Me.N_umatan1_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds07.Location = New System.Drawing.Point(818, 192)
        Me.N_umatan1_odds07.Name = "N_umatan1_odds07"

    End Sub

#End Region

End Class
