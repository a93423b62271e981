Partial Class Main
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'user_id_name2
        '
        Me.user_id_name2.Size = New System.Drawing.Size(70, 19)
        Me.user_id_name2.TabIndex = 11
        Me.user_id_name2.Visible = False
        '
        'user_ansho1
        '
        Me.user_ansho1.Location = New System.Drawing.Point(100, 250)
        Me.user_ansho1.Name = "user_ansho1"
        Me.user_ansho1.Size = New System.Drawing.Size(70, 19)
        Me.user_ansho1.TabIndex = 10
        Me.user_ansho1.Visible = False
        '
        'user_kno1
        '
        Me.user_kno1.Location = New System.Drawing.Point(100, 225)
        Me.user_kno1.Name = "user_kno1"
        Me.user_kno1.Size = New System.Drawing.Size(70, 19)
        Me.user_kno1.TabIndex = 9
        Me.user_kno1.Visible = False
        '
        'user_pw1
        '
        Me.user_pw1.Location = New System.Drawing.Point(100, 200)
        Me.user_pw1.Name = "user_pw1"
        Me.user_pw1.Size = New System.Drawing.Size(70, 19)
        Me.user_pw1.TabIndex = 8
        Me.user_pw1.Visible = False
        '
        'user_id1
        '
        Me.user_id1.Location = New System.Drawing.Point(100, 175)
        Me.user_id1.Name = "user_id1"
        Me.user_id1.Size = New System.Drawing.Size(70, 19)
        Me.user_id1.TabIndex = 7
        Me.user_id1.Visible = False
        '
        'user_id_name1
        '
        Me.user_id_name1.Location = New System.Drawing.Point(100, 150)
        Me.user_id_name1.Name = "user_id_name1"
        Me.user_id_name1.Size = New System.Drawing.Size(70, 19)
        Me.user_id_name1.TabIndex = 6
        Me.user_id_name1.Visible = False
        '
        'user_ansho0
        '
        Me.user_ansho0.Location = New System.Drawing.Point(24, 250)
        Me.user_ansho0.Name = "user_ansho0"
        Me.user_ansho0.Size = New System.Drawing.Size(70, 19)
        Me.user_ansho0.TabIndex = 5
        Me.user_ansho0.Visible = False
        '
        'user_kno0
        '
        Me.user_kno0.Location = New System.Drawing.Point(24, 225)
        Me.user_kno0.Name = "user_kno0"
        Me.user_kno0.Size = New System.Drawing.Size(70, 19)
        Me.user_kno0.TabIndex = 4
        Me.user_kno0.Visible = False
        '
        'user_pw0
        '
        Me.user_pw0.Location = New System.Drawing.Point(24, 200)
        Me.user_pw0.Name = "user_pw0"
        Me.user_pw0.Size = New System.Drawing.Size(70, 19)
        Me.user_pw0.TabIndex = 3
        Me.user_pw0.Visible = False
        '
        'user_id0
        '
        Me.user_id0.Location = New System.Drawing.Point(24, 175)
        Me.user_id0.Name = "user_id0"
        Me.user_id0.Size = New System.Drawing.Size(70, 19)
        Me.user_id0.TabIndex = 2
        Me.user_id0.Visible = False
        '
        'user_id_name0
        '
        Me.user_id_name0.Location = New System.Drawing.Point(24, 150)
        Me.user_id_name0.Name = "user_id_name0"
        Me.user_id_name0.Size = New System.Drawing.Size(70, 19)
        Me.user_id_name0.TabIndex = 1
        Me.user_id_name0.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FooterMSG})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 629)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1061, 23)
        Me.StatusStrip1.TabIndex = 31
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'FooterMSG
        '
        Me.FooterMSG.Name = "FooterMSG"
        Me.FooterMSG.Size = New System.Drawing.Size(15, 18)
        Me.FooterMSG.Text = "*"
        '
        'frmMain_Left
        '
        Me.frmMain_Left.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "frmMain_left", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.frmMain_Left.Location = New System.Drawing.Point(54, 49)
        Me.frmMain_Left.Name = "frmMain_Left"
        Me.frmMain_Left.Size = New System.Drawing.Size(14, 19)
        Me.frmMain_Left.TabIndex = 33
        Me.frmMain_Left.Text = My.MySettings.Default.frmMain_left
        '
        'frmMain_Top
        '
        Me.frmMain_Top.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "frmMain_top", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.frmMain_Top.Location = New System.Drawing.Point(38, 49)
        Me.frmMain_Top.Name = "frmMain_Top"
        Me.frmMain_Top.Size = New System.Drawing.Size(10, 19)
        Me.frmMain_Top.TabIndex = 32
        Me.frmMain_Top.Text = My.MySettings.Default.frmMain_top
        '
        'User_NO
        '
        Me.User_NO.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "User_NO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.User_NO.Location = New System.Drawing.Point(110, 49)
        Me.User_NO.Name = "User_NO"
        Me.User_NO.Size = New System.Drawing.Size(17, 19)
        Me.User_NO.TabIndex = 29
        Me.User_NO.Text = My.MySettings.Default.User_NO
        '
        'frmMain_Height
        '
        Me.frmMain_Height.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "frmMain_Height", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.frmMain_Height.Location = New System.Drawing.Point(74, 49)
        Me.frmMain_Height.Name = "frmMain_Height"
        Me.frmMain_Height.Size = New System.Drawing.Size(10, 19)
        Me.frmMain_Height.TabIndex = 28
        Me.frmMain_Height.Text = My.MySettings.Default.frmMain_Height
        '
        'frmMain_width
        '
        Me.frmMain_width.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "frmMain_width", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.frmMain_width.Location = New System.Drawing.Point(90, 49)
        Me.frmMain_width.Name = "frmMain_width"
        Me.frmMain_width.Size = New System.Drawing.Size(14, 19)
        Me.frmMain_width.TabIndex = 27
        Me.frmMain_width.Text = My.MySettings.Default.frmMain_width
        '
        'Tab_top
        '
        Me.Tab_top.Controls.Add(Me.Web_Oshirase)
        Me.Tab_top.ForeColor = System.Drawing.Color.DarkRed
        Me.Tab_top.Location = New System.Drawing.Point(4, 22)
        Me.Tab_top.Name = "Tab_top"
        Me.Tab_top.Size = New System.Drawing.Size(1035, 475)
        Me.Tab_top.TabIndex = 7
        Me.Tab_top.Text = "お知らせ"
        Me.Tab_top.UseVisualStyleBackColor = True
        '
        'WebKoukoku01
        '
        Me.WebKoukoku01.Location = New System.Drawing.Point(6, 29)
        Me.WebKoukoku01.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebKoukoku01.Name = "WebKoukoku01"
        Me.WebKoukoku01.ScrollBarsEnabled = False
        Me.WebKoukoku01.Size = New System.Drawing.Size(720, 60)
        Me.WebKoukoku01.TabIndex = 34
        '
        'IPAT_Web1
        '
        Me.IPAT_Web1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IPAT_Web1.Location = New System.Drawing.Point(3, 3)
        Me.IPAT_Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.IPAT_Web1.Name = "IPAT_Web1"
        Me.IPAT_Web1.Size = New System.Drawing.Size(1029, 469)
        Me.IPAT_Web1.TabIndex = 0
        '
        'IPAT_Web2
        '
        Me.IPAT_Web2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IPAT_Web2.Location = New System.Drawing.Point(3, 3)
        Me.IPAT_Web2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.IPAT_Web2.Name = "IPAT_Web2"
        Me.IPAT_Web2.Size = New System.Drawing.Size(1029, 469)
        Me.IPAT_Web2.TabIndex = 0
        '
        'IPAT_Web3
        '
        Me.IPAT_Web3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IPAT_Web3.Location = New System.Drawing.Point(3, 3)
        Me.IPAT_Web3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.IPAT_Web3.Name = "IPAT_Web3"
        Me.IPAT_Web3.Size = New System.Drawing.Size(1029, 469)
        Me.IPAT_Web3.TabIndex = 0
        '
        'IPAT_Web4
        '
        Me.IPAT_Web4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IPAT_Web4.Location = New System.Drawing.Point(3, 3)
        Me.IPAT_Web4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.IPAT_Web4.Name = "IPAT_Web4"
        Me.IPAT_Web4.Size = New System.Drawing.Size(1029, 469)
        Me.IPAT_Web4.TabIndex = 0
        '
        'Web_Oshirase
        '
        Me.Web_Oshirase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Web_Oshirase.Location = New System.Drawing.Point(0, 0)
        Me.Web_Oshirase.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web_Oshirase.Name = "Web_Oshirase"
        Me.Web_Oshirase.Size = New System.Drawing.Size(1035, 475)
        Me.Web_Oshirase.TabIndex = 0
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 652)
        Me.Controls.Add(Me.WebKoukoku01)
        Me.Controls.Add(Me.frmMain_Left)
        Me.Controls.Add(Me.frmMain_Top)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.User_NO)
        Me.Controls.Add(Me.frmMain_Height)
        Me.Controls.Add(Me.frmMain_width)
        Me.Controls.Add(Me.mainTab)
        Me.Controls.Add(Me.user_ansho4)
        Me.Controls.Add(Me.user_kno4)
        Me.Controls.Add(Me.user_pw4)
        Me.Controls.Add(Me.user_id4)
        Me.Controls.Add(Me.user_id_name4)
        Me.Controls.Add(Me.user_ansho3)
        Me.Controls.Add(Me.user_kno3)
        Me.Controls.Add(Me.user_pw3)
        Me.Controls.Add(Me.user_id3)
        Me.Controls.Add(Me.user_id_name3)
        Me.Controls.Add(Me.user_ansho2)
        Me.Controls.Add(Me.user_kno2)
        Me.Controls.Add(Me.user_pw2)
        Me.Controls.Add(Me.user_id2)
        Me.Controls.Add(Me.user_id_name2)
        Me.Controls.Add(Me.user_ansho1)
        Me.Controls.Add(Me.user_kno1)
        Me.Controls.Add(Me.user_pw1)
        Me.Controls.Add(Me.user_id1)
        Me.Controls.Add(Me.user_id_name1)
        Me.Controls.Add(Me.user_ansho0)
        Me.Controls.Add(Me.user_kno0)
        Me.Controls.Add(Me.user_pw0)
        Me.Controls.Add(Me.user_id0)
        Me.Controls.Add(Me.user_id_name0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "IPAT Entry2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.mainTab.ResumeLayout(False)
        Me.Tab_Login.ResumeLayout(False)
        Me.Tab_Tohyo.ResumeLayout(False)
        Me.Tab_Info.ResumeLayout(False)
        Me.Tab_Syutuba.ResumeLayout(False)
        Me.N_Tab.ResumeLayout(False)
        Me.N_Tab.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Tab_top.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
