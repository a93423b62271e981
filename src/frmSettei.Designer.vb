<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettei
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettei))
        Me.User_Info_Tab = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.user_id_name0 = New System.Windows.Forms.TextBox
        Me.user_id0 = New System.Windows.Forms.TextBox
        Me.user_kno0 = New System.Windows.Forms.TextBox
        Me.user_pw0 = New System.Windows.Forms.TextBox
        Me.user_pw1 = New System.Windows.Forms.TextBox
        Me.user_kno1 = New System.Windows.Forms.TextBox
        Me.user_id1 = New System.Windows.Forms.TextBox
        Me.user_id_name1 = New System.Windows.Forms.TextBox
        Me.user_pw2 = New System.Windows.Forms.TextBox
        Me.user_kno2 = New System.Windows.Forms.TextBox
        Me.user_id2 = New System.Windows.Forms.TextBox
        Me.user_id_name2 = New System.Windows.Forms.TextBox
        Me.user_pw3 = New System.Windows.Forms.TextBox
        Me.user_kno3 = New System.Windows.Forms.TextBox
        Me.user_id3 = New System.Windows.Forms.TextBox
        Me.user_id_name3 = New System.Windows.Forms.TextBox
        Me.user_pw4 = New System.Windows.Forms.TextBox
        Me.user_kno4 = New System.Windows.Forms.TextBox
        Me.user_id4 = New System.Windows.Forms.TextBox
        Me.user_id_name4 = New System.Windows.Forms.TextBox
        Me.user_ansho0 = New System.Windows.Forms.MaskedTextBox
        Me.user_ansho1 = New System.Windows.Forms.MaskedTextBox
        Me.user_ansho2 = New System.Windows.Forms.MaskedTextBox
        Me.user_ansho3 = New System.Windows.Forms.MaskedTextBox
        Me.user_ansho4 = New System.Windows.Forms.MaskedTextBox
        Me.User_Info_Tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'User_Info_Tab
        '
        Me.User_Info_Tab.Controls.Add(Me.TabPage1)
        Me.User_Info_Tab.Controls.Add(Me.TabPage2)
        Me.User_Info_Tab.Controls.Add(Me.TabPage3)
        Me.User_Info_Tab.Controls.Add(Me.TabPage4)
        Me.User_Info_Tab.Controls.Add(Me.TabPage5)
        Me.User_Info_Tab.Location = New System.Drawing.Point(4, 9)
        Me.User_Info_Tab.Name = "User_Info_Tab"
        Me.User_Info_Tab.SelectedIndex = 0
        Me.User_Info_Tab.Size = New System.Drawing.Size(410, 191)
        Me.User_Info_Tab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.user_ansho0)
        Me.TabPage1.Controls.Add(Me.user_pw0)
        Me.TabPage1.Controls.Add(Me.user_kno0)
        Me.TabPage1.Controls.Add(Me.user_id0)
        Me.TabPage1.Controls.Add(Me.user_id_name0)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(402, 165)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PAT1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(56, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "暗礁番号"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(44, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "加入者番号"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "P-ARS番号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(64, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "NET-ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "名前(銀行名とか)"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.user_ansho1)
        Me.TabPage2.Controls.Add(Me.user_pw1)
        Me.TabPage2.Controls.Add(Me.user_kno1)
        Me.TabPage2.Controls.Add(Me.user_id1)
        Me.TabPage2.Controls.Add(Me.user_id_name1)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(402, 165)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PAT2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "暗礁番号"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(44, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "加入者番号"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(45, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "P-ARS番号"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(64, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 12)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "NET-ID"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 12)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "名前(銀行名とか)"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.user_ansho2)
        Me.TabPage3.Controls.Add(Me.user_pw2)
        Me.TabPage3.Controls.Add(Me.user_kno2)
        Me.TabPage3.Controls.Add(Me.user_id2)
        Me.TabPage3.Controls.Add(Me.user_id_name2)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(402, 165)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PAT3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "暗礁番号"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(44, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "加入者番号"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(45, 103)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 12)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "P-ARS番号"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(64, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 12)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "NET-ID"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 12)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "名前(銀行名とか)"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.user_ansho3)
        Me.TabPage4.Controls.Add(Me.user_pw3)
        Me.TabPage4.Controls.Add(Me.user_kno3)
        Me.TabPage4.Controls.Add(Me.user_id3)
        Me.TabPage4.Controls.Add(Me.user_id_name3)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(402, 165)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PAT4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(56, 129)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "暗礁番号"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(44, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 12)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "加入者番号"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(45, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 12)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "P-ARS番号"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(64, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 12)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "NET-ID"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 12)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "名前(銀行名とか)"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.user_ansho4)
        Me.TabPage5.Controls.Add(Me.user_pw4)
        Me.TabPage5.Controls.Add(Me.user_kno4)
        Me.TabPage5.Controls.Add(Me.user_id4)
        Me.TabPage5.Controls.Add(Me.user_id_name4)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.Label25)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(402, 165)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "PAT5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(56, 129)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "暗礁番号"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(44, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 12)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "加入者番号"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(45, 103)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 12)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "P-ARS番号"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(64, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 12)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "NET-ID"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(19, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 12)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "名前(銀行名とか)"
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(249, 206)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(72, 22)
        Me.btn_OK.TabIndex = 1
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Location = New System.Drawing.Point(327, 206)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(78, 22)
        Me.btn_Cancel.TabIndex = 2
        Me.btn_Cancel.Text = "キャンセル"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        '
        'user_id_name0
        '
        Me.user_id_name0.Location = New System.Drawing.Point(128, 23)
        Me.user_id_name0.Name = "user_id_name0"
        Me.user_id_name0.Size = New System.Drawing.Size(146, 19)
        Me.user_id_name0.TabIndex = 11
        '
        'user_id0
        '
        Me.user_id0.Location = New System.Drawing.Point(128, 48)
        Me.user_id0.Name = "user_id0"
        Me.user_id0.Size = New System.Drawing.Size(146, 19)
        Me.user_id0.TabIndex = 12
        '
        'user_kno0
        '
        Me.user_kno0.Location = New System.Drawing.Point(128, 73)
        Me.user_kno0.Name = "user_kno0"
        Me.user_kno0.Size = New System.Drawing.Size(146, 19)
        Me.user_kno0.TabIndex = 13
        '
        'user_pw0
        '
        Me.user_pw0.Location = New System.Drawing.Point(128, 98)
        Me.user_pw0.Name = "user_pw0"
        Me.user_pw0.Size = New System.Drawing.Size(146, 19)
        Me.user_pw0.TabIndex = 14
        '
        'user_pw1
        '
        Me.user_pw1.Location = New System.Drawing.Point(128, 98)
        Me.user_pw1.Name = "user_pw1"
        Me.user_pw1.Size = New System.Drawing.Size(146, 19)
        Me.user_pw1.TabIndex = 19
        '
        'user_kno1
        '
        Me.user_kno1.Location = New System.Drawing.Point(128, 73)
        Me.user_kno1.Name = "user_kno1"
        Me.user_kno1.Size = New System.Drawing.Size(146, 19)
        Me.user_kno1.TabIndex = 18
        '
        'user_id1
        '
        Me.user_id1.Location = New System.Drawing.Point(128, 48)
        Me.user_id1.Name = "user_id1"
        Me.user_id1.Size = New System.Drawing.Size(146, 19)
        Me.user_id1.TabIndex = 17
        '
        'user_id_name1
        '
        Me.user_id_name1.Location = New System.Drawing.Point(128, 23)
        Me.user_id_name1.Name = "user_id_name1"
        Me.user_id_name1.Size = New System.Drawing.Size(146, 19)
        Me.user_id_name1.TabIndex = 16
        '
        'user_pw2
        '
        Me.user_pw2.Location = New System.Drawing.Point(128, 98)
        Me.user_pw2.Name = "user_pw2"
        Me.user_pw2.Size = New System.Drawing.Size(146, 19)
        Me.user_pw2.TabIndex = 19
        '
        'user_kno2
        '
        Me.user_kno2.Location = New System.Drawing.Point(128, 73)
        Me.user_kno2.Name = "user_kno2"
        Me.user_kno2.Size = New System.Drawing.Size(146, 19)
        Me.user_kno2.TabIndex = 18
        '
        'user_id2
        '
        Me.user_id2.Location = New System.Drawing.Point(128, 48)
        Me.user_id2.Name = "user_id2"
        Me.user_id2.Size = New System.Drawing.Size(146, 19)
        Me.user_id2.TabIndex = 17
        '
        'user_id_name2
        '
        Me.user_id_name2.Location = New System.Drawing.Point(128, 23)
        Me.user_id_name2.Name = "user_id_name2"
        Me.user_id_name2.Size = New System.Drawing.Size(146, 19)
        Me.user_id_name2.TabIndex = 16
        '
        'user_pw3
        '
        Me.user_pw3.Location = New System.Drawing.Point(128, 98)
        Me.user_pw3.Name = "user_pw3"
        Me.user_pw3.Size = New System.Drawing.Size(146, 19)
        Me.user_pw3.TabIndex = 19
        '
        'user_kno3
        '
        Me.user_kno3.Location = New System.Drawing.Point(128, 73)
        Me.user_kno3.Name = "user_kno3"
        Me.user_kno3.Size = New System.Drawing.Size(146, 19)
        Me.user_kno3.TabIndex = 18
        '
        'user_id3
        '
        Me.user_id3.Location = New System.Drawing.Point(128, 48)
        Me.user_id3.Name = "user_id3"
        Me.user_id3.Size = New System.Drawing.Size(146, 19)
        Me.user_id3.TabIndex = 17
        '
        'user_id_name3
        '
        Me.user_id_name3.Location = New System.Drawing.Point(128, 23)
        Me.user_id_name3.Name = "user_id_name3"
        Me.user_id_name3.Size = New System.Drawing.Size(146, 19)
        Me.user_id_name3.TabIndex = 16
        '
        'user_pw4
        '
        Me.user_pw4.Location = New System.Drawing.Point(128, 98)
        Me.user_pw4.Name = "user_pw4"
        Me.user_pw4.Size = New System.Drawing.Size(146, 19)
        Me.user_pw4.TabIndex = 19
        '
        'user_kno4
        '
        Me.user_kno4.Location = New System.Drawing.Point(128, 73)
        Me.user_kno4.Name = "user_kno4"
        Me.user_kno4.Size = New System.Drawing.Size(146, 19)
        Me.user_kno4.TabIndex = 18
        '
        'user_id4
        '
        Me.user_id4.Location = New System.Drawing.Point(128, 48)
        Me.user_id4.Name = "user_id4"
        Me.user_id4.Size = New System.Drawing.Size(146, 19)
        Me.user_id4.TabIndex = 17
        '
        'user_id_name4
        '
        Me.user_id_name4.Location = New System.Drawing.Point(128, 23)
        Me.user_id_name4.Name = "user_id_name4"
        Me.user_id_name4.Size = New System.Drawing.Size(146, 19)
        Me.user_id_name4.TabIndex = 16
        '
        'user_ansho0
        '
        Me.user_ansho0.Location = New System.Drawing.Point(128, 122)
        Me.user_ansho0.Name = "user_ansho0"
        Me.user_ansho0.Size = New System.Drawing.Size(146, 19)
        Me.user_ansho0.TabIndex = 15
        '
        'user_ansho1
        '
        Me.user_ansho1.Location = New System.Drawing.Point(128, 122)
        Me.user_ansho1.Name = "user_ansho1"
        Me.user_ansho1.Size = New System.Drawing.Size(146, 19)
        Me.user_ansho1.TabIndex = 20
        '
        'user_ansho2
        '
        Me.user_ansho2.Location = New System.Drawing.Point(128, 122)
        Me.user_ansho2.Name = "user_ansho2"
        Me.user_ansho2.Size = New System.Drawing.Size(146, 19)
        Me.user_ansho2.TabIndex = 21
        '
        'user_ansho3
        '
        Me.user_ansho3.Location = New System.Drawing.Point(128, 123)
        Me.user_ansho3.Name = "user_ansho3"
        Me.user_ansho3.Size = New System.Drawing.Size(146, 19)
        Me.user_ansho3.TabIndex = 21
        '
        'user_ansho4
        '
        Me.user_ansho4.Location = New System.Drawing.Point(128, 122)
        Me.user_ansho4.Name = "user_ansho4"
        Me.user_ansho4.Size = New System.Drawing.Size(146, 19)
        Me.user_ansho4.TabIndex = 22
        '
        'frmSettei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 240)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.User_Info_Tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettei"
        Me.Text = "IPAT Entry2 設定"
        Me.User_Info_Tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents User_Info_Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents user_pw0 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno0 As System.Windows.Forms.TextBox
    Friend WithEvents user_id0 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name0 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw1 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno1 As System.Windows.Forms.TextBox
    Friend WithEvents user_id1 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name1 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw2 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno2 As System.Windows.Forms.TextBox
    Friend WithEvents user_id2 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name2 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw3 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno3 As System.Windows.Forms.TextBox
    Friend WithEvents user_id3 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name3 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw4 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno4 As System.Windows.Forms.TextBox
    Friend WithEvents user_id4 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name4 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents user_ansho1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents user_ansho2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents user_ansho3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents user_ansho4 As System.Windows.Forms.MaskedTextBox
End Class
