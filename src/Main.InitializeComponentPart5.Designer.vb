Partial Class Main
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        N_umatan1_odds07.Size = New System.Drawing.Size(41, 22)
        N_umatan1_odds07.TabIndex = 244
        N_umatan1_odds07.Text = "100.0"
        N_umatan1_odds07.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou07
        '
        N_umaren_haitou07.BackColor = System.Drawing.Color.White
        N_umaren_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umaren_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_haitou07.Location = New System.Drawing.Point(752, 204)
        N_umaren_haitou07.Name = "N_umaren_haitou07"
        N_umaren_haitou07.Size = New System.Drawing.Size(60, 10)
        N_umaren_haitou07.TabIndex = 243
        N_umaren_haitou07.Text = "10000000"
        N_umaren_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin07
        '
        N_umaren_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_kin07.Location = New System.Drawing.Point(752, 192)
        N_umaren_kin07.Name = "N_umaren_kin07"
        N_umaren_kin07.Size = New System.Drawing.Size(60, 18)
        N_umaren_kin07.TabIndex = 242
        N_umaren_kin07.Text = "100000"
        N_umaren_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds07
        '
        N_umaren_odds07.Appearance = System.Windows.Forms.Appearance.Button
        N_umaren_odds07.AutoSize = True
        N_umaren_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umaren_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umaren_odds07.Location = New System.Drawing.Point(710, 192)
        N_umaren_odds07.Name = "N_umaren_odds07"
        N_umaren_odds07.Size = New System.Drawing.Size(41, 22)
        N_umaren_odds07.TabIndex = 241
        N_umaren_odds07.Text = "100.0"
        N_umaren_odds07.UseVisualStyleBackColor = True
        '
        'N_wide_haitou07
        '
        N_wide_haitou07.BackColor = System.Drawing.Color.White
        N_wide_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_wide_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_haitou07.Location = New System.Drawing.Point(644, 204)
        N_wide_haitou07.Name = "N_wide_haitou07"
        N_wide_haitou07.Size = New System.Drawing.Size(60, 10)
        N_wide_haitou07.TabIndex = 240
        N_wide_haitou07.Text = "10000000"
        N_wide_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin07
        '
        N_wide_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_kin07.Location = New System.Drawing.Point(644, 192)
        N_wide_kin07.Name = "N_wide_kin07"
        N_wide_kin07.Size = New System.Drawing.Size(60, 18)
        N_wide_kin07.TabIndex = 239
        N_wide_kin07.Text = "100000"
        N_wide_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds07
        '
        N_wide_odds07.Appearance = System.Windows.Forms.Appearance.Button
        N_wide_odds07.AutoSize = True
        N_wide_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_wide_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_wide_odds07.Location = New System.Drawing.Point(602, 192)
        N_wide_odds07.Name = "N_wide_odds07"
        N_wide_odds07.Size = New System.Drawing.Size(41, 22)
        N_wide_odds07.TabIndex = 238
        N_wide_odds07.Text = "100.0"
        N_wide_odds07.UseVisualStyleBackColor = True
        '
        'N_waku_haitou07
        '
        N_waku_haitou07.BackColor = System.Drawing.Color.White
        N_waku_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_waku_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_haitou07.Location = New System.Drawing.Point(536, 204)
        N_waku_haitou07.Name = "N_waku_haitou07"
        N_waku_haitou07.Size = New System.Drawing.Size(60, 10)
        N_waku_haitou07.TabIndex = 237
        N_waku_haitou07.Text = "10000000"
        N_waku_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin07
        '
        N_waku_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin07.Location = New System.Drawing.Point(536, 192)
        N_waku_kin07.Name = "N_waku_kin07"
        N_waku_kin07.Size = New System.Drawing.Size(60, 18)
        N_waku_kin07.TabIndex = 236
        N_waku_kin07.Text = "100000"
        N_waku_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds07
        '
        N_waku_odds07.Appearance = System.Windows.Forms.Appearance.Button
        N_waku_odds07.AutoSize = True
        N_waku_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_waku_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_waku_odds07.Location = New System.Drawing.Point(494, 192)
        N_waku_odds07.Name = "N_waku_odds07"
        N_waku_odds07.Size = New System.Drawing.Size(41, 22)
        N_waku_odds07.TabIndex = 235
        N_waku_odds07.Text = "100.0"
        N_waku_odds07.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou07
        '
        N_fuku_haitou07.BackColor = System.Drawing.Color.White
        N_fuku_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_fuku_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_haitou07.Location = New System.Drawing.Point(427, 204)
        N_fuku_haitou07.Name = "N_fuku_haitou07"
        N_fuku_haitou07.Size = New System.Drawing.Size(60, 10)
        N_fuku_haitou07.TabIndex = 234
        N_fuku_haitou07.Text = "10000000"
        N_fuku_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin07
        '
        N_fuku_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_kin07.Location = New System.Drawing.Point(427, 192)
        N_fuku_kin07.Name = "N_fuku_kin07"
        N_fuku_kin07.Size = New System.Drawing.Size(60, 18)
        N_fuku_kin07.TabIndex = 233
        N_fuku_kin07.Text = "100000"
        N_fuku_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds07
        '
        N_fuku_odds07.Appearance = System.Windows.Forms.Appearance.Button
        N_fuku_odds07.AutoSize = True
        N_fuku_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_fuku_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_fuku_odds07.Location = New System.Drawing.Point(385, 192)
        N_fuku_odds07.Name = "N_fuku_odds07"
        N_fuku_odds07.Size = New System.Drawing.Size(41, 22)
        N_fuku_odds07.TabIndex = 232
        N_fuku_odds07.Text = "100.0"
        N_fuku_odds07.UseVisualStyleBackColor = True
        '
        'N_tan_haitou07
        '
        N_tan_haitou07.BackColor = System.Drawing.Color.White
        N_tan_haitou07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_tan_haitou07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_haitou07.Location = New System.Drawing.Point(318, 204)
        N_tan_haitou07.Name = "N_tan_haitou07"
        N_tan_haitou07.Size = New System.Drawing.Size(60, 10)
        N_tan_haitou07.TabIndex = 231
        N_tan_haitou07.Text = "10000000"
        N_tan_haitou07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin07
        '
        N_tan_kin07.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_kin07.Location = New System.Drawing.Point(318, 192)
        N_tan_kin07.Name = "N_tan_kin07"
        N_tan_kin07.Size = New System.Drawing.Size(60, 18)
        N_tan_kin07.TabIndex = 230
        N_tan_kin07.Text = "100000"
        N_tan_kin07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds07
        '
        N_tan_odds07.Appearance = System.Windows.Forms.Appearance.Button
        N_tan_odds07.AutoSize = True
        N_tan_odds07.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_tan_odds07.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_tan_odds07.Location = New System.Drawing.Point(277, 192)
        N_tan_odds07.Name = "N_tan_odds07"
        N_tan_odds07.Size = New System.Drawing.Size(41, 22)
        N_tan_odds07.TabIndex = 229
        N_tan_odds07.Text = "100.0"
        N_tan_odds07.UseVisualStyleBackColor = True
        '
        'TextBox68
        '
        TextBox68.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox68.Location = New System.Drawing.Point(968, 238)
        TextBox68.Name = "TextBox68"
        TextBox68.Size = New System.Drawing.Size(60, 18)
        TextBox68.TabIndex = 290
        TextBox68.Text = "100000"
        TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox69
        '
        TextBox69.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox69.Location = New System.Drawing.Point(968, 215)
        TextBox69.Name = "TextBox69"
        TextBox69.Size = New System.Drawing.Size(60, 18)
        TextBox69.TabIndex = 275
        TextBox69.Text = "100000"
        TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox70
        '
        TextBox70.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox70.Location = New System.Drawing.Point(968, 192)
        TextBox70.Name = "TextBox70"
        TextBox70.Size = New System.Drawing.Size(60, 18)
        TextBox70.TabIndex = 248
        TextBox70.Text = "100000"
        TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin09
        '
        N_waku_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin09.Location = New System.Drawing.Point(536, 238)
        N_waku_kin09.Name = "N_waku_kin09"
        N_waku_kin09.Size = New System.Drawing.Size(60, 18)
        N_waku_kin09.TabIndex = 278
        N_waku_kin09.Text = "100000"
        N_waku_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin08
        '
        N_waku_kin08.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin08.Location = New System.Drawing.Point(536, 215)
        N_waku_kin08.Name = "N_waku_kin08"
        N_waku_kin08.Size = New System.Drawing.Size(60, 18)
        N_waku_kin08.TabIndex = 263
        N_waku_kin08.Text = "100000"
        N_waku_kin08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_kin09
        '
        N_wide_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_kin09.Location = New System.Drawing.Point(644, 238)
        N_wide_kin09.Name = "N_wide_kin09"
        N_wide_kin09.Size = New System.Drawing.Size(60, 18)
        N_wide_kin09.TabIndex = 281
        N_wide_kin09.Text = "100000"
        N_wide_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin09
        '
        N_umaren_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_kin09.Location = New System.Drawing.Point(752, 238)
        N_umaren_kin09.Name = "N_umaren_kin09"
        N_umaren_kin09.Size = New System.Drawing.Size(60, 18)
        N_umaren_kin09.TabIndex = 284
        N_umaren_kin09.Text = "100000"
        N_umaren_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin09
        '
        N_umatan1_kin09.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_kin09.Location = New System.Drawing.Point(860, 238)
        N_umatan1_kin09.Name = "N_umatan1_kin09"
        N_umatan1_kin09.Size = New System.Drawing.Size(60, 18)
        N_umatan1_kin09.TabIndex = 287
        N_umatan1_kin09.Text = "100000"
        N_umatan1_kin09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Label66.BackColor = System.Drawing.Color.White
        Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label66.Location = New System.Drawing.Point(968, 181)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(60, 10)
        Label66.TabIndex = 228
        Label66.Text = "10000000"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds06
        '
        N_umatan2_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan2_odds06.AutoSize = True
        N_umatan2_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan2_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan2_odds06.Location = New System.Drawing.Point(926, 169)
        N_umatan2_odds06.Name = "N_umatan2_odds06"
        N_umatan2_odds06.Size = New System.Drawing.Size(41, 22)
        N_umatan2_odds06.TabIndex = 226
        N_umatan2_odds06.Text = "100.0"
        N_umatan2_odds06.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou06
        '
        N_umatan1_haitou06.BackColor = System.Drawing.Color.White
        N_umatan1_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umatan1_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_haitou06.Location = New System.Drawing.Point(860, 181)
        N_umatan1_haitou06.Name = "N_umatan1_haitou06"
        N_umatan1_haitou06.Size = New System.Drawing.Size(60, 10)
        N_umatan1_haitou06.TabIndex = 225
        N_umatan1_haitou06.Text = "10000000"
        N_umatan1_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_odds06
        '
        N_umatan1_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan1_odds06.AutoSize = True
        N_umatan1_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan1_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan1_odds06.Location = New System.Drawing.Point(818, 169)
        N_umatan1_odds06.Name = "N_umatan1_odds06"
        N_umatan1_odds06.Size = New System.Drawing.Size(41, 22)
        N_umatan1_odds06.TabIndex = 223
        N_umatan1_odds06.Text = "100.0"
        N_umatan1_odds06.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou06
        '
        N_umaren_haitou06.BackColor = System.Drawing.Color.White
        N_umaren_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umaren_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_haitou06.Location = New System.Drawing.Point(752, 181)
        N_umaren_haitou06.Name = "N_umaren_haitou06"
        N_umaren_haitou06.Size = New System.Drawing.Size(60, 10)
        N_umaren_haitou06.TabIndex = 222
        N_umaren_haitou06.Text = "10000000"
        N_umaren_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_odds06
        '
        N_umaren_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_umaren_odds06.AutoSize = True
        N_umaren_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umaren_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umaren_odds06.Location = New System.Drawing.Point(710, 169)
        N_umaren_odds06.Name = "N_umaren_odds06"
        N_umaren_odds06.Size = New System.Drawing.Size(41, 22)
        N_umaren_odds06.TabIndex = 220
        N_umaren_odds06.Text = "100.0"
        N_umaren_odds06.UseVisualStyleBackColor = True
        '
        'N_wide_haitou06
        '
        N_wide_haitou06.BackColor = System.Drawing.Color.White
        N_wide_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_wide_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_haitou06.Location = New System.Drawing.Point(644, 181)
        N_wide_haitou06.Name = "N_wide_haitou06"
        N_wide_haitou06.Size = New System.Drawing.Size(60, 10)
        N_wide_haitou06.TabIndex = 219
        N_wide_haitou06.Text = "10000000"
        N_wide_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_odds06
        '
        N_wide_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_wide_odds06.AutoSize = True
        N_wide_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_wide_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_wide_odds06.Location = New System.Drawing.Point(602, 169)
        N_wide_odds06.Name = "N_wide_odds06"
        N_wide_odds06.Size = New System.Drawing.Size(41, 22)
        N_wide_odds06.TabIndex = 217
        N_wide_odds06.Text = "100.0"
        N_wide_odds06.UseVisualStyleBackColor = True
        '
        'N_waku_haitou06
        '
        N_waku_haitou06.BackColor = System.Drawing.Color.White
        N_waku_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_waku_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_haitou06.Location = New System.Drawing.Point(536, 181)
        N_waku_haitou06.Name = "N_waku_haitou06"
        N_waku_haitou06.Size = New System.Drawing.Size(60, 10)
        N_waku_haitou06.TabIndex = 216
        N_waku_haitou06.Text = "10000000"
        N_waku_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds06
        '
        N_waku_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_waku_odds06.AutoSize = True
        N_waku_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_waku_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_waku_odds06.Location = New System.Drawing.Point(494, 169)
        N_waku_odds06.Name = "N_waku_odds06"
        N_waku_odds06.Size = New System.Drawing.Size(41, 22)
        N_waku_odds06.TabIndex = 214
        N_waku_odds06.Text = "100.0"
        N_waku_odds06.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Label71.BackColor = System.Drawing.Color.White
        Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label71.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label71.Location = New System.Drawing.Point(968, 158)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(60, 10)
        Label71.TabIndex = 213
        Label71.Text = "10000000"
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds05
        '
        N_umatan2_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan2_odds05.AutoSize = True
        N_umatan2_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan2_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan2_odds05.Location = New System.Drawing.Point(926, 147)
        N_umatan2_odds05.Name = "N_umatan2_odds05"
        N_umatan2_odds05.Size = New System.Drawing.Size(41, 22)
        N_umatan2_odds05.TabIndex = 211
        N_umatan2_odds05.Text = "100.0"
        N_umatan2_odds05.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou05
        '
        N_umatan1_haitou05.BackColor = System.Drawing.Color.White
        N_umatan1_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umatan1_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_haitou05.Location = New System.Drawing.Point(860, 158)
        N_umatan1_haitou05.Name = "N_umatan1_haitou05"
        N_umatan1_haitou05.Size = New System.Drawing.Size(60, 10)
        N_umatan1_haitou05.TabIndex = 210
        N_umatan1_haitou05.Text = "10000000"
        N_umatan1_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin05
        '
        N_umatan1_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_kin05.Location = New System.Drawing.Point(860, 146)
        N_umatan1_kin05.Name = "N_umatan1_kin05"
        N_umatan1_kin05.Size = New System.Drawing.Size(60, 18)
        N_umatan1_kin05.TabIndex = 209
        N_umatan1_kin05.Text = "100000"
        N_umatan1_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds05
        '
        N_umatan1_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan1_odds05.AutoSize = True
        N_umatan1_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan1_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan1_odds05.Location = New System.Drawing.Point(818, 146)
        N_umatan1_odds05.Name = "N_umatan1_odds05"
        N_umatan1_odds05.Size = New System.Drawing.Size(41, 22)
        N_umatan1_odds05.TabIndex = 208
        N_umatan1_odds05.Text = "100.0"
        N_umatan1_odds05.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou05
        '
        N_umaren_haitou05.BackColor = System.Drawing.Color.White
        N_umaren_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umaren_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_haitou05.Location = New System.Drawing.Point(752, 158)
        N_umaren_haitou05.Name = "N_umaren_haitou05"
        N_umaren_haitou05.Size = New System.Drawing.Size(60, 10)
        N_umaren_haitou05.TabIndex = 207
        N_umaren_haitou05.Text = "10000000"
        N_umaren_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin05
        '
        N_umaren_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_kin05.Location = New System.Drawing.Point(752, 146)
        N_umaren_kin05.Name = "N_umaren_kin05"
        N_umaren_kin05.Size = New System.Drawing.Size(60, 18)
        N_umaren_kin05.TabIndex = 206
        N_umaren_kin05.Text = "100000"
        N_umaren_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds05
        '
        N_umaren_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_umaren_odds05.AutoSize = True
        N_umaren_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umaren_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umaren_odds05.Location = New System.Drawing.Point(710, 146)
        N_umaren_odds05.Name = "N_umaren_odds05"
        N_umaren_odds05.Size = New System.Drawing.Size(41, 22)
        N_umaren_odds05.TabIndex = 205
        N_umaren_odds05.Text = "100.0"
        N_umaren_odds05.UseVisualStyleBackColor = True
        '
        'N_wide_haitou05
        '
        N_wide_haitou05.BackColor = System.Drawing.Color.White
        N_wide_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_wide_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_haitou05.Location = New System.Drawing.Point(644, 158)
        N_wide_haitou05.Name = "N_wide_haitou05"
        N_wide_haitou05.Size = New System.Drawing.Size(60, 10)
        N_wide_haitou05.TabIndex = 204
        N_wide_haitou05.Text = "10000000"
        N_wide_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin05
        '
        N_wide_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_kin05.Location = New System.Drawing.Point(644, 146)
        N_wide_kin05.Name = "N_wide_kin05"
        N_wide_kin05.Size = New System.Drawing.Size(60, 18)
        N_wide_kin05.TabIndex = 203
        N_wide_kin05.Text = "100000"
        N_wide_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds05
        '
        N_wide_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_wide_odds05.AutoSize = True
        N_wide_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_wide_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_wide_odds05.Location = New System.Drawing.Point(602, 146)
        N_wide_odds05.Name = "N_wide_odds05"
        N_wide_odds05.Size = New System.Drawing.Size(41, 22)
        N_wide_odds05.TabIndex = 202
        N_wide_odds05.Text = "100.0"
        N_wide_odds05.UseVisualStyleBackColor = True
        '
        'N_waku_haitou05
        '
        N_waku_haitou05.BackColor = System.Drawing.Color.White
        N_waku_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_waku_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_haitou05.Location = New System.Drawing.Point(536, 158)
        N_waku_haitou05.Name = "N_waku_haitou05"
        N_waku_haitou05.Size = New System.Drawing.Size(60, 10)
        N_waku_haitou05.TabIndex = 201
        N_waku_haitou05.Text = "10000000"
        N_waku_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_odds05
        '
        N_waku_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_waku_odds05.AutoSize = True
        N_waku_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_waku_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_waku_odds05.Location = New System.Drawing.Point(494, 146)
        N_waku_odds05.Name = "N_waku_odds05"
        N_waku_odds05.Size = New System.Drawing.Size(41, 22)
        N_waku_odds05.TabIndex = 199
        N_waku_odds05.Text = "100.0"
        N_waku_odds05.UseVisualStyleBackColor = True
        '
        'N_fuku_odds06
        '
        N_fuku_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_fuku_odds06.AutoSize = True
        N_fuku_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_fuku_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_fuku_odds06.Location = New System.Drawing.Point(385, 169)
        N_fuku_odds06.Name = "N_fuku_odds06"
        N_fuku_odds06.Size = New System.Drawing.Size(41, 22)
        N_fuku_odds06.TabIndex = 198
        N_fuku_odds06.Text = "100.0"
        N_fuku_odds06.UseVisualStyleBackColor = True
        '
        'N_fuku_odds05
        '
        N_fuku_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_fuku_odds05.AutoSize = True
        N_fuku_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_fuku_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_fuku_odds05.Location = New System.Drawing.Point(385, 146)
        N_fuku_odds05.Name = "N_fuku_odds05"
        N_fuku_odds05.Size = New System.Drawing.Size(41, 22)
        N_fuku_odds05.TabIndex = 197
        N_fuku_odds05.Text = "100.0"
        N_fuku_odds05.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou06
        '
        N_fuku_haitou06.BackColor = System.Drawing.Color.White
        N_fuku_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_fuku_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_haitou06.Location = New System.Drawing.Point(426, 181)
        N_fuku_haitou06.Name = "N_fuku_haitou06"
        N_fuku_haitou06.Size = New System.Drawing.Size(60, 10)
        N_fuku_haitou06.TabIndex = 196
        N_fuku_haitou06.Text = "10000000"
        N_fuku_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_haitou05
        '
        N_fuku_haitou05.BackColor = System.Drawing.Color.White
        N_fuku_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_fuku_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_haitou05.Location = New System.Drawing.Point(426, 158)
        N_fuku_haitou05.Name = "N_fuku_haitou05"
        N_fuku_haitou05.Size = New System.Drawing.Size(60, 10)
        N_fuku_haitou05.TabIndex = 195
        N_fuku_haitou05.Text = "10000000"
        N_fuku_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin06
        '
        N_fuku_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_kin06.Location = New System.Drawing.Point(426, 169)
        N_fuku_kin06.Name = "N_fuku_kin06"
        N_fuku_kin06.Size = New System.Drawing.Size(60, 18)
        N_fuku_kin06.TabIndex = 194
        N_fuku_kin06.Text = "100000"
        N_fuku_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_kin05
        '
        N_fuku_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_kin05.Location = New System.Drawing.Point(426, 146)
        N_fuku_kin05.Name = "N_fuku_kin05"
        N_fuku_kin05.Size = New System.Drawing.Size(60, 18)
        N_fuku_kin05.TabIndex = 193
        N_fuku_kin05.Text = "100000"
        N_fuku_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds06
        '
        N_tan_odds06.Appearance = System.Windows.Forms.Appearance.Button
        N_tan_odds06.AutoSize = True
        N_tan_odds06.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_tan_odds06.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_tan_odds06.Location = New System.Drawing.Point(277, 169)
        N_tan_odds06.Name = "N_tan_odds06"
        N_tan_odds06.Size = New System.Drawing.Size(41, 22)
        N_tan_odds06.TabIndex = 192
        N_tan_odds06.Text = "100.0"
        N_tan_odds06.UseVisualStyleBackColor = True
        '
        'N_tan_odds05
        '
        N_tan_odds05.Appearance = System.Windows.Forms.Appearance.Button
        N_tan_odds05.AutoSize = True
        N_tan_odds05.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_tan_odds05.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_tan_odds05.Location = New System.Drawing.Point(277, 146)
        N_tan_odds05.Name = "N_tan_odds05"
        N_tan_odds05.Size = New System.Drawing.Size(41, 22)
        N_tan_odds05.TabIndex = 191
        N_tan_odds05.Text = "100.0"
        N_tan_odds05.UseVisualStyleBackColor = True
        '
        'N_tan_haitou06
        '
        N_tan_haitou06.BackColor = System.Drawing.Color.White
        N_tan_haitou06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_tan_haitou06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_haitou06.Location = New System.Drawing.Point(318, 181)
        N_tan_haitou06.Name = "N_tan_haitou06"
        N_tan_haitou06.Size = New System.Drawing.Size(60, 10)
        N_tan_haitou06.TabIndex = 190
        N_tan_haitou06.Text = "10000000"
        N_tan_haitou06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_haitou05
        '
        N_tan_haitou05.BackColor = System.Drawing.Color.White
        N_tan_haitou05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_tan_haitou05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_haitou05.Location = New System.Drawing.Point(318, 158)
        N_tan_haitou05.Name = "N_tan_haitou05"
        N_tan_haitou05.Size = New System.Drawing.Size(60, 10)
        N_tan_haitou05.TabIndex = 189
        N_tan_haitou05.Text = "10000000"
        N_tan_haitou05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin06
        '
        N_tan_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_kin06.Location = New System.Drawing.Point(318, 169)
        N_tan_kin06.Name = "N_tan_kin06"
        N_tan_kin06.Size = New System.Drawing.Size(60, 18)
        N_tan_kin06.TabIndex = 188
        N_tan_kin06.Text = "100000"
        N_tan_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin05
        '
        N_tan_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_kin05.Location = New System.Drawing.Point(318, 146)
        N_tan_kin05.Name = "N_tan_kin05"
        N_tan_kin05.Size = New System.Drawing.Size(60, 18)
        N_tan_kin05.TabIndex = 187
        N_tan_kin05.Text = "100000"
        N_tan_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Label80.BackColor = System.Drawing.Color.White
        Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label80.Location = New System.Drawing.Point(968, 135)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(60, 10)
        Label80.TabIndex = 186
        Label80.Text = "10000000"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds04
        '
        N_umatan2_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan2_odds04.AutoSize = True
        N_umatan2_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan2_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan2_odds04.Location = New System.Drawing.Point(926, 123)
        N_umatan2_odds04.Name = "N_umatan2_odds04"
        N_umatan2_odds04.Size = New System.Drawing.Size(41, 22)
        N_umatan2_odds04.TabIndex = 184
        N_umatan2_odds04.Text = "100.0"
        N_umatan2_odds04.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou04
        '
        N_umatan1_haitou04.BackColor = System.Drawing.Color.White
        N_umatan1_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umatan1_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_haitou04.Location = New System.Drawing.Point(860, 135)
        N_umatan1_haitou04.Name = "N_umatan1_haitou04"
        N_umatan1_haitou04.Size = New System.Drawing.Size(60, 10)
        N_umatan1_haitou04.TabIndex = 183
        N_umatan1_haitou04.Text = "10000000"
        N_umatan1_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin04
        '
        N_umatan1_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umatan1_kin04.Location = New System.Drawing.Point(860, 123)
        N_umatan1_kin04.Name = "N_umatan1_kin04"
        N_umatan1_kin04.Size = New System.Drawing.Size(60, 18)
        N_umatan1_kin04.TabIndex = 182
        N_umatan1_kin04.Text = "100000"
        N_umatan1_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds04
        '
        N_umatan1_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_umatan1_odds04.AutoSize = True
        N_umatan1_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umatan1_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umatan1_odds04.Location = New System.Drawing.Point(818, 123)
        N_umatan1_odds04.Name = "N_umatan1_odds04"
        N_umatan1_odds04.Size = New System.Drawing.Size(41, 22)
        N_umatan1_odds04.TabIndex = 181
        N_umatan1_odds04.Text = "100.0"
        N_umatan1_odds04.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou04
        '
        N_umaren_haitou04.BackColor = System.Drawing.Color.White
        N_umaren_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_umaren_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_haitou04.Location = New System.Drawing.Point(752, 135)
        N_umaren_haitou04.Name = "N_umaren_haitou04"
        N_umaren_haitou04.Size = New System.Drawing.Size(60, 10)
        N_umaren_haitou04.TabIndex = 180
        N_umaren_haitou04.Text = "10000000"
        N_umaren_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin04
        '
        N_umaren_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_umaren_kin04.Location = New System.Drawing.Point(752, 123)
        N_umaren_kin04.Name = "N_umaren_kin04"
        N_umaren_kin04.Size = New System.Drawing.Size(60, 18)
        N_umaren_kin04.TabIndex = 179
        N_umaren_kin04.Text = "100000"
        N_umaren_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds04
        '
        N_umaren_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_umaren_odds04.AutoSize = True
        N_umaren_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_umaren_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_umaren_odds04.Location = New System.Drawing.Point(710, 123)
        N_umaren_odds04.Name = "N_umaren_odds04"
        N_umaren_odds04.Size = New System.Drawing.Size(41, 22)
        N_umaren_odds04.TabIndex = 178
        N_umaren_odds04.Text = "100.0"
        N_umaren_odds04.UseVisualStyleBackColor = True
        '
        'N_wide_haitou04
        '
        N_wide_haitou04.BackColor = System.Drawing.Color.White
        N_wide_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_wide_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_haitou04.Location = New System.Drawing.Point(644, 135)
        N_wide_haitou04.Name = "N_wide_haitou04"
        N_wide_haitou04.Size = New System.Drawing.Size(60, 10)
        N_wide_haitou04.TabIndex = 177
        N_wide_haitou04.Text = "10000000"
        N_wide_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin04
        '
        N_wide_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_wide_kin04.Location = New System.Drawing.Point(644, 123)
        N_wide_kin04.Name = "N_wide_kin04"
        N_wide_kin04.Size = New System.Drawing.Size(60, 18)
        N_wide_kin04.TabIndex = 176
        N_wide_kin04.Text = "100000"
        N_wide_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds04
        '
        N_wide_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_wide_odds04.AutoSize = True
        N_wide_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_wide_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_wide_odds04.Location = New System.Drawing.Point(602, 123)
        N_wide_odds04.Name = "N_wide_odds04"
        N_wide_odds04.Size = New System.Drawing.Size(41, 22)
        N_wide_odds04.TabIndex = 175
        N_wide_odds04.Text = "100.0"
        N_wide_odds04.UseVisualStyleBackColor = True
        '
        'N_waku_haitou04
        '
        N_waku_haitou04.BackColor = System.Drawing.Color.White
        N_waku_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_waku_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_haitou04.Location = New System.Drawing.Point(536, 135)
        N_waku_haitou04.Name = "N_waku_haitou04"
        N_waku_haitou04.Size = New System.Drawing.Size(60, 10)
        N_waku_haitou04.TabIndex = 174
        N_waku_haitou04.Text = "10000000"
        N_waku_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin04
        '
        N_waku_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin04.Location = New System.Drawing.Point(536, 123)
        N_waku_kin04.Name = "N_waku_kin04"
        N_waku_kin04.Size = New System.Drawing.Size(60, 18)
        N_waku_kin04.TabIndex = 173
        N_waku_kin04.Text = "100000"
        N_waku_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds04
        '
        N_waku_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_waku_odds04.AutoSize = True
        N_waku_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_waku_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_waku_odds04.Location = New System.Drawing.Point(494, 123)
        N_waku_odds04.Name = "N_waku_odds04"
        N_waku_odds04.Size = New System.Drawing.Size(41, 22)
        N_waku_odds04.TabIndex = 172
        N_waku_odds04.Text = "100.0"
        N_waku_odds04.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou04
        '
        N_fuku_haitou04.BackColor = System.Drawing.Color.White
        N_fuku_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_fuku_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_haitou04.Location = New System.Drawing.Point(427, 135)
        N_fuku_haitou04.Name = "N_fuku_haitou04"
        N_fuku_haitou04.Size = New System.Drawing.Size(60, 10)
        N_fuku_haitou04.TabIndex = 171
        N_fuku_haitou04.Text = "10000000"
        N_fuku_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin04
        '
        N_fuku_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_fuku_kin04.Location = New System.Drawing.Point(427, 123)
        N_fuku_kin04.Name = "N_fuku_kin04"
        N_fuku_kin04.Size = New System.Drawing.Size(60, 18)
        N_fuku_kin04.TabIndex = 170
        N_fuku_kin04.Text = "100000"
        N_fuku_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds04
        '
        N_fuku_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_fuku_odds04.AutoSize = True
        N_fuku_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_fuku_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_fuku_odds04.Location = New System.Drawing.Point(385, 123)
        N_fuku_odds04.Name = "N_fuku_odds04"
        N_fuku_odds04.Size = New System.Drawing.Size(41, 22)
        N_fuku_odds04.TabIndex = 169
        N_fuku_odds04.Text = "100.0"
        N_fuku_odds04.UseVisualStyleBackColor = True
        '
        'N_tan_haitou04
        '
        N_tan_haitou04.BackColor = System.Drawing.Color.White
        N_tan_haitou04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        N_tan_haitou04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_haitou04.Location = New System.Drawing.Point(318, 135)
        N_tan_haitou04.Name = "N_tan_haitou04"
        N_tan_haitou04.Size = New System.Drawing.Size(60, 10)
        N_tan_haitou04.TabIndex = 168
        N_tan_haitou04.Text = "10000000"
        N_tan_haitou04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin04
        '
        N_tan_kin04.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_tan_kin04.Location = New System.Drawing.Point(318, 123)
        N_tan_kin04.Name = "N_tan_kin04"
        N_tan_kin04.Size = New System.Drawing.Size(60, 18)
        N_tan_kin04.TabIndex = 167
        N_tan_kin04.Text = "100000"
        N_tan_kin04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds04
        '
        N_tan_odds04.Appearance = System.Windows.Forms.Appearance.Button
        N_tan_odds04.AutoSize = True
        N_tan_odds04.FlatAppearance.BorderColor = System.Drawing.Color.White
        N_tan_odds04.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        N_tan_odds04.Location = New System.Drawing.Point(277, 123)
        N_tan_odds04.Name = "N_tan_odds04"
        N_tan_odds04.Size = New System.Drawing.Size(41, 22)
        N_tan_odds04.TabIndex = 166
        N_tan_odds04.Text = "100.0"
        N_tan_odds04.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        TextBox26.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox26.Location = New System.Drawing.Point(968, 169)
        TextBox26.Name = "TextBox26"
        TextBox26.Size = New System.Drawing.Size(60, 18)
        TextBox26.TabIndex = 227
        TextBox26.Text = "100000"
        TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        TextBox27.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox27.Location = New System.Drawing.Point(968, 146)
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New System.Drawing.Size(60, 18)
        TextBox27.TabIndex = 212
        TextBox27.Text = "100000"
        TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        TextBox28.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TextBox28.Location = New System.Drawing.Point(968, 123)
        TextBox28.Name = "TextBox28"
        TextBox28.Size = New System.Drawing.Size(60, 18)
        TextBox28.TabIndex = 185
        TextBox28.Text = "100000"
        TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin06
        '
        N_waku_kin06.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin06.Location = New System.Drawing.Point(536, 169)
        N_waku_kin06.Name = "N_waku_kin06"
        N_waku_kin06.Size = New System.Drawing.Size(60, 18)
        N_waku_kin06.TabIndex = 215
        N_waku_kin06.Text = "100000"
        N_waku_kin06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin05
        '
        N_waku_kin05.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        N_waku_kin05.Location = New System.Drawing.Point(536, 146)
        N_waku_kin05.Name = "N_waku_kin05"
        N_waku_kin05.Size = New System.Drawing.Size(60, 18)
        N_waku_kin05.TabIndex = 200
        N_waku_kin05.Text = "100000"
        N_waku_kin05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub
End Class
