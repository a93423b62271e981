Option Strict On
Imports System.Runtime.Serialization     'DataContractシリアライザ

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'N_umaban09
        '
        Me.N_umaban09.Location = New System.Drawing.Point(18, 238)
        Me.N_umaban09.Name = "N_umaban09"
        Me.N_umaban09.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban09.TabIndex = 63
        Me.N_umaban09.Text = "9"
        Me.N_umaban09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban08
        '
        Me.N_umaban08.BackColor = System.Drawing.Color.White
        Me.N_umaban08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban08.Location = New System.Drawing.Point(18, 215)
        Me.N_umaban08.Name = "N_umaban08"
        Me.N_umaban08.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban08.TabIndex = 62
        Me.N_umaban08.Text = "8"
        Me.N_umaban08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban07
        '
        Me.N_umaban07.BackColor = System.Drawing.Color.White
        Me.N_umaban07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban07.Location = New System.Drawing.Point(18, 192)
        Me.N_umaban07.Name = "N_umaban07"
        Me.N_umaban07.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban07.TabIndex = 61
        Me.N_umaban07.Text = "7"
        Me.N_umaban07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban06
        '
        Me.N_umaban06.BackColor = System.Drawing.Color.White
        Me.N_umaban06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban06.Location = New System.Drawing.Point(18, 169)
        Me.N_umaban06.Name = "N_umaban06"
        Me.N_umaban06.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban06.TabIndex = 60
        Me.N_umaban06.Text = "6"
        Me.N_umaban06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban05
        '
        Me.N_umaban05.BackColor = System.Drawing.Color.White
        Me.N_umaban05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban05.Location = New System.Drawing.Point(18, 146)
        Me.N_umaban05.Name = "N_umaban05"
        Me.N_umaban05.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban05.TabIndex = 59
        Me.N_umaban05.Text = "5"
        Me.N_umaban05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban04
        '
        Me.N_umaban04.BackColor = System.Drawing.Color.White
        Me.N_umaban04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban04.Location = New System.Drawing.Point(18, 123)
        Me.N_umaban04.Name = "N_umaban04"
        Me.N_umaban04.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban04.TabIndex = 58
        Me.N_umaban04.Text = "4"
        Me.N_umaban04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban03
        '
        Me.N_umaban03.BackColor = System.Drawing.Color.White
        Me.N_umaban03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban03.Location = New System.Drawing.Point(18, 100)
        Me.N_umaban03.Name = "N_umaban03"
        Me.N_umaban03.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban03.TabIndex = 57
        Me.N_umaban03.Text = "3"
        Me.N_umaban03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umaban02
        '
        Me.N_umaban02.BackColor = System.Drawing.Color.White
        Me.N_umaban02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban02.Location = New System.Drawing.Point(18, 77)
        Me.N_umaban02.Name = "N_umaban02"
        Me.N_umaban02.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban02.TabIndex = 56
        Me.N_umaban02.Text = "2"
        Me.N_umaban02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_jiku03
        '
        Me.N_jiku03.AutoSize = True
        Me.N_jiku03.Location = New System.Drawing.Point(260, 105)
        Me.N_jiku03.Name = "N_jiku03"
        Me.N_jiku03.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku03.TabIndex = 55
        Me.N_jiku03.TabStop = True
        Me.N_jiku03.UseVisualStyleBackColor = True
        '
        'N_jiku02
        '
        Me.N_jiku02.AutoSize = True
        Me.N_jiku02.Location = New System.Drawing.Point(260, 82)
        Me.N_jiku02.Name = "N_jiku02"
        Me.N_jiku02.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku02.TabIndex = 54
        Me.N_jiku02.TabStop = True
        Me.N_jiku02.UseVisualStyleBackColor = True
        '
        'N_tan_kin03
        '
        Me.N_tan_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin03.Location = New System.Drawing.Point(318, 100)
        Me.N_tan_kin03.Name = "N_tan_kin03"
        Me.N_tan_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin03.TabIndex = 53
        Me.N_tan_kin03.Text = "100000"
        Me.N_tan_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_kin02
        '
        Me.N_tan_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin02.Location = New System.Drawing.Point(318, 77)
        Me.N_tan_kin02.Name = "N_tan_kin02"
        Me.N_tan_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin02.TabIndex = 52
        Me.N_tan_kin02.Text = "100000"
        Me.N_tan_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku18
        '
        Me.N_waku18.BackColor = System.Drawing.Color.White
        Me.N_waku18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku18.Location = New System.Drawing.Point(7, 445)
        Me.N_waku18.Name = "N_waku18"
        Me.N_waku18.Size = New System.Drawing.Size(12, 24)
        Me.N_waku18.TabIndex = 51
        Me.N_waku18.Text = "8"
        Me.N_waku18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku17
        '
        Me.N_waku17.BackColor = System.Drawing.Color.White
        Me.N_waku17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku17.Location = New System.Drawing.Point(7, 422)
        Me.N_waku17.Name = "N_waku17"
        Me.N_waku17.Size = New System.Drawing.Size(12, 24)
        Me.N_waku17.TabIndex = 50
        Me.N_waku17.Text = "8"
        Me.N_waku17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku16
        '
        Me.N_waku16.BackColor = System.Drawing.Color.White
        Me.N_waku16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku16.Location = New System.Drawing.Point(7, 399)
        Me.N_waku16.Name = "N_waku16"
        Me.N_waku16.Size = New System.Drawing.Size(12, 24)
        Me.N_waku16.TabIndex = 49
        Me.N_waku16.Text = "8"
        Me.N_waku16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku15
        '
        Me.N_waku15.BackColor = System.Drawing.Color.White
        Me.N_waku15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku15.Location = New System.Drawing.Point(7, 376)
        Me.N_waku15.Name = "N_waku15"
        Me.N_waku15.Size = New System.Drawing.Size(12, 24)
        Me.N_waku15.TabIndex = 48
        Me.N_waku15.Text = "7"
        Me.N_waku15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku14
        '
        Me.N_waku14.BackColor = System.Drawing.Color.White
        Me.N_waku14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku14.Location = New System.Drawing.Point(7, 353)
        Me.N_waku14.Name = "N_waku14"
        Me.N_waku14.Size = New System.Drawing.Size(12, 24)
        Me.N_waku14.TabIndex = 47
        Me.N_waku14.Text = "7"
        Me.N_waku14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku13
        '
        Me.N_waku13.BackColor = System.Drawing.Color.White
        Me.N_waku13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku13.Location = New System.Drawing.Point(7, 330)
        Me.N_waku13.Name = "N_waku13"
        Me.N_waku13.Size = New System.Drawing.Size(12, 24)
        Me.N_waku13.TabIndex = 46
        Me.N_waku13.Text = "7"
        Me.N_waku13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku12
        '
        Me.N_waku12.BackColor = System.Drawing.Color.White
        Me.N_waku12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku12.Location = New System.Drawing.Point(7, 307)
        Me.N_waku12.Name = "N_waku12"
        Me.N_waku12.Size = New System.Drawing.Size(12, 24)
        Me.N_waku12.TabIndex = 45
        Me.N_waku12.Text = "6"
        Me.N_waku12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku11
        '
        Me.N_waku11.BackColor = System.Drawing.Color.White
        Me.N_waku11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku11.Location = New System.Drawing.Point(7, 284)
        Me.N_waku11.Name = "N_waku11"
        Me.N_waku11.Size = New System.Drawing.Size(12, 24)
        Me.N_waku11.TabIndex = 44
        Me.N_waku11.Text = "6"
        Me.N_waku11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku10
        '
        Me.N_waku10.BackColor = System.Drawing.Color.White
        Me.N_waku10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku10.Location = New System.Drawing.Point(7, 261)
        Me.N_waku10.Name = "N_waku10"
        Me.N_waku10.Size = New System.Drawing.Size(12, 24)
        Me.N_waku10.TabIndex = 43
        Me.N_waku10.Text = "5"
        Me.N_waku10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku09
        '
        Me.N_waku09.BackColor = System.Drawing.Color.White
        Me.N_waku09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku09.Location = New System.Drawing.Point(7, 238)
        Me.N_waku09.Name = "N_waku09"
        Me.N_waku09.Size = New System.Drawing.Size(12, 24)
        Me.N_waku09.TabIndex = 42
        Me.N_waku09.Text = "5"
        Me.N_waku09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku08
        '
        Me.N_waku08.BackColor = System.Drawing.Color.White
        Me.N_waku08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku08.Location = New System.Drawing.Point(7, 215)
        Me.N_waku08.Name = "N_waku08"
        Me.N_waku08.Size = New System.Drawing.Size(12, 24)
        Me.N_waku08.TabIndex = 41
        Me.N_waku08.Text = "4"
        Me.N_waku08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku07
        '
        Me.N_waku07.BackColor = System.Drawing.Color.White
        Me.N_waku07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku07.Location = New System.Drawing.Point(7, 192)
        Me.N_waku07.Name = "N_waku07"
        Me.N_waku07.Size = New System.Drawing.Size(12, 24)
        Me.N_waku07.TabIndex = 40
        Me.N_waku07.Text = "4"
        Me.N_waku07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku06
        '
        Me.N_waku06.BackColor = System.Drawing.Color.White
        Me.N_waku06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku06.Location = New System.Drawing.Point(7, 169)
        Me.N_waku06.Name = "N_waku06"
        Me.N_waku06.Size = New System.Drawing.Size(12, 24)
        Me.N_waku06.TabIndex = 39
        Me.N_waku06.Text = "3"
        Me.N_waku06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku05
        '
        Me.N_waku05.BackColor = System.Drawing.Color.White
        Me.N_waku05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku05.Location = New System.Drawing.Point(7, 146)
        Me.N_waku05.Name = "N_waku05"
        Me.N_waku05.Size = New System.Drawing.Size(12, 24)
        Me.N_waku05.TabIndex = 38
        Me.N_waku05.Text = "3"
        Me.N_waku05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku04
        '
        Me.N_waku04.BackColor = System.Drawing.Color.White
        Me.N_waku04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku04.Location = New System.Drawing.Point(7, 123)
        Me.N_waku04.Name = "N_waku04"
        Me.N_waku04.Size = New System.Drawing.Size(12, 24)
        Me.N_waku04.TabIndex = 37
        Me.N_waku04.Text = "2"
        Me.N_waku04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku03
        '
        Me.N_waku03.BackColor = System.Drawing.Color.White
        Me.N_waku03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku03.Location = New System.Drawing.Point(7, 100)
        Me.N_waku03.Name = "N_waku03"
        Me.N_waku03.Size = New System.Drawing.Size(12, 24)
        Me.N_waku03.TabIndex = 36
        Me.N_waku03.Text = "2"
        Me.N_waku03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku02
        '
        Me.N_waku02.BackColor = System.Drawing.Color.White
        Me.N_waku02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku02.Location = New System.Drawing.Point(7, 77)
        Me.N_waku02.Name = "N_waku02"
        Me.N_waku02.Size = New System.Drawing.Size(12, 24)
        Me.N_waku02.TabIndex = 35
        Me.N_waku02.Text = "1"
        Me.N_waku02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_umatan2_haitou01
        '
        Me.N_umatan2_haitou01.BackColor = System.Drawing.Color.White
        Me.N_umatan2_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan2_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan2_haitou01.Location = New System.Drawing.Point(968, 66)
        Me.N_umatan2_haitou01.Name = "N_umatan2_haitou01"
        Me.N_umatan2_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan2_haitou01.TabIndex = 34
        Me.N_umatan2_haitou01.Text = "10000000"
        Me.N_umatan2_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan2_odds01
        '
        Me.N_umatan2_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan2_odds01.AutoSize = True
        Me.N_umatan2_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan2_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan2_odds01.Location = New System.Drawing.Point(926, 54)
        Me.N_umatan2_odds01.Name = "N_umatan2_odds01"
        Me.N_umatan2_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan2_odds01.TabIndex = 32
        Me.N_umatan2_odds01.Text = "100.0"
        Me.N_umatan2_odds01.UseVisualStyleBackColor = True
        '
        'N_umatan1_haitou01
        '
        Me.N_umatan1_haitou01.BackColor = System.Drawing.Color.White
        Me.N_umatan1_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umatan1_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_haitou01.Location = New System.Drawing.Point(860, 66)
        Me.N_umatan1_haitou01.Name = "N_umatan1_haitou01"
        Me.N_umatan1_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_umatan1_haitou01.TabIndex = 30
        Me.N_umatan1_haitou01.Text = "10000000"
        Me.N_umatan1_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umatan1_kin01
        '
        Me.N_umatan1_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin01.Location = New System.Drawing.Point(860, 54)
        Me.N_umatan1_kin01.Name = "N_umatan1_kin01"
        Me.N_umatan1_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin01.TabIndex = 29
        Me.N_umatan1_kin01.Text = "100000"
        Me.N_umatan1_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_odds01
        '
        Me.N_umatan1_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umatan1_odds01.AutoSize = True
        Me.N_umatan1_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umatan1_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umatan1_odds01.Location = New System.Drawing.Point(818, 54)
        Me.N_umatan1_odds01.Name = "N_umatan1_odds01"
        Me.N_umatan1_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_umatan1_odds01.TabIndex = 28
        Me.N_umatan1_odds01.Text = "100.0"
        Me.N_umatan1_odds01.UseVisualStyleBackColor = True
        '
        'N_umaren_haitou01
        '
        Me.N_umaren_haitou01.BackColor = System.Drawing.Color.White
        Me.N_umaren_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaren_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_haitou01.Location = New System.Drawing.Point(752, 66)
        Me.N_umaren_haitou01.Name = "N_umaren_haitou01"
        Me.N_umaren_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_umaren_haitou01.TabIndex = 26
        Me.N_umaren_haitou01.Text = "10000000"
        Me.N_umaren_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_umaren_kin01
        '
        Me.N_umaren_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin01.Location = New System.Drawing.Point(752, 54)
        Me.N_umaren_kin01.Name = "N_umaren_kin01"
        Me.N_umaren_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin01.TabIndex = 25
        Me.N_umaren_kin01.Text = "100000"
        Me.N_umaren_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_odds01
        '
        Me.N_umaren_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_umaren_odds01.AutoSize = True
        Me.N_umaren_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_umaren_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_umaren_odds01.Location = New System.Drawing.Point(710, 54)
        Me.N_umaren_odds01.Name = "N_umaren_odds01"
        Me.N_umaren_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_umaren_odds01.TabIndex = 24
        Me.N_umaren_odds01.Text = "100.0"
        Me.N_umaren_odds01.UseVisualStyleBackColor = True
        '
        'N_wide_haitou01
        '
        Me.N_wide_haitou01.BackColor = System.Drawing.Color.White
        Me.N_wide_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_wide_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_haitou01.Location = New System.Drawing.Point(644, 66)
        Me.N_wide_haitou01.Name = "N_wide_haitou01"
        Me.N_wide_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_wide_haitou01.TabIndex = 22
        Me.N_wide_haitou01.Text = "10000000"
        Me.N_wide_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_wide_kin01
        '
        Me.N_wide_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin01.Location = New System.Drawing.Point(644, 54)
        Me.N_wide_kin01.Name = "N_wide_kin01"
        Me.N_wide_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin01.TabIndex = 21
        Me.N_wide_kin01.Text = "100000"
        Me.N_wide_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_odds01
        '
        Me.N_wide_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_wide_odds01.AutoSize = True
        Me.N_wide_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_wide_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_wide_odds01.Location = New System.Drawing.Point(602, 54)
        Me.N_wide_odds01.Name = "N_wide_odds01"
        Me.N_wide_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_wide_odds01.TabIndex = 20
        Me.N_wide_odds01.Text = "100.0"
        Me.N_wide_odds01.UseVisualStyleBackColor = True
        '
        'N_waku_haitou01
        '
        Me.N_waku_haitou01.BackColor = System.Drawing.Color.White
        Me.N_waku_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_haitou01.Location = New System.Drawing.Point(536, 66)
        Me.N_waku_haitou01.Name = "N_waku_haitou01"
        Me.N_waku_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_waku_haitou01.TabIndex = 18
        Me.N_waku_haitou01.Text = "10000000"
        Me.N_waku_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_waku_kin01
        '
        Me.N_waku_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin01.Location = New System.Drawing.Point(536, 54)
        Me.N_waku_kin01.Name = "N_waku_kin01"
        Me.N_waku_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin01.TabIndex = 17
        Me.N_waku_kin01.Text = "100000"
        Me.N_waku_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_odds01
        '
        Me.N_waku_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_waku_odds01.AutoSize = True
        Me.N_waku_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_waku_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_waku_odds01.Location = New System.Drawing.Point(494, 54)
        Me.N_waku_odds01.Name = "N_waku_odds01"
        Me.N_waku_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_waku_odds01.TabIndex = 16
        Me.N_waku_odds01.Text = "100.0"
        Me.N_waku_odds01.UseVisualStyleBackColor = True
        '
        'N_fuku_haitou01
        '
        Me.N_fuku_haitou01.BackColor = System.Drawing.Color.White
        Me.N_fuku_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_fuku_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_haitou01.Location = New System.Drawing.Point(427, 66)
        Me.N_fuku_haitou01.Name = "N_fuku_haitou01"
        Me.N_fuku_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_fuku_haitou01.TabIndex = 14
        Me.N_fuku_haitou01.Text = "10000000"
        Me.N_fuku_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_fuku_kin01
        '
        Me.N_fuku_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_fuku_kin01.Location = New System.Drawing.Point(427, 54)
        Me.N_fuku_kin01.Name = "N_fuku_kin01"
        Me.N_fuku_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_fuku_kin01.TabIndex = 13
        Me.N_fuku_kin01.Text = "100000"
        Me.N_fuku_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_fuku_odds01
        '
        Me.N_fuku_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_fuku_odds01.AutoSize = True
        Me.N_fuku_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_fuku_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_fuku_odds01.Location = New System.Drawing.Point(385, 54)
        Me.N_fuku_odds01.Name = "N_fuku_odds01"
        Me.N_fuku_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_fuku_odds01.TabIndex = 12
        Me.N_fuku_odds01.Text = "100.0"
        Me.N_fuku_odds01.UseVisualStyleBackColor = True
        '
        'N_tan_haitou01
        '
        Me.N_tan_haitou01.BackColor = System.Drawing.Color.White
        Me.N_tan_haitou01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_tan_haitou01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_haitou01.Location = New System.Drawing.Point(318, 66)
        Me.N_tan_haitou01.Name = "N_tan_haitou01"
        Me.N_tan_haitou01.Size = New System.Drawing.Size(60, 10)
        Me.N_tan_haitou01.TabIndex = 10
        Me.N_tan_haitou01.Text = "10000000"
        Me.N_tan_haitou01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N_tan_kin01
        '
        Me.N_tan_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_tan_kin01.Location = New System.Drawing.Point(318, 54)
        Me.N_tan_kin01.Name = "N_tan_kin01"
        Me.N_tan_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_tan_kin01.TabIndex = 9
        Me.N_tan_kin01.Text = "100000"
        Me.N_tan_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_tan_odds01
        '
        Me.N_tan_odds01.Appearance = System.Windows.Forms.Appearance.Button
        Me.N_tan_odds01.AutoSize = True
        Me.N_tan_odds01.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.N_tan_odds01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.N_tan_odds01.Location = New System.Drawing.Point(277, 54)
        Me.N_tan_odds01.Name = "N_tan_odds01"
        Me.N_tan_odds01.Size = New System.Drawing.Size(41, 22)
        Me.N_tan_odds01.TabIndex = 8
        Me.N_tan_odds01.Text = "100.0"
        Me.N_tan_odds01.UseVisualStyleBackColor = True
        '
        'N_jiku01
        '
        Me.N_jiku01.AutoSize = True
        Me.N_jiku01.Location = New System.Drawing.Point(260, 58)
        Me.N_jiku01.Name = "N_jiku01"
        Me.N_jiku01.Size = New System.Drawing.Size(14, 13)
        Me.N_jiku01.TabIndex = 7
        Me.N_jiku01.TabStop = True
        Me.N_jiku01.UseVisualStyleBackColor = True
        '
        'N_kisyu01
        '
        Me.N_kisyu01.BackColor = System.Drawing.Color.White
        Me.N_kisyu01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_kisyu01.Location = New System.Drawing.Point(174, 54)
        Me.N_kisyu01.Name = "N_kisyu01"
        Me.N_kisyu01.Size = New System.Drawing.Size(80, 24)
        Me.N_kisyu01.TabIndex = 6
        Me.N_kisyu01.Text = "あいうえおかき"
        Me.N_kisyu01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_umaban01
        '
        Me.N_umaban01.BackColor = System.Drawing.Color.White
        Me.N_umaban01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_umaban01.Location = New System.Drawing.Point(18, 54)
        Me.N_umaban01.Name = "N_umaban01"
        Me.N_umaban01.Size = New System.Drawing.Size(24, 24)
        Me.N_umaban01.TabIndex = 5
        Me.N_umaban01.Text = "1"
        Me.N_umaban01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_waku01
        '
        Me.N_waku01.BackColor = System.Drawing.Color.White
        Me.N_waku01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_waku01.Location = New System.Drawing.Point(7, 54)
        Me.N_waku01.Name = "N_waku01"
        Me.N_waku01.Size = New System.Drawing.Size(12, 24)
        Me.N_waku01.TabIndex = 4
        Me.N_waku01.Text = "1"
        Me.N_waku01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_uma_name01
        '
        Me.N_uma_name01.BackColor = System.Drawing.Color.White
        Me.N_uma_name01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.N_uma_name01.Location = New System.Drawing.Point(41, 54)
        Me.N_uma_name01.Name = "N_uma_name01"
        Me.N_uma_name01.Size = New System.Drawing.Size(134, 24)
        Me.N_uma_name01.TabIndex = 3
        Me.N_uma_name01.Text = "アイウエオカキクケコサシス"
        Me.N_uma_name01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_btn_odds_update
        '
        Me.N_btn_odds_update.Location = New System.Drawing.Point(201, 5)
        Me.N_btn_odds_update.Name = "N_btn_odds_update"
        Me.N_btn_odds_update.Size = New System.Drawing.Size(56, 23)
        Me.N_btn_odds_update.TabIndex = 2
        Me.N_btn_odds_update.Text = "更新"
        Me.N_btn_odds_update.UseVisualStyleBackColor = True
        '
        'N_RaceNo
        '
        Me.N_RaceNo.FormattingEnabled = True
        Me.N_RaceNo.Location = New System.Drawing.Point(142, 6)
        Me.N_RaceNo.Name = "N_RaceNo"
        Me.N_RaceNo.Size = New System.Drawing.Size(53, 20)
        Me.N_RaceNo.TabIndex = 1
        '
        'N_kaisai
        '
        Me.N_kaisai.FormattingEnabled = True
        Me.N_kaisai.Location = New System.Drawing.Point(6, 6)
        Me.N_kaisai.Name = "N_kaisai"
        Me.N_kaisai.Size = New System.Drawing.Size(130, 20)
        Me.N_kaisai.TabIndex = 0
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(968, 100)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 18)
        Me.TextBox8.TabIndex = 164
        Me.TextBox8.Text = "100000"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(968, 77)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 18)
        Me.TextBox3.TabIndex = 149
        Me.TextBox3.Text = "100000"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan2_kin01
        '
        Me.N_umatan2_kin01.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan2_kin01.Location = New System.Drawing.Point(968, 54)
        Me.N_umatan2_kin01.Name = "N_umatan2_kin01"
        Me.N_umatan2_kin01.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan2_kin01.TabIndex = 33
        Me.N_umatan2_kin01.Text = "100000"
        Me.N_umatan2_kin01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin03
        '
        Me.N_waku_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin03.Location = New System.Drawing.Point(536, 100)
        Me.N_waku_kin03.Name = "N_waku_kin03"
        Me.N_waku_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin03.TabIndex = 152
        Me.N_waku_kin03.Text = "100000"
        Me.N_waku_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_waku_kin02
        '
        Me.N_waku_kin02.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_waku_kin02.Location = New System.Drawing.Point(536, 77)
        Me.N_waku_kin02.Name = "N_waku_kin02"
        Me.N_waku_kin02.Size = New System.Drawing.Size(60, 18)
        Me.N_waku_kin02.TabIndex = 133
        Me.N_waku_kin02.Text = "100000"
        Me.N_waku_kin02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_wide_kin03
        '
        Me.N_wide_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_wide_kin03.Location = New System.Drawing.Point(644, 100)
        Me.N_wide_kin03.Name = "N_wide_kin03"
        Me.N_wide_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_wide_kin03.TabIndex = 155
        Me.N_wide_kin03.Text = "100000"
        Me.N_wide_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umaren_kin03
        '
        Me.N_umaren_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umaren_kin03.Location = New System.Drawing.Point(752, 100)
        Me.N_umaren_kin03.Name = "N_umaren_kin03"
        Me.N_umaren_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_umaren_kin03.TabIndex = 158
        Me.N_umaren_kin03.Text = "100000"
        Me.N_umaren_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'N_umatan1_kin03
        '
        Me.N_umatan1_kin03.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N_umatan1_kin03.Location = New System.Drawing.Point(860, 100)
        Me.N_umatan1_kin03.Name = "N_umatan1_kin03"
        Me.N_umatan1_kin03.Size = New System.Drawing.Size(60, 18)
        Me.N_umatan1_kin03.TabIndex = 161
        Me.N_umatan1_kin03.Text = "100000"
        Me.N_umatan1_kin03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'user_ansho4
        '
        Me.user_ansho4.Location = New System.Drawing.Point(328, 250)
        Me.user_ansho4.Name = "user_ansho4"
        Me.user_ansho4.Size = New System.Drawing.Size(70, 19)
        Me.user_ansho4.TabIndex = 25
        Me.user_ansho4.Visible = False
        '
        'user_kno4
        '
        Me.user_kno4.Location = New System.Drawing.Point(328, 225)
        Me.user_kno4.Name = "user_kno4"
        Me.user_kno4.Size = New System.Drawing.Size(70, 19)
        Me.user_kno4.TabIndex = 24
        Me.user_kno4.Visible = False
        '
        'user_pw4
        '
        Me.user_pw4.Location = New System.Drawing.Point(328, 200)
        Me.user_pw4.Name = "user_pw4"
        Me.user_pw4.Size = New System.Drawing.Size(70, 19)
        Me.user_pw4.TabIndex = 23
        Me.user_pw4.Visible = False
        '
        'user_id4
        '
        Me.user_id4.Location = New System.Drawing.Point(328, 175)
        Me.user_id4.Name = "user_id4"
        Me.user_id4.Size = New System.Drawing.Size(70, 19)
        Me.user_id4.TabIndex = 22
        Me.user_id4.Visible = False
        '
        'user_id_name4
        '
        Me.user_id_name4.Location = New System.Drawing.Point(328, 150)
        Me.user_id_name4.Name = "user_id_name4"
        Me.user_id_name4.Size = New System.Drawing.Size(70, 19)
        Me.user_id_name4.TabIndex = 21
        Me.user_id_name4.Visible = False
        '
        'user_ansho3
        '
        Me.user_ansho3.Location = New System.Drawing.Point(252, 250)
        Me.user_ansho3.Name = "user_ansho3"
        Me.user_ansho3.Size = New System.Drawing.Size(70, 19)
        Me.user_ansho3.TabIndex = 20
        Me.user_ansho3.Visible = False
        '
        'user_kno3
        '
        Me.user_kno3.Location = New System.Drawing.Point(252, 225)
        Me.user_kno3.Name = "user_kno3"
        Me.user_kno3.Size = New System.Drawing.Size(70, 19)
        Me.user_kno3.TabIndex = 19
        Me.user_kno3.Visible = False
        '
        'user_pw3
        '
        Me.user_pw3.Location = New System.Drawing.Point(252, 200)
        Me.user_pw3.Name = "user_pw3"
        Me.user_pw3.Size = New System.Drawing.Size(70, 19)
        Me.user_pw3.TabIndex = 18
        Me.user_pw3.Visible = False
        '
        'user_id3
        '
        Me.user_id3.Location = New System.Drawing.Point(252, 175)
        Me.user_id3.Name = "user_id3"
        Me.user_id3.Size = New System.Drawing.Size(70, 19)
        Me.user_id3.TabIndex = 17
        Me.user_id3.Visible = False
        '
        'user_id_name3
        '
        Me.user_id_name3.Location = New System.Drawing.Point(252, 150)
        Me.user_id_name3.Name = "user_id_name3"
        Me.user_id_name3.Size = New System.Drawing.Size(70, 19)
        Me.user_id_name3.TabIndex = 16
        Me.user_id_name3.Visible = False
        '
        'user_ansho2
        '
        Me.user_ansho2.Location = New System.Drawing.Point(176, 250)
        Me.user_ansho2.Name = "user_ansho2"
        Me.user_ansho2.Size = New System.Drawing.Size(70, 19)
        Me.user_ansho2.TabIndex = 15
        Me.user_ansho2.Visible = False
        '
        'user_kno2
        '
        Me.user_kno2.Location = New System.Drawing.Point(176, 225)
        Me.user_kno2.Name = "user_kno2"
        Me.user_kno2.Size = New System.Drawing.Size(70, 19)
        Me.user_kno2.TabIndex = 14
        Me.user_kno2.Visible = False
        '
        'user_pw2
        '
        Me.user_pw2.Location = New System.Drawing.Point(176, 200)
        Me.user_pw2.Name = "user_pw2"
        Me.user_pw2.Size = New System.Drawing.Size(70, 19)
        Me.user_pw2.TabIndex = 13
        Me.user_pw2.Visible = False
        '
        'user_id2
        '
        Me.user_id2.Location = New System.Drawing.Point(176, 175)
        Me.user_id2.Name = "user_id2"
        Me.user_id2.Size = New System.Drawing.Size(70, 19)
        Me.user_id2.TabIndex = 12
        Me.user_id2.Visible = False
        '
        'user_id_name2
        '
        Me.user_id_name2.Location = New System.Drawing.Point(176, 150)
        Me.user_id_name2.Name = "user_id_name2"
    End Sub

#End Region


End Class
