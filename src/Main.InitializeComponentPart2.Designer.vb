Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'N_Tab
        '
        Me.N_Tab.Controls.Add(Me.N_wide_kin04)
        Me.N_Tab.Controls.Add(Me.N_wide_odds04)
        Me.N_Tab.Controls.Add(Me.N_waku_haitou04)
        Me.N_Tab.Controls.Add(Me.N_waku_kin04)
        Me.N_Tab.Controls.Add(Me.N_waku_odds04)
        Me.N_Tab.Controls.Add(Me.N_fuku_haitou04)
        Me.N_Tab.Controls.Add(Me.N_fuku_kin04)
        Me.N_Tab.Controls.Add(Me.N_fuku_odds04)
        Me.N_Tab.Controls.Add(Me.N_tan_haitou04)
        Me.N_Tab.Controls.Add(Me.N_tan_kin04)
        Me.N_Tab.Controls.Add(Me.N_tan_odds04)
        Me.N_Tab.Controls.Add(Me.TextBox26)
        Me.N_Tab.Controls.Add(Me.TextBox27)
        Me.N_Tab.Controls.Add(Me.TextBox28)
        Me.N_Tab.Controls.Add(Me.N_waku_kin06)
        Me.N_Tab.Controls.Add(Me.N_waku_kin05)
        Me.N_Tab.Controls.Add(Me.N_wide_kin06)
        Me.N_Tab.Controls.Add(Me.N_umaren_kin06)
        Me.N_Tab.Controls.Add(Me.N_umatan1_kin06)
        Me.N_Tab.Controls.Add(Me.Label57)
        Me.N_Tab.Controls.Add(Me.N_umatan2_odds03)
        Me.N_Tab.Controls.Add(Me.N_umatan1_haitou03)
        Me.N_Tab.Controls.Add(Me.N_umatan1_odds03)
        Me.N_Tab.Controls.Add(Me.N_umaren_haitou03)
        Me.N_Tab.Controls.Add(Me.N_umaren_odds03)
        Me.N_Tab.Controls.Add(Me.N_wide_haitou03)
        Me.N_Tab.Controls.Add(Me.N_wide_odds03)
        Me.N_Tab.Controls.Add(Me.N_waku_haitou03)
        Me.N_Tab.Controls.Add(Me.N_waku_odds03)
        Me.N_Tab.Controls.Add(Me.Label56)
        Me.N_Tab.Controls.Add(Me.N_umatan2_odds02)
        Me.N_Tab.Controls.Add(Me.N_umatan1_haitou02)
        Me.N_Tab.Controls.Add(Me.N_umatan1_kin02)
        Me.N_Tab.Controls.Add(Me.N_umatan1_odds02)
        Me.N_Tab.Controls.Add(Me.N_umaren_haitou02)
        Me.N_Tab.Controls.Add(Me.N_umaren_kin02)
        Me.N_Tab.Controls.Add(Me.N_umaren_odds02)
        Me.N_Tab.Controls.Add(Me.N_wide_haitou02)
        Me.N_Tab.Controls.Add(Me.N_wide_kin02)
        Me.N_Tab.Controls.Add(Me.N_wide_odds02)
        Me.N_Tab.Controls.Add(Me.N_waku_haitou02)
        Me.N_Tab.Controls.Add(Me.N_waku_odds02)
        Me.N_Tab.Controls.Add(Me.N_fuku_odds03)
        Me.N_Tab.Controls.Add(Me.N_fuku_odds02)
        Me.N_Tab.Controls.Add(Me.N_fuku_haitou03)
        Me.N_Tab.Controls.Add(Me.N_fuku_haitou02)
        Me.N_Tab.Controls.Add(Me.N_fuku_kin03)
        Me.N_Tab.Controls.Add(Me.N_fuku_kin02)
        Me.N_Tab.Controls.Add(Me.N_tan_odds03)
        Me.N_Tab.Controls.Add(Me.N_tan_odds02)
        Me.N_Tab.Controls.Add(Me.N_tan_haitou03)
        Me.N_Tab.Controls.Add(Me.N_tan_haitou02)
        Me.N_Tab.Controls.Add(Me.N_jiku18)
        Me.N_Tab.Controls.Add(Me.N_jiku17)
        Me.N_Tab.Controls.Add(Me.N_jiku16)
        Me.N_Tab.Controls.Add(Me.N_jiku15)
        Me.N_Tab.Controls.Add(Me.N_jiku14)
        Me.N_Tab.Controls.Add(Me.N_jiku13)
        Me.N_Tab.Controls.Add(Me.N_jiku12)
        Me.N_Tab.Controls.Add(Me.N_jiku11)
        Me.N_Tab.Controls.Add(Me.N_jiku10)
        Me.N_Tab.Controls.Add(Me.N_jiku09)
        Me.N_Tab.Controls.Add(Me.N_jiku08)
        Me.N_Tab.Controls.Add(Me.N_jiku07)
        Me.N_Tab.Controls.Add(Me.N_jiku06)
        Me.N_Tab.Controls.Add(Me.N_jiku05)
        Me.N_Tab.Controls.Add(Me.N_jiku04)
        Me.N_Tab.Controls.Add(Me.N_kisyu18)
        Me.N_Tab.Controls.Add(Me.N_kisyu17)
        Me.N_Tab.Controls.Add(Me.N_kisyu16)
        Me.N_Tab.Controls.Add(Me.N_kisyu15)
        Me.N_Tab.Controls.Add(Me.N_kisyu14)
        Me.N_Tab.Controls.Add(Me.N_kisyu13)
        Me.N_Tab.Controls.Add(Me.N_kisyu12)
        Me.N_Tab.Controls.Add(Me.N_kisyu11)
        Me.N_Tab.Controls.Add(Me.N_kisyu10)
        Me.N_Tab.Controls.Add(Me.N_kisyu09)
        Me.N_Tab.Controls.Add(Me.N_kisyu08)
        Me.N_Tab.Controls.Add(Me.N_kisyu07)
        Me.N_Tab.Controls.Add(Me.N_kisyu06)
        Me.N_Tab.Controls.Add(Me.N_kisyu05)
        Me.N_Tab.Controls.Add(Me.N_kisyu04)
        Me.N_Tab.Controls.Add(Me.N_kisyu03)
        Me.N_Tab.Controls.Add(Me.N_kisyu02)
        Me.N_Tab.Controls.Add(Me.N_uma_name18)
        Me.N_Tab.Controls.Add(Me.N_uma_name17)
        Me.N_Tab.Controls.Add(Me.N_uma_name16)
        Me.N_Tab.Controls.Add(Me.N_uma_name15)
        Me.N_Tab.Controls.Add(Me.N_uma_name14)
        Me.N_Tab.Controls.Add(Me.N_uma_name13)
        Me.N_Tab.Controls.Add(Me.N_uma_name12)
        Me.N_Tab.Controls.Add(Me.N_uma_name11)
        Me.N_Tab.Controls.Add(Me.N_uma_name10)
        Me.N_Tab.Controls.Add(Me.N_uma_name09)
        Me.N_Tab.Controls.Add(Me.N_uma_name08)
        Me.N_Tab.Controls.Add(Me.N_uma_name07)
        Me.N_Tab.Controls.Add(Me.N_uma_name06)
        Me.N_Tab.Controls.Add(Me.N_uma_name05)
        Me.N_Tab.Controls.Add(Me.N_uma_name04)
        Me.N_Tab.Controls.Add(Me.N_uma_name03)
        Me.N_Tab.Controls.Add(Me.N_uma_name02)
        Me.N_Tab.Controls.Add(Me.N_umaban18)
        Me.N_Tab.Controls.Add(Me.N_umaban17)
        Me.N_Tab.Controls.Add(Me.N_umaban16)
        Me.N_Tab.Controls.Add(Me.N_umaban15)
        Me.N_Tab.Controls.Add(Me.N_umaban14)
        Me.N_Tab.Controls.Add(Me.N_umaban13)
        Me.N_Tab.Controls.Add(Me.N_umaban12)
        Me.N_Tab.Controls.Add(Me.N_umaban11)
        Me.N_Tab.Controls.Add(Me.N_umaban10)
        Me.N_Tab.Controls.Add(Me.N_umaban09)
        Me.N_Tab.Controls.Add(Me.N_umaban08)
        Me.N_Tab.Controls.Add(Me.N_umaban07)
        Me.N_Tab.Controls.Add(Me.N_umaban06)
        Me.N_Tab.Controls.Add(Me.N_umaban05)
        Me.N_Tab.Controls.Add(Me.N_umaban04)
        Me.N_Tab.Controls.Add(Me.N_umaban03)
        Me.N_Tab.Controls.Add(Me.N_umaban02)
        Me.N_Tab.Controls.Add(Me.N_jiku03)
        Me.N_Tab.Controls.Add(Me.N_jiku02)
        Me.N_Tab.Controls.Add(Me.N_tan_kin03)
        Me.N_Tab.Controls.Add(Me.N_tan_kin02)
        Me.N_Tab.Controls.Add(Me.N_waku18)
        Me.N_Tab.Controls.Add(Me.N_waku17)
        Me.N_Tab.Controls.Add(Me.N_waku16)
        Me.N_Tab.Controls.Add(Me.N_waku15)
        Me.N_Tab.Controls.Add(Me.N_waku14)
        Me.N_Tab.Controls.Add(Me.N_waku13)
        Me.N_Tab.Controls.Add(Me.N_waku12)
        Me.N_Tab.Controls.Add(Me.N_waku11)
        Me.N_Tab.Controls.Add(Me.N_waku10)
        Me.N_Tab.Controls.Add(Me.N_waku09)
        Me.N_Tab.Controls.Add(Me.N_waku08)
        Me.N_Tab.Controls.Add(Me.N_waku07)
        Me.N_Tab.Controls.Add(Me.N_waku06)
        Me.N_Tab.Controls.Add(Me.N_waku05)
        Me.N_Tab.Controls.Add(Me.N_waku04)
        Me.N_Tab.Controls.Add(Me.N_waku03)
        Me.N_Tab.Controls.Add(Me.N_waku02)
        Me.N_Tab.Controls.Add(Me.N_umatan2_haitou01)
        Me.N_Tab.Controls.Add(Me.N_umatan2_odds01)
        Me.N_Tab.Controls.Add(Me.N_umatan1_haitou01)
        Me.N_Tab.Controls.Add(Me.N_umatan1_kin01)
        Me.N_Tab.Controls.Add(Me.N_umatan1_odds01)
        Me.N_Tab.Controls.Add(Me.N_umaren_haitou01)
        Me.N_Tab.Controls.Add(Me.N_umaren_kin01)
        Me.N_Tab.Controls.Add(Me.N_umaren_odds01)
        Me.N_Tab.Controls.Add(Me.N_wide_haitou01)
        Me.N_Tab.Controls.Add(Me.N_wide_kin01)
        Me.N_Tab.Controls.Add(Me.N_wide_odds01)
        Me.N_Tab.Controls.Add(Me.N_waku_haitou01)
        Me.N_Tab.Controls.Add(Me.N_waku_kin01)
        Me.N_Tab.Controls.Add(Me.N_waku_odds01)
        Me.N_Tab.Controls.Add(Me.N_fuku_haitou01)
        Me.N_Tab.Controls.Add(Me.N_fuku_kin01)
        Me.N_Tab.Controls.Add(Me.N_fuku_odds01)
        Me.N_Tab.Controls.Add(Me.N_tan_haitou01)
        Me.N_Tab.Controls.Add(Me.N_tan_kin01)
        Me.N_Tab.Controls.Add(Me.N_tan_odds01)
        Me.N_Tab.Controls.Add(Me.N_jiku01)
        Me.N_Tab.Controls.Add(Me.N_kisyu01)
        Me.N_Tab.Controls.Add(Me.N_umaban01)
        Me.N_Tab.Controls.Add(Me.N_waku01)
        Me.N_Tab.Controls.Add(Me.N_uma_name01)
        Me.N_Tab.Controls.Add(Me.N_btn_odds_update)
        Me.N_Tab.Controls.Add(Me.N_RaceNo)
        Me.N_Tab.Controls.Add(Me.N_kaisai)
        Me.N_Tab.Controls.Add(Me.TextBox8)
        Me.N_Tab.Controls.Add(Me.TextBox3)
        Me.N_Tab.Controls.Add(Me.N_umatan2_kin01)
        Me.N_Tab.Controls.Add(Me.N_waku_kin03)
        Me.N_Tab.Controls.Add(Me.N_waku_kin02)
        Me.N_Tab.Controls.Add(Me.N_wide_kin03)
        Me.N_Tab.Controls.Add(Me.N_umaren_kin03)
        Me.N_Tab.Controls.Add(Me.N_umatan1_kin03)
        Me.N_Tab.Location = New System.Drawing.Point(4, 22)
        Me.N_Tab.Name = "N_Tab"
        Me.N_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.N_Tab.Size = New System.Drawing.Size(1035, 475)
        Me.N_Tab.TabIndex = 6
        Me.N_Tab.Text = "流し馬券"
        Me.N_Tab.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(968, 457)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(60, 10)
        Me.Label129.TabIndex = 480
        Me.Label129.Text = "10000000"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds18
        '
        Me.N_umatan2_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds18.AutoSize = True
        Me.N_umatan2_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds18.Location = New System.Drawing.Point(926, 445)
        Me.N_umatan2_odds18.Name = "N_umatan2_odds18"
        Me.N_umatan2_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds18.TabIndex = 478
        Me.N_umatan2_odds18.Text = "100.0"
        Me.N_umatan2_odds18.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou18
        '
        Me.N_umatan1_haitou18.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou18.Location = New System.Drawing.Point(860, 457)
        Me.N_umatan1_haitou18.Name = "N_umatan1_haitou18"
        Me.N_umatan1_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou18.TabIndex = 477
        Me.N_umatan1_haitou18.Text = "10000000"
        Me.N_umatan1_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds18
        '
        Me.N_umatan1_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds18.AutoSize = True
        Me.N_umatan1_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds18.Location = New System.Drawing.Point(818, 445)
        Me.N_umatan1_odds18.Name = "N_umatan1_odds18"
        Me.N_umatan1_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds18.TabIndex = 475
        Me.N_umatan1_odds18.Text = "100.0"
        Me.N_umatan1_odds18.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou18
        '
        Me.N_umaren_haitou18.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou18.Location = New System.Drawing.Point(752, 457)
        Me.N_umaren_haitou18.Name = "N_umaren_haitou18"
        Me.N_umaren_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou18.TabIndex = 474
        Me.N_umaren_haitou18.Text = "10000000"
        Me.N_umaren_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds18
        '
        Me.N_umaren_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds18.AutoSize = True
        Me.N_umaren_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds18.Location = New System.Drawing.Point(710, 445)
        Me.N_umaren_odds18.Name = "N_umaren_odds18"
        Me.N_umaren_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds18.TabIndex = 472
        Me.N_umaren_odds18.Text = "100.0"
        Me.N_umaren_odds18.UseVisualStyleBackColor = True
        '
        'N_wide_haitou18
        '
        Me.N_wide_haitou18.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou18.Location = New System.Drawing.Point(644, 457)
        Me.N_wide_haitou18.Name = "N_wide_haitou18"
        Me.N_wide_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou18.TabIndex = 471
        Me.N_wide_haitou18.Text = "10000000"
        Me.N_wide_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds18
        '
        Me.N_wide_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds18.AutoSize = True
        Me.N_wide_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds18.Location = New System.Drawing.Point(602, 445)
        Me.N_wide_odds18.Name = "N_wide_odds18"
        Me.N_wide_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds18.TabIndex = 469
        Me.N_wide_odds18.Text = "100.0"
        Me.N_wide_odds18.UseVisualStyleBackColor = True
        '
        'N_waku_haitou18
        '
        Me.N_waku_haitou18.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou18.Location = New System.Drawing.Point(536, 457)
        Me.N_waku_haitou18.Name = "N_waku_haitou18"
        Me.N_waku_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou18.TabIndex = 468
        Me.N_waku_haitou18.Text = "10000000"
        Me.N_waku_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds18
        '
        Me.N_waku_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds18.AutoSize = True
        Me.N_waku_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds18.Location = New System.Drawing.Point(494, 445)
        Me.N_waku_odds18.Name = "N_waku_odds18"
        Me.N_waku_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds18.TabIndex = 466
        Me.N_waku_odds18.Text = "100.0"
        Me.N_waku_odds18.UseVisualStyleBackColor = True
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(968, 434)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(60, 10)
        Me.Label134.TabIndex = 465
        Me.Label134.Text = "10000000"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds17
        '
        Me.N_umatan2_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds17.AutoSize = True
        Me.N_umatan2_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds17.Location = New System.Drawing.Point(926, 422)
        Me.N_umatan2_odds17.Name = "N_umatan2_odds17"
        Me.N_umatan2_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds17.TabIndex = 463
        Me.N_umatan2_odds17.Text = "100.0"
        Me.N_umatan2_odds17.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou17
        '
        Me.N_umatan1_haitou17.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou17.Location = New System.Drawing.Point(860, 434)
        Me.N_umatan1_haitou17.Name = "N_umatan1_haitou17"
        Me.N_umatan1_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou17.TabIndex = 462
        Me.N_umatan1_haitou17.Text = "10000000"
        Me.N_umatan1_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin17
        '
        Me.N_umatan1_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin17.Location = New System.Drawing.Point(860, 422)
        Me.N_umatan1_kin17.Name = "N_umatan1_kin17"
        Me.N_umatan1_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin17.TabIndex = 461
        Me.N_umatan1_kin17.Text = "100000"
        Me.N_umatan1_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds17
        '
        Me.N_umatan1_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds17.AutoSize = True
        Me.N_umatan1_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds17.Location = New System.Drawing.Point(818, 422)
        Me.N_umatan1_odds17.Name = "N_umatan1_odds17"
        Me.N_umatan1_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds17.TabIndex = 460
        Me.N_umatan1_odds17.Text = "100.0"
        Me.N_umatan1_odds17.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou17
        '
        Me.N_umaren_haitou17.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou17.Location = New System.Drawing.Point(752, 434)
        Me.N_umaren_haitou17.Name = "N_umaren_haitou17"
        Me.N_umaren_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou17.TabIndex = 459
        Me.N_umaren_haitou17.Text = "10000000"
        Me.N_umaren_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin17
        '
        Me.N_umaren_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin17.Location = New System.Drawing.Point(752, 422)
        Me.N_umaren_kin17.Name = "N_umaren_kin17"
        Me.N_umaren_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin17.TabIndex = 458
        Me.N_umaren_kin17.Text = "100000"
        Me.N_umaren_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds17
        '
        Me.N_umaren_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds17.AutoSize = True
        Me.N_umaren_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds17.Location = New System.Drawing.Point(710, 422)
        Me.N_umaren_odds17.Name = "N_umaren_odds17"
        Me.N_umaren_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds17.TabIndex = 457
        Me.N_umaren_odds17.Text = "100.0"
        Me.N_umaren_odds17.UseVisualStyleBackColor = True
        '
        'N_wide_haitou17
        '
        Me.N_wide_haitou17.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou17.Location = New System.Drawing.Point(644, 434)
        Me.N_wide_haitou17.Name = "N_wide_haitou17"
        Me.N_wide_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou17.TabIndex = 456
        Me.N_wide_haitou17.Text = "10000000"
        Me.N_wide_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin17
        '
        Me.N_wide_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin17.Location = New System.Drawing.Point(644, 422)
        Me.N_wide_kin17.Name = "N_wide_kin17"
        Me.N_wide_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin17.TabIndex = 455
        Me.N_wide_kin17.Text = "100000"
        Me.N_wide_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds17
        '
        Me.N_wide_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds17.AutoSize = True
        Me.N_wide_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds17.Location = New System.Drawing.Point(602, 422)
        Me.N_wide_odds17.Name = "N_wide_odds17"
        Me.N_wide_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds17.TabIndex = 454
        Me.N_wide_odds17.Text = "100.0"
        Me.N_wide_odds17.UseVisualStyleBackColor = True
        '
        'N_waku_haitou17
        '
        Me.N_waku_haitou17.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou17.Location = New System.Drawing.Point(536, 434)
        Me.N_waku_haitou17.Name = "N_waku_haitou17"
        Me.N_waku_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou17.TabIndex = 453
        Me.N_waku_haitou17.Text = "10000000"
        Me.N_waku_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds17
        '
        Me.N_waku_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds17.AutoSize = True
        Me.N_waku_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds17.Location = New System.Drawing.Point(494, 422)
        Me.N_waku_odds17.Name = "N_waku_odds17"
        Me.N_waku_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds17.TabIndex = 451
        Me.N_waku_odds17.Text = "100.0"
        Me.N_waku_odds17.UseVisualStyleBackColor = True
        '
        'N_fuku_odds18
        '
        Me.N_fuku_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds18.AutoSize = True
        Me.N_fuku_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds18.Location = New System.Drawing.Point(385, 445)
        Me.N_fuku_odds18.Name = "N_fuku_odds18"
        Me.N_fuku_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds18.TabIndex = 450
        Me.N_fuku_odds18.Text = "100.0"
        Me.N_fuku_odds18.UseVisualStyleBackColor = True
        '
        'N_fuku_odds17
        '
        Me.N_fuku_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds17.AutoSize = True
        Me.N_fuku_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds17.Location = New System.Drawing.Point(385, 422)
        Me.N_fuku_odds17.Name = "N_fuku_odds17"
        Me.N_fuku_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds17.TabIndex = 449
        Me.N_fuku_odds17.Text = "100.0"
        Me.N_fuku_odds17.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou18
        '
        Me.N_fuku_haitou18.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou18.Location = New System.Drawing.Point(426, 457)
        Me.N_fuku_haitou18.Name = "N_fuku_haitou18"
        Me.N_fuku_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou18.TabIndex = 448
        Me.N_fuku_haitou18.Text = "10000000"
        Me.N_fuku_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou17
        '
        Me.N_fuku_haitou17.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou17.Location = New System.Drawing.Point(426, 434)
        Me.N_fuku_haitou17.Name = "N_fuku_haitou17"
        Me.N_fuku_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou17.TabIndex = 447
        Me.N_fuku_haitou17.Text = "10000000"
        Me.N_fuku_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin18
        '
        Me.N_fuku_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin18.Location = New System.Drawing.Point(426, 445)
        Me.N_fuku_kin18.Name = "N_fuku_kin18"
        Me.N_fuku_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin18.TabIndex = 446
        Me.N_fuku_kin18.Text = "100000"
        Me.N_fuku_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin17
        '
        Me.N_fuku_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin17.Location = New System.Drawing.Point(426, 422)
        Me.N_fuku_kin17.Name = "N_fuku_kin17"
        Me.N_fuku_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin17.TabIndex = 445
        Me.N_fuku_kin17.Text = "100000"
        Me.N_fuku_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds18
        '
        Me.N_tan_odds18.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds18.AutoSize = True
        Me.N_tan_odds18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds18.Location = New System.Drawing.Point(277, 445)
        Me.N_tan_odds18.Name = "N_tan_odds18"
        Me.N_tan_odds18.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds18.TabIndex = 444
        Me.N_tan_odds18.Text = "100.0"
        Me.N_tan_odds18.UseVisualStyleBackColor = True
        '
        'N_tan_odds17
        '
        Me.N_tan_odds17.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds17.AutoSize = True
        Me.N_tan_odds17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds17.Location = New System.Drawing.Point(277, 422)
        Me.N_tan_odds17.Name = "N_tan_odds17"
        Me.N_tan_odds17.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds17.TabIndex = 443
        Me.N_tan_odds17.Text = "100.0"
        Me.N_tan_odds17.UseVisualStyleBackColor = True
        '
        'N_tan_haitou18
        '
        Me.N_tan_haitou18.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou18.Location = New System.Drawing.Point(318, 457)
        Me.N_tan_haitou18.Name = "N_tan_haitou18"
        Me.N_tan_haitou18.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou18.TabIndex = 442
        Me.N_tan_haitou18.Text = "10000000"
        Me.N_tan_haitou18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou17
        '
        Me.N_tan_haitou17.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou17.Location = New System.Drawing.Point(318, 434)
        Me.N_tan_haitou17.Name = "N_tan_haitou17"
        Me.N_tan_haitou17.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou17.TabIndex = 441
        Me.N_tan_haitou17.Text = "10000000"
        Me.N_tan_haitou17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin18
        '
        Me.N_tan_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin18.Location = New System.Drawing.Point(318, 445)
        Me.N_tan_kin18.Name = "N_tan_kin18"
        Me.N_tan_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin18.TabIndex = 440
        Me.N_tan_kin18.Text = "100000"
        Me.N_tan_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin17
        '
        Me.N_tan_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin17.Location = New System.Drawing.Point(318, 422)
        Me.N_tan_kin17.Name = "N_tan_kin17"
        Me.N_tan_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin17.TabIndex = 439
        Me.N_tan_kin17.Text = "100000"
        Me.N_tan_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(968, 411)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(60, 10)
        Me.Label143.TabIndex = 438
        Me.Label143.Text = "10000000"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds16
        '
        Me.N_umatan2_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds16.AutoSize = True
        Me.N_umatan2_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds16.Location = New System.Drawing.Point(926, 399)
        Me.N_umatan2_odds16.Name = "N_umatan2_odds16"
        Me.N_umatan2_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds16.TabIndex = 436
        Me.N_umatan2_odds16.Text = "100.0"
        Me.N_umatan2_odds16.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou16
        '
        Me.N_umatan1_haitou16.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou16.Location = New System.Drawing.Point(860, 411)
        Me.N_umatan1_haitou16.Name = "N_umatan1_haitou16"
        Me.N_umatan1_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou16.TabIndex = 435
        Me.N_umatan1_haitou16.Text = "10000000"
        Me.N_umatan1_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin16
        '
        Me.N_umatan1_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin16.Location = New System.Drawing.Point(860, 399)
        Me.N_umatan1_kin16.Name = "N_umatan1_kin16"
        Me.N_umatan1_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin16.TabIndex = 434
        Me.N_umatan1_kin16.Text = "100000"
        Me.N_umatan1_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds16
        '
        Me.N_umatan1_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds16.AutoSize = True
        Me.N_umatan1_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds16.Location = New System.Drawing.Point(818, 399)
        Me.N_umatan1_odds16.Name = "N_umatan1_odds16"
        Me.N_umatan1_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds16.TabIndex = 433
        Me.N_umatan1_odds16.Text = "100.0"
        Me.N_umatan1_odds16.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou16
        '
        Me.N_umaren_haitou16.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou16.Location = New System.Drawing.Point(752, 411)
        Me.N_umaren_haitou16.Name = "N_umaren_haitou16"
        Me.N_umaren_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou16.TabIndex = 432
        Me.N_umaren_haitou16.Text = "10000000"
        Me.N_umaren_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin16
        '
        Me.N_umaren_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin16.Location = New System.Drawing.Point(752, 399)
        Me.N_umaren_kin16.Name = "N_umaren_kin16"
        Me.N_umaren_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin16.TabIndex = 431
        Me.N_umaren_kin16.Text = "100000"
        Me.N_umaren_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds16
        '
        Me.N_umaren_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds16.AutoSize = True
        Me.N_umaren_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds16.Location = New System.Drawing.Point(710, 399)
        Me.N_umaren_odds16.Name = "N_umaren_odds16"
        Me.N_umaren_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds16.TabIndex = 430
        Me.N_umaren_odds16.Text = "100.0"
        Me.N_umaren_odds16.UseVisualStyleBackColor = True
        '
        'N_wide_haitou16
        '
        Me.N_wide_haitou16.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou16.Location = New System.Drawing.Point(644, 411)
        Me.N_wide_haitou16.Name = "N_wide_haitou16"
        Me.N_wide_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou16.TabIndex = 429
        Me.N_wide_haitou16.Text = "10000000"
        Me.N_wide_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin16
        '
        Me.N_wide_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin16.Location = New System.Drawing.Point(644, 399)
        Me.N_wide_kin16.Name = "N_wide_kin16"
        Me.N_wide_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin16.TabIndex = 428
        Me.N_wide_kin16.Text = "100000"
        Me.N_wide_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds16
        '
        Me.N_wide_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds16.AutoSize = True
        Me.N_wide_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds16.Location = New System.Drawing.Point(602, 399)
        Me.N_wide_odds16.Name = "N_wide_odds16"
        Me.N_wide_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds16.TabIndex = 427
        Me.N_wide_odds16.Text = "100.0"
        Me.N_wide_odds16.UseVisualStyleBackColor = True
        '
        'N_waku_haitou16
        '
        Me.N_waku_haitou16.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou16.Location = New System.Drawing.Point(536, 411)
        Me.N_waku_haitou16.Name = "N_waku_haitou16"
        Me.N_waku_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou16.TabIndex = 426
        Me.N_waku_haitou16.Text = "10000000"
        Me.N_waku_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin16
        '
        Me.N_waku_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin16.Location = New System.Drawing.Point(536, 399)
        Me.N_waku_kin16.Name = "N_waku_kin16"
        Me.N_waku_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin16.TabIndex = 425
        Me.N_waku_kin16.Text = "100000"
        Me.N_waku_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds16
        '
        Me.N_waku_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds16.AutoSize = True
        Me.N_waku_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds16.Location = New System.Drawing.Point(494, 399)
        Me.N_waku_odds16.Name = "N_waku_odds16"
        Me.N_waku_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds16.TabIndex = 424
        Me.N_waku_odds16.Text = "100.0"
        Me.N_waku_odds16.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou16
        '
        Me.N_fuku_haitou16.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou16.Location = New System.Drawing.Point(427, 411)
        Me.N_fuku_haitou16.Name = "N_fuku_haitou16"
        Me.N_fuku_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou16.TabIndex = 423
        Me.N_fuku_haitou16.Text = "10000000"
        Me.N_fuku_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin16
        '
        Me.N_fuku_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin16.Location = New System.Drawing.Point(427, 399)
        Me.N_fuku_kin16.Name = "N_fuku_kin16"
        Me.N_fuku_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin16.TabIndex = 422
        Me.N_fuku_kin16.Text = "100000"
        Me.N_fuku_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds16
        '
        Me.N_fuku_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds16.AutoSize = True
        Me.N_fuku_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds16.Location = New System.Drawing.Point(385, 399)
        Me.N_fuku_odds16.Name = "N_fuku_odds16"
        Me.N_fuku_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds16.TabIndex = 421
        Me.N_fuku_odds16.Text = "100.0"
        Me.N_fuku_odds16.UseVisualStyleBackColor = True
        '
        'N_tan_haitou16
        '
        Me.N_tan_haitou16.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou16.Location = New System.Drawing.Point(318, 411)
        Me.N_tan_haitou16.Name = "N_tan_haitou16"
        Me.N_tan_haitou16.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou16.TabIndex = 420
        Me.N_tan_haitou16.Text = "10000000"
        Me.N_tan_haitou16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin16
        '
        Me.N_tan_kin16.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin16.Location = New System.Drawing.Point(318, 399)
        Me.N_tan_kin16.Name = "N_tan_kin16"
        Me.N_tan_kin16.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin16.TabIndex = 419
        Me.N_tan_kin16.Text = "100000"
        Me.N_tan_kin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds16
        '
        Me.N_tan_odds16.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds16.AutoSize = True
        Me.N_tan_odds16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds16.Location = New System.Drawing.Point(277, 399)
        Me.N_tan_odds16.Name = "N_tan_odds16"
        Me.N_tan_odds16.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds16.TabIndex = 418
        Me.N_tan_odds16.Text = "100.0"
        Me.N_tan_odds16.UseVisualStyleBackColor = True
        '
        'TextBox89
        '
        Me.TextBox89.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(968, 445)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(60, 18)
        Me.TextBox89.TabIndex = 479
        Me.TextBox89.Text = "100000"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(968, 422)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(60, 18)
        Me.TextBox90.TabIndex = 464
        Me.TextBox90.Text = "100000"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(968, 399)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(60, 18)
        Me.TextBox91.TabIndex = 437
        Me.TextBox91.Text = "100000"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin18
        '
        Me.N_waku_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin18.Location = New System.Drawing.Point(536, 445)
        Me.N_waku_kin18.Name = "N_waku_kin18"
        Me.N_waku_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin18.TabIndex = 467
        Me.N_waku_kin18.Text = "100000"
        Me.N_waku_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin17
        '
        Me.N_waku_kin17.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin17.Location = New System.Drawing.Point(536, 422)
        Me.N_waku_kin17.Name = "N_waku_kin17"
        Me.N_waku_kin17.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin17.TabIndex = 452
        Me.N_waku_kin17.Text = "100000"
        Me.N_waku_kin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_kin18
        '
        Me.N_wide_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin18.Location = New System.Drawing.Point(644, 445)
        Me.N_wide_kin18.Name = "N_wide_kin18"
        Me.N_wide_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin18.TabIndex = 470
        Me.N_wide_kin18.Text = "100000"
        Me.N_wide_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin18
        '
        Me.N_umaren_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin18.Location = New System.Drawing.Point(752, 445)
        Me.N_umaren_kin18.Name = "N_umaren_kin18"
        Me.N_umaren_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin18.TabIndex = 473
        Me.N_umaren_kin18.Text = "100000"
        Me.N_umaren_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin18
        '
        Me.N_umatan1_kin18.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin18.Location = New System.Drawing.Point(860, 445)
        Me.N_umatan1_kin18.Name = "N_umatan1_kin18"
        Me.N_umatan1_kin18.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin18.TabIndex = 476
        Me.N_umatan1_kin18.Text = "100000"
        Me.N_umatan1_kin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.White
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(968, 388)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(60, 10)
        Me.Label150.TabIndex = 417
        Me.Label150.Text = "10000000"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds15
        '
        Me.N_umatan2_odds15.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds15.AutoSize = True
        Me.N_umatan2_odds15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
    End Sub

End Class
