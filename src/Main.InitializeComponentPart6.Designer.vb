Partial Class Main
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'N_wide_kin06
        '
        Me.N_wide_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin06.Location = New System.Drawing.Point(644, 169)
        Me.N_wide_kin06.Name = "N_wide_kin06"
        Me.N_wide_kin06.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin06.TabIndex = 218
        Me.N_wide_kin06.Text = "100000"
        Me.N_wide_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin06
        '
        Me.N_umaren_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin06.Location = New System.Drawing.Point(752, 169)
        Me.N_umaren_kin06.Name = "N_umaren_kin06"
        Me.N_umaren_kin06.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin06.TabIndex = 221
        Me.N_umaren_kin06.Text = "100000"
        Me.N_umaren_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin06
        '
        Me.N_umatan1_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin06.Location = New System.Drawing.Point(860, 169)
        Me.N_umatan1_kin06.Name = "N_umatan1_kin06"
        Me.N_umatan1_kin06.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin06.TabIndex = 224
        Me.N_umatan1_kin06.Text = "100000"
        Me.N_umatan1_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(968, 112)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(60, 10)
        Me.Label57.TabIndex = 165
        Me.Label57.Text = "10000000"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds03
        '
        Me.N_umatan2_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds03.AutoSize = True
        Me.N_umatan2_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds03.Location = New System.Drawing.Point(926, 100)
        Me.N_umatan2_odds03.Name = "N_umatan2_odds03"
        Me.N_umatan2_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds03.TabIndex = 163
        Me.N_umatan2_odds03.Text = "100.0"
        Me.N_umatan2_odds03.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou03
        '
        Me.N_umatan1_haitou03.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou03.Location = New System.Drawing.Point(860, 112)
        Me.N_umatan1_haitou03.Name = "N_umatan1_haitou03"
        Me.N_umatan1_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou03.TabIndex = 162
        Me.N_umatan1_haitou03.Text = "10000000"
        Me.N_umatan1_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds03
        '
        Me.N_umatan1_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds03.AutoSize = True
        Me.N_umatan1_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds03.Location = New System.Drawing.Point(818, 100)
        Me.N_umatan1_odds03.Name = "N_umatan1_odds03"
        Me.N_umatan1_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds03.TabIndex = 160
        Me.N_umatan1_odds03.Text = "100.0"
        Me.N_umatan1_odds03.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou03
        '
        Me.N_umaren_haitou03.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou03.Location = New System.Drawing.Point(752, 112)
        Me.N_umaren_haitou03.Name = "N_umaren_haitou03"
        Me.N_umaren_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou03.TabIndex = 159
        Me.N_umaren_haitou03.Text = "10000000"
        Me.N_umaren_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds03
        '
        Me.N_umaren_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds03.AutoSize = True
        Me.N_umaren_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds03.Location = New System.Drawing.Point(710, 100)
        Me.N_umaren_odds03.Name = "N_umaren_odds03"
        Me.N_umaren_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds03.TabIndex = 157
        Me.N_umaren_odds03.Text = "100.0"
        Me.N_umaren_odds03.UseVisualStyleBackColor = True
        '
        'N_wide_haitou03
        '
        Me.N_wide_haitou03.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou03.Location = New System.Drawing.Point(644, 112)
        Me.N_wide_haitou03.Name = "N_wide_haitou03"
        Me.N_wide_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou03.TabIndex = 156
        Me.N_wide_haitou03.Text = "10000000"
        Me.N_wide_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds03
        '
        Me.N_wide_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds03.AutoSize = True
        Me.N_wide_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds03.Location = New System.Drawing.Point(602, 100)
        Me.N_wide_odds03.Name = "N_wide_odds03"
        Me.N_wide_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds03.TabIndex = 154
        Me.N_wide_odds03.Text = "100.0"
        Me.N_wide_odds03.UseVisualStyleBackColor = True
        '
        'N_waku_haitou03
        '
        Me.N_waku_haitou03.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou03.Location = New System.Drawing.Point(536, 112)
        Me.N_waku_haitou03.Name = "N_waku_haitou03"
        Me.N_waku_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou03.TabIndex = 153
        Me.N_waku_haitou03.Text = "10000000"
        Me.N_waku_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds03
        '
        Me.N_waku_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds03.AutoSize = True
        Me.N_waku_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds03.Location = New System.Drawing.Point(494, 100)
        Me.N_waku_odds03.Name = "N_waku_odds03"
        Me.N_waku_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds03.TabIndex = 151
        Me.N_waku_odds03.Text = "100.0"
        Me.N_waku_odds03.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(968, 89)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 10)
        Me.Label56.TabIndex = 150
        Me.Label56.Text = "10000000"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds02
        '
        Me.N_umatan2_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds02.AutoSize = True
        Me.N_umatan2_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds02.Location = New System.Drawing.Point(926, 77)
        Me.N_umatan2_odds02.Name = "N_umatan2_odds02"
        Me.N_umatan2_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds02.TabIndex = 148
        Me.N_umatan2_odds02.Text = "100.0"
        Me.N_umatan2_odds02.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou02
        '
        Me.N_umatan1_haitou02.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou02.Location = New System.Drawing.Point(860, 89)
        Me.N_umatan1_haitou02.Name = "N_umatan1_haitou02"
        Me.N_umatan1_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou02.TabIndex = 146
        Me.N_umatan1_haitou02.Text = "10000000"
        Me.N_umatan1_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin02
        '
        Me.N_umatan1_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin02.Location = New System.Drawing.Point(860, 77)
        Me.N_umatan1_kin02.Name = "N_umatan1_kin02"
        Me.N_umatan1_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin02.TabIndex = 145
        Me.N_umatan1_kin02.Text = "100000"
        Me.N_umatan1_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds02
        '
        Me.N_umatan1_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds02.AutoSize = True
        Me.N_umatan1_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds02.Location = New System.Drawing.Point(818, 77)
        Me.N_umatan1_odds02.Name = "N_umatan1_odds02"
        Me.N_umatan1_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds02.TabIndex = 144
        Me.N_umatan1_odds02.Text = "100.0"
        Me.N_umatan1_odds02.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou02
        '
        Me.N_umaren_haitou02.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou02.Location = New System.Drawing.Point(752, 89)
        Me.N_umaren_haitou02.Name = "N_umaren_haitou02"
        Me.N_umaren_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou02.TabIndex = 142
        Me.N_umaren_haitou02.Text = "10000000"
        Me.N_umaren_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin02
        '
        Me.N_umaren_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin02.Location = New System.Drawing.Point(752, 77)
        Me.N_umaren_kin02.Name = "N_umaren_kin02"
        Me.N_umaren_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin02.TabIndex = 141
        Me.N_umaren_kin02.Text = "100000"
        Me.N_umaren_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds02
        '
        Me.N_umaren_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds02.AutoSize = True
        Me.N_umaren_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds02.Location = New System.Drawing.Point(710, 77)
        Me.N_umaren_odds02.Name = "N_umaren_odds02"
        Me.N_umaren_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds02.TabIndex = 140
        Me.N_umaren_odds02.Text = "100.0"
        Me.N_umaren_odds02.UseVisualStyleBackColor = True
        '
        'N_wide_haitou02
        '
        Me.N_wide_haitou02.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou02.Location = New System.Drawing.Point(644, 89)
        Me.N_wide_haitou02.Name = "N_wide_haitou02"
        Me.N_wide_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou02.TabIndex = 138
        Me.N_wide_haitou02.Text = "10000000"
        Me.N_wide_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin02
        '
        Me.N_wide_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin02.Location = New System.Drawing.Point(644, 77)
        Me.N_wide_kin02.Name = "N_wide_kin02"
        Me.N_wide_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin02.TabIndex = 137
        Me.N_wide_kin02.Text = "100000"
        Me.N_wide_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds02
        '
        Me.N_wide_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds02.AutoSize = True
        Me.N_wide_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds02.Location = New System.Drawing.Point(602, 77)
        Me.N_wide_odds02.Name = "N_wide_odds02"
        Me.N_wide_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds02.TabIndex = 136
        Me.N_wide_odds02.Text = "100.0"
        Me.N_wide_odds02.UseVisualStyleBackColor = True
        '
        'N_waku_haitou02
        '
        Me.N_waku_haitou02.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou02.Location = New System.Drawing.Point(536, 89)
        Me.N_waku_haitou02.Name = "N_waku_haitou02"
        Me.N_waku_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou02.TabIndex = 134
        Me.N_waku_haitou02.Text = "10000000"
        Me.N_waku_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds02
        '
        Me.N_waku_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds02.AutoSize = True
        Me.N_waku_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds02.Location = New System.Drawing.Point(494, 77)
        Me.N_waku_odds02.Name = "N_waku_odds02"
        Me.N_waku_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds02.TabIndex = 132
        Me.N_waku_odds02.Text = "100.0"
        Me.N_waku_odds02.UseVisualStyleBackColor = True
        '
        'N_fuku_odds03
        '
        Me.N_fuku_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds03.AutoSize = True
        Me.N_fuku_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds03.Location = New System.Drawing.Point(385, 100)
        Me.N_fuku_odds03.Name = "N_fuku_odds03"
        Me.N_fuku_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds03.TabIndex = 131
        Me.N_fuku_odds03.Text = "100.0"
        Me.N_fuku_odds03.UseVisualStyleBackColor = True
        '
        'N_fuku_odds02
        '
        Me.N_fuku_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds02.AutoSize = True
        Me.N_fuku_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds02.Location = New System.Drawing.Point(385, 77)
        Me.N_fuku_odds02.Name = "N_fuku_odds02"
        Me.N_fuku_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds02.TabIndex = 130
        Me.N_fuku_odds02.Text = "100.0"
        Me.N_fuku_odds02.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou03
        '
        Me.N_fuku_haitou03.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou03.Location = New System.Drawing.Point(426, 112)
        Me.N_fuku_haitou03.Name = "N_fuku_haitou03"
        Me.N_fuku_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou03.TabIndex = 129
        Me.N_fuku_haitou03.Text = "10000000"
        Me.N_fuku_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou02
        '
        Me.N_fuku_haitou02.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou02.Location = New System.Drawing.Point(426, 89)
        Me.N_fuku_haitou02.Name = "N_fuku_haitou02"
        Me.N_fuku_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou02.TabIndex = 128
        Me.N_fuku_haitou02.Text = "10000000"
        Me.N_fuku_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin03
        '
        Me.N_fuku_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin03.Location = New System.Drawing.Point(426, 100)
        Me.N_fuku_kin03.Name = "N_fuku_kin03"
        Me.N_fuku_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin03.TabIndex = 127
        Me.N_fuku_kin03.Text = "100000"
        Me.N_fuku_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin02
        '
        Me.N_fuku_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin02.Location = New System.Drawing.Point(426, 77)
        Me.N_fuku_kin02.Name = "N_fuku_kin02"
        Me.N_fuku_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin02.TabIndex = 126
        Me.N_fuku_kin02.Text = "100000"
        Me.N_fuku_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds03
        '
        Me.N_tan_odds03.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds03.AutoSize = True
        Me.N_tan_odds03.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds03.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds03.Location = New System.Drawing.Point(277, 100)
        Me.N_tan_odds03.Name = "N_tan_odds03"
        Me.N_tan_odds03.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds03.TabIndex = 125
        Me.N_tan_odds03.Text = "100.0"
        Me.N_tan_odds03.UseVisualStyleBackColor = True
        '
        'N_tan_odds02
        '
        Me.N_tan_odds02.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds02.AutoSize = True
        Me.N_tan_odds02.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds02.Location = New System.Drawing.Point(277, 77)
        Me.N_tan_odds02.Name = "N_tan_odds02"
        Me.N_tan_odds02.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds02.TabIndex = 124
        Me.N_tan_odds02.Text = "100.0"
        Me.N_tan_odds02.UseVisualStyleBackColor = True
        '
        'N_tan_haitou03
        '
        Me.N_tan_haitou03.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou03.Location = New System.Drawing.Point(318, 112)
        Me.N_tan_haitou03.Name = "N_tan_haitou03"
        Me.N_tan_haitou03.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou03.TabIndex = 123
        Me.N_tan_haitou03.Text = "10000000"
        Me.N_tan_haitou03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou02
        '
        Me.N_tan_haitou02.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou02.Location = New System.Drawing.Point(318, 89)
        Me.N_tan_haitou02.Name = "N_tan_haitou02"
        Me.N_tan_haitou02.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou02.TabIndex = 122
        Me.N_tan_haitou02.Text = "10000000"
        Me.N_tan_haitou02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_jiku18
        '
        Me.N_jiku18.AutoSize = True
        Me.N_jiku18.Location = New System.Drawing.Point(260, 451)
        Me.N_jiku18.Name = "N_jiku18"
        Me.N_jiku18.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku18.TabIndex = 121
        Me.N_jiku18.TabStop = True
        Me.N_jiku18.UseVisualStyleBackColor = True
        '
        'N_jiku17
        '
        Me.N_jiku17.AutoSize = True
        Me.N_jiku17.Location = New System.Drawing.Point(260, 428)
        Me.N_jiku17.Name = "N_jiku17"
        Me.N_jiku17.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku17.TabIndex = 120
        Me.N_jiku17.TabStop = True
        Me.N_jiku17.UseVisualStyleBackColor = True
        '
        'N_jiku16
        '
        Me.N_jiku16.AutoSize = True
        Me.N_jiku16.Location = New System.Drawing.Point(260, 404)
        Me.N_jiku16.Name = "N_jiku16"
        Me.N_jiku16.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku16.TabIndex = 119
        Me.N_jiku16.TabStop = True
        Me.N_jiku16.UseVisualStyleBackColor = True
        '
        'N_jiku15
        '
        Me.N_jiku15.AutoSize = True
        Me.N_jiku15.Location = New System.Drawing.Point(260, 382)
        Me.N_jiku15.Name = "N_jiku15"
        Me.N_jiku15.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku15.TabIndex = 118
        Me.N_jiku15.TabStop = True
        Me.N_jiku15.UseVisualStyleBackColor = True
        '
        'N_jiku14
        '
        Me.N_jiku14.AutoSize = True
        Me.N_jiku14.Location = New System.Drawing.Point(260, 359)
        Me.N_jiku14.Name = "N_jiku14"
        Me.N_jiku14.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku14.TabIndex = 117
        Me.N_jiku14.TabStop = True
        Me.N_jiku14.UseVisualStyleBackColor = True
        '
        'N_jiku13
        '
        Me.N_jiku13.AutoSize = True
        Me.N_jiku13.Location = New System.Drawing.Point(260, 335)
        Me.N_jiku13.Name = "N_jiku13"
        Me.N_jiku13.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku13.TabIndex = 116
        Me.N_jiku13.TabStop = True
        Me.N_jiku13.UseVisualStyleBackColor = True
        '
        'N_jiku12
        '
        Me.N_jiku12.AutoSize = True
        Me.N_jiku12.Location = New System.Drawing.Point(260, 313)
        Me.N_jiku12.Name = "N_jiku12"
        Me.N_jiku12.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku12.TabIndex = 115
        Me.N_jiku12.TabStop = True
        Me.N_jiku12.UseVisualStyleBackColor = True
        '
        'N_jiku11
        '
        Me.N_jiku11.AutoSize = True
        Me.N_jiku11.Location = New System.Drawing.Point(260, 290)
        Me.N_jiku11.Name = "N_jiku11"
        Me.N_jiku11.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku11.TabIndex = 114
        Me.N_jiku11.TabStop = True
        Me.N_jiku11.UseVisualStyleBackColor = True
        '
        'N_jiku10
        '
        Me.N_jiku10.AutoSize = True
        Me.N_jiku10.Location = New System.Drawing.Point(260, 266)
        Me.N_jiku10.Name = "N_jiku10"
        Me.N_jiku10.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku10.TabIndex = 113
        Me.N_jiku10.TabStop = True
        Me.N_jiku10.UseVisualStyleBackColor = True
        '
        'N_jiku09
        '
        Me.N_jiku09.AutoSize = True
        Me.N_jiku09.Location = New System.Drawing.Point(260, 244)
        Me.N_jiku09.Name = "N_jiku09"
        Me.N_jiku09.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku09.TabIndex = 112
        Me.N_jiku09.TabStop = True
        Me.N_jiku09.UseVisualStyleBackColor = True
        '
        'N_jiku08
        '
        Me.N_jiku08.AutoSize = True
        Me.N_jiku08.Location = New System.Drawing.Point(260, 221)
        Me.N_jiku08.Name = "N_jiku08"
        Me.N_jiku08.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku08.TabIndex = 111
        Me.N_jiku08.TabStop = True
        Me.N_jiku08.UseVisualStyleBackColor = True
        '
        'N_jiku07
        '
        Me.N_jiku07.AutoSize = True
        Me.N_jiku07.Location = New System.Drawing.Point(260, 197)
        Me.N_jiku07.Name = "N_jiku07"
        Me.N_jiku07.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku07.TabIndex = 110
        Me.N_jiku07.TabStop = True
        Me.N_jiku07.UseVisualStyleBackColor = True
        '
        'N_jiku06
        '
        Me.N_jiku06.AutoSize = True
        Me.N_jiku06.Location = New System.Drawing.Point(260, 175)
        Me.N_jiku06.Name = "N_jiku06"
        Me.N_jiku06.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku06.TabIndex = 109
        Me.N_jiku06.TabStop = True
        Me.N_jiku06.UseVisualStyleBackColor = True
        '
        'N_jiku05
        '
        Me.N_jiku05.AutoSize = True
        Me.N_jiku05.Location = New System.Drawing.Point(260, 152)
        Me.N_jiku05.Name = "N_jiku05"
        Me.N_jiku05.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku05.TabIndex = 108
        Me.N_jiku05.TabStop = True
        Me.N_jiku05.UseVisualStyleBackColor = True
        '
        'N_jiku04
        '
        Me.N_jiku04.AutoSize = True
        Me.N_jiku04.Location = New System.Drawing.Point(260, 128)
        Me.N_jiku04.Name = "N_jiku04"
        Me.N_jiku04.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku04.TabIndex = 107
        Me.N_jiku04.TabStop = True
        Me.N_jiku04.UseVisualStyleBackColor = True
        '
        'N_kisyu18
        '
        Me.N_kisyu18.BackColor = System.Drawing.Color.White
        Me.N_kisyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu18.Location = New System.Drawing.Point(174, 445)
        Me.N_kisyu18.Name = "N_kisyu18"
        Me.N_kisyu18.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu18.TabIndex = 106
        Me.N_kisyu18.Text = "あいうえおかき"
        Me.N_kisyu18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu17
        '
        Me.N_kisyu17.BackColor = System.Drawing.Color.White
        Me.N_kisyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu17.Location = New System.Drawing.Point(174, 422)
        Me.N_kisyu17.Name = "N_kisyu17"
        Me.N_kisyu17.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu17.TabIndex = 105
        Me.N_kisyu17.Text = "あいうえおかき"
        Me.N_kisyu17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu16
        '
        Me.N_kisyu16.BackColor = System.Drawing.Color.White
        Me.N_kisyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu16.Location = New System.Drawing.Point(174, 399)
        Me.N_kisyu16.Name = "N_kisyu16"
        Me.N_kisyu16.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu16.TabIndex = 104
        Me.N_kisyu16.Text = "あいうえおかき"
        Me.N_kisyu16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu15
        '
        Me.N_kisyu15.BackColor = System.Drawing.Color.White
        Me.N_kisyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu15.Location = New System.Drawing.Point(174, 376)
        Me.N_kisyu15.Name = "N_kisyu15"
        Me.N_kisyu15.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu15.TabIndex = 103
        Me.N_kisyu15.Text = "あいうえおかき"
        Me.N_kisyu15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu14
        '
        Me.N_kisyu14.BackColor = System.Drawing.Color.White
        Me.N_kisyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu14.Location = New System.Drawing.Point(174, 353)
        Me.N_kisyu14.Name = "N_kisyu14"
        Me.N_kisyu14.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu14.TabIndex = 102
        Me.N_kisyu14.Text = "あいうえおかき"
        Me.N_kisyu14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu13
        '
        Me.N_kisyu13.BackColor = System.Drawing.Color.White
        Me.N_kisyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu13.Location = New System.Drawing.Point(174, 330)
        Me.N_kisyu13.Name = "N_kisyu13"
        Me.N_kisyu13.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu13.TabIndex = 101
        Me.N_kisyu13.Text = "あいうえおかき"
        Me.N_kisyu13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu12
        '
        Me.N_kisyu12.BackColor = System.Drawing.Color.White
        Me.N_kisyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu12.Location = New System.Drawing.Point(174, 307)
        Me.N_kisyu12.Name = "N_kisyu12"
        Me.N_kisyu12.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu12.TabIndex = 100
        Me.N_kisyu12.Text = "あいうえおかき"
        Me.N_kisyu12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu11
        '
        Me.N_kisyu11.BackColor = System.Drawing.Color.White
        Me.N_kisyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu11.Location = New System.Drawing.Point(174, 284)
        Me.N_kisyu11.Name = "N_kisyu11"
        Me.N_kisyu11.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu11.TabIndex = 99
        Me.N_kisyu11.Text = "あいうえおかき"
        Me.N_kisyu11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu10
        '
        Me.N_kisyu10.BackColor = System.Drawing.Color.White
        Me.N_kisyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu10.Location = New System.Drawing.Point(174, 261)
        Me.N_kisyu10.Name = "N_kisyu10"
        Me.N_kisyu10.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu10.TabIndex = 98
        Me.N_kisyu10.Text = "あいうえおかき"
        Me.N_kisyu10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu09
        '
        Me.N_kisyu09.BackColor = System.Drawing.Color.White
        Me.N_kisyu09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu09.Location = New System.Drawing.Point(174, 238)
        Me.N_kisyu09.Name = "N_kisyu09"
        Me.N_kisyu09.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu09.TabIndex = 97
        Me.N_kisyu09.Text = "あいうえおかき"
        Me.N_kisyu09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu08
        '
        Me.N_kisyu08.BackColor = System.Drawing.Color.White
        Me.N_kisyu08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu08.Location = New System.Drawing.Point(174, 215)
        Me.N_kisyu08.Name = "N_kisyu08"
        Me.N_kisyu08.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu08.TabIndex = 96
        Me.N_kisyu08.Text = "あいうえおかき"
        Me.N_kisyu08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu07
        '
        Me.N_kisyu07.BackColor = System.Drawing.Color.White
        Me.N_kisyu07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu07.Location = New System.Drawing.Point(174, 192)
        Me.N_kisyu07.Name = "N_kisyu07"
        Me.N_kisyu07.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu07.TabIndex = 95
        Me.N_kisyu07.Text = "あいうえおかき"
        Me.N_kisyu07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu06
        '
        Me.N_kisyu06.BackColor = System.Drawing.Color.White
        Me.N_kisyu06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu06.Location = New System.Drawing.Point(174, 169)
        Me.N_kisyu06.Name = "N_kisyu06"
        Me.N_kisyu06.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu06.TabIndex = 94
        Me.N_kisyu06.Text = "あいうえおかき"
        Me.N_kisyu06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu05
        '
        Me.N_kisyu05.BackColor = System.Drawing.Color.White
        Me.N_kisyu05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu05.Location = New System.Drawing.Point(174, 146)
        Me.N_kisyu05.Name = "N_kisyu05"
        Me.N_kisyu05.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu05.TabIndex = 93
        Me.N_kisyu05.Text = "あいうえおかき"
        Me.N_kisyu05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu04
        '
        Me.N_kisyu04.BackColor = System.Drawing.Color.White
        Me.N_kisyu04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu04.Location = New System.Drawing.Point(174, 123)
        Me.N_kisyu04.Name = "N_kisyu04"
        Me.N_kisyu04.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu04.TabIndex = 92
        Me.N_kisyu04.Text = "あいうえおかき"
        Me.N_kisyu04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu03
        '
        Me.N_kisyu03.BackColor = System.Drawing.Color.White
        Me.N_kisyu03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu03.Location = New System.Drawing.Point(174, 100)
        Me.N_kisyu03.Name = "N_kisyu03"
        Me.N_kisyu03.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu03.TabIndex = 91
        Me.N_kisyu03.Text = "あいうえおかき"
        Me.N_kisyu03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_kisyu02
        '
        Me.N_kisyu02.BackColor = System.Drawing.Color.White
        Me.N_kisyu02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu02.Location = New System.Drawing.Point(174, 77)
        Me.N_kisyu02.Name = "N_kisyu02"
        Me.N_kisyu02.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu02.TabIndex = 90
        Me.N_kisyu02.Text = "あいうえおかき"
        Me.N_kisyu02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name18
        '
        Me.N_uma_name18.BackColor = System.Drawing.Color.White
        Me.N_uma_name18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name18.Location = New System.Drawing.Point(41, 445)
        Me.N_uma_name18.Name = "N_uma_name18"
        Me.N_uma_name18.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name18.TabIndex = 89
        Me.N_uma_name18.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name17
        '
        Me.N_uma_name17.BackColor = System.Drawing.Color.White
        Me.N_uma_name17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name17.Location = New System.Drawing.Point(41, 422)
        Me.N_uma_name17.Name = "N_uma_name17"
        Me.N_uma_name17.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name17.TabIndex = 88
        Me.N_uma_name17.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name16
        '
        Me.N_uma_name16.BackColor = System.Drawing.Color.White
        Me.N_uma_name16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name16.Location = New System.Drawing.Point(41, 399)
        Me.N_uma_name16.Name = "N_uma_name16"
        Me.N_uma_name16.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name16.TabIndex = 87
        Me.N_uma_name16.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name15
        '
        Me.N_uma_name15.BackColor = System.Drawing.Color.White
        Me.N_uma_name15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name15.Location = New System.Drawing.Point(41, 376)
        Me.N_uma_name15.Name = "N_uma_name15"
        Me.N_uma_name15.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name15.TabIndex = 86
        Me.N_uma_name15.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name14
        '
        Me.N_uma_name14.BackColor = System.Drawing.Color.White
        Me.N_uma_name14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name14.Location = New System.Drawing.Point(41, 353)
        Me.N_uma_name14.Name = "N_uma_name14"
        Me.N_uma_name14.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name14.TabIndex = 85
        Me.N_uma_name14.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name13
        '
        Me.N_uma_name13.BackColor = System.Drawing.Color.White
        Me.N_uma_name13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name13.Location = New System.Drawing.Point(41, 330)
        Me.N_uma_name13.Name = "N_uma_name13"
        Me.N_uma_name13.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name13.TabIndex = 84
        Me.N_uma_name13.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name12
        '
        Me.N_uma_name12.BackColor = System.Drawing.Color.White
        Me.N_uma_name12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name12.Location = New System.Drawing.Point(41, 307)
        Me.N_uma_name12.Name = "N_uma_name12"
        Me.N_uma_name12.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name12.TabIndex = 83
        Me.N_uma_name12.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name11
        '
        Me.N_uma_name11.BackColor = System.Drawing.Color.White
        Me.N_uma_name11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name11.Location = New System.Drawing.Point(41, 284)
        Me.N_uma_name11.Name = "N_uma_name11"
        Me.N_uma_name11.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name11.TabIndex = 82
        Me.N_uma_name11.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name10
        '
        Me.N_uma_name10.BackColor = System.Drawing.Color.White
        Me.N_uma_name10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name10.Location = New System.Drawing.Point(41, 261)
        Me.N_uma_name10.Name = "N_uma_name10"
        Me.N_uma_name10.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name10.TabIndex = 81
        Me.N_uma_name10.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name09
        '
        Me.N_uma_name09.BackColor = System.Drawing.Color.White
        Me.N_uma_name09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name09.Location = New System.Drawing.Point(41, 238)
        Me.N_uma_name09.Name = "N_uma_name09"
        Me.N_uma_name09.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name09.TabIndex = 80
        Me.N_uma_name09.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name08
        '
        Me.N_uma_name08.BackColor = System.Drawing.Color.White
        Me.N_uma_name08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name08.Location = New System.Drawing.Point(41, 215)
        Me.N_uma_name08.Name = "N_uma_name08"
        Me.N_uma_name08.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name08.TabIndex = 79
        Me.N_uma_name08.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name07
        '
        Me.N_uma_name07.BackColor = System.Drawing.Color.White
        Me.N_uma_name07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name07.Location = New System.Drawing.Point(41, 192)
        Me.N_uma_name07.Name = "N_uma_name07"
        Me.N_uma_name07.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name07.TabIndex = 78
        Me.N_uma_name07.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name06
        '
        Me.N_uma_name06.BackColor = System.Drawing.Color.White
        Me.N_uma_name06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name06.Location = New System.Drawing.Point(41, 169)
        Me.N_uma_name06.Name = "N_uma_name06"
        Me.N_uma_name06.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name06.TabIndex = 77
        Me.N_uma_name06.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name05
        '
        Me.N_uma_name05.BackColor = System.Drawing.Color.White
        Me.N_uma_name05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name05.Location = New System.Drawing.Point(41, 146)
        Me.N_uma_name05.Name = "N_uma_name05"
        Me.N_uma_name05.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name05.TabIndex = 76
        Me.N_uma_name05.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name04
        '
        Me.N_uma_name04.BackColor = System.Drawing.Color.White
        Me.N_uma_name04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name04.Location = New System.Drawing.Point(41, 123)
        Me.N_uma_name04.Name = "N_uma_name04"
        Me.N_uma_name04.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name04.TabIndex = 75
        Me.N_uma_name04.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name03
        '
        Me.N_uma_name03.BackColor = System.Drawing.Color.White
        Me.N_uma_name03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name03.Location = New System.Drawing.Point(41, 100)
        Me.N_uma_name03.Name = "N_uma_name03"
        Me.N_uma_name03.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name03.TabIndex = 74
        Me.N_uma_name03.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_uma_name02
        '
        Me.N_uma_name02.BackColor = System.Drawing.Color.White
        Me.N_uma_name02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name02.Location = New System.Drawing.Point(41, 77)
        Me.N_uma_name02.Name = "N_uma_name02"
        Me.N_uma_name02.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name02.TabIndex = 73
        Me.N_uma_name02.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_umaban18
        '
        Me.N_umaban18.BackColor = System.Drawing.Color.White
        Me.N_umaban18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban18.Location = New System.Drawing.Point(18, 445)
        Me.N_umaban18.Name = "N_umaban18"
        Me.N_umaban18.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban18.TabIndex = 72
        Me.N_umaban18.Text = "18"
        Me.N_umaban18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban17
        '
        Me.N_umaban17.BackColor = System.Drawing.Color.White
        Me.N_umaban17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban17.Location = New System.Drawing.Point(18, 422)
        Me.N_umaban17.Name = "N_umaban17"
        Me.N_umaban17.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban17.TabIndex = 71
        Me.N_umaban17.Text = "17"
        Me.N_umaban17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban16
        '
        Me.N_umaban16.BackColor = System.Drawing.Color.White
        Me.N_umaban16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban16.Location = New System.Drawing.Point(18, 399)
        Me.N_umaban16.Name = "N_umaban16"
        Me.N_umaban16.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban16.TabIndex = 70
        Me.N_umaban16.Text = "16"
        Me.N_umaban16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban15
        '
        Me.N_umaban15.BackColor = System.Drawing.Color.White
        Me.N_umaban15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban15.Location = New System.Drawing.Point(18, 376)
        Me.N_umaban15.Name = "N_umaban15"
        Me.N_umaban15.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban15.TabIndex = 69
        Me.N_umaban15.Text = "15"
        Me.N_umaban15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban14
        '
        Me.N_umaban14.BackColor = System.Drawing.Color.White
        Me.N_umaban14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban14.Location = New System.Drawing.Point(18, 353)
        Me.N_umaban14.Name = "N_umaban14"
        Me.N_umaban14.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban14.TabIndex = 68
        Me.N_umaban14.Text = "14"
        Me.N_umaban14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban13
        '
        Me.N_umaban13.BackColor = System.Drawing.Color.White
        Me.N_umaban13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban13.Location = New System.Drawing.Point(18, 330)
        Me.N_umaban13.Name = "N_umaban13"
        Me.N_umaban13.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban13.TabIndex = 67
        Me.N_umaban13.Text = "13"
        Me.N_umaban13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban12
        '
        Me.N_umaban12.BackColor = System.Drawing.Color.White
        Me.N_umaban12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban12.Location = New System.Drawing.Point(18, 307)
        Me.N_umaban12.Name = "N_umaban12"
        Me.N_umaban12.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban12.TabIndex = 66
        Me.N_umaban12.Text = "12"
        Me.N_umaban12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban11
        '
        Me.N_umaban11.BackColor = System.Drawing.Color.White
        Me.N_umaban11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban11.Location = New System.Drawing.Point(18, 284)
        Me.N_umaban11.Name = "N_umaban11"
        Me.N_umaban11.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban11.TabIndex = 65
        Me.N_umaban11.Text = "11"
        Me.N_umaban11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban10
        '
        Me.N_umaban10.BackColor = System.Drawing.Color.White
        Me.N_umaban10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban10.Location = New System.Drawing.Point(18, 261)
        Me.N_umaban10.Name = "N_umaban10"
        Me.N_umaban10.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban10.TabIndex = 64
        Me.N_umaban10.Text = "10"
        Me.N_umaban10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban09
        '
        Me.N_umaban09.BackColor = System.Drawing.Color.White
        Me.N_umaban09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
