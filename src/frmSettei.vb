''' <summary>
''' Settings form for up to five user accounts, one per tab page, kept in step with the matching
''' control arrays on Main. Load copies Main's values into this form's parallel arrays, where index
''' i matches tab page i, and selects the tab given by Main.User_NO. OK copies every slot back to
''' Main, then requires the selected tab to be fully filled before it saves that tab's index as the
''' current user and closes. Closing by any route shows Main and runs IPAT_Login.
''' </summary>
Public Class frmSettei

    ''' <summary>
    ''' These arrays stay unset until Load runs. The handlers index them with the same i as Main's
    ''' arrays and the tab pages.
    ''' </summary>
    Public tbl_User_id_name As TextBox()
    Public tbl_User_id As TextBox()
    Public tbl_User_pw As TextBox()
    Public tbl_User_Kno As TextBox()
    Public tbl_User_Ansho As MaskedTextBox()

    ''' <summary>
    ''' This runs whether the form closes through OK, Cancel or the window's close box, so a login
    ''' is attempted each time.
    ''' </summary>
    Private Sub frmSettei_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'メインフォームを表示する
        Me.Visible = False
        Main.Show()
        Main.Activate()
        Dim Login As New ipat_login
        Login.IPAT_Login()
    End Sub

    Private Sub frmSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'コントロールを配列に追加
        ReDim tbl_User_id_name(4)
        tbl_User_id_name(0) = user_id_name0
        tbl_User_id_name(1) = user_id_name1
        tbl_User_id_name(2) = user_id_name2
        tbl_User_id_name(3) = user_id_name3
        tbl_User_id_name(4) = user_id_name4

        ReDim tbl_User_id(4)
        tbl_User_id(0) = user_id0
        tbl_User_id(1) = user_id1
        tbl_User_id(2) = user_id2
        tbl_User_id(3) = user_id3
        tbl_User_id(4) = user_id4

        ReDim tbl_User_pw(4)
        tbl_User_pw(0) = user_pw0
        tbl_User_pw(1) = user_pw1
        tbl_User_pw(2) = user_pw2
        tbl_User_pw(3) = user_pw3
        tbl_User_pw(4) = user_pw4

        ReDim tbl_User_Kno(4)
        tbl_User_Kno(0) = user_kno0
        tbl_User_Kno(1) = user_kno1
        tbl_User_Kno(2) = user_kno2
        tbl_User_Kno(3) = user_kno3
        tbl_User_Kno(4) = user_kno4

        ReDim tbl_User_Ansho(4) 'MaskedTextBox
        tbl_User_Ansho(0) = user_ansho0
        tbl_User_Ansho(1) = user_ansho1
        tbl_User_Ansho(2) = user_ansho2
        tbl_User_Ansho(3) = user_ansho3
        tbl_User_Ansho(4) = user_ansho4

        For i As Integer = 0 To tbl_User_id_name.Length - 1
            Application.DoEvents()
            Debug.Print("-" & i & "-------")
            Debug.Print(Main.tbl_User_id_name(i).Text)
            Debug.Print(Main.tbl_User_id(i).Text)
            Debug.Print(Main.tbl_User_Kno(i).Text)
            '追加されている値を表示
            tbl_User_id_name(i).Text = Main.tbl_User_id_name(i).Text
            ' A tab keeps its designer caption when its name field is empty.
            If tbl_User_id_name(i).Text <> "" Then Me.User_Info_Tab.TabPages.Item(i).Text = tbl_User_id_name(i).Text
            tbl_User_id(i).Text = Main.tbl_User_id(i).Text
            tbl_User_pw(i).Text = Main.tbl_User_pw(i).Text
            tbl_User_Kno(i).Text = Main.tbl_User_Kno(i).Text
            tbl_User_Ansho(i).Text = Main.tbl_User_Ansho(i).Text
            Debug.Print("-" & i & "-------")
            Debug.Print(tbl_User_id_name(i).Text)
            Debug.Print(tbl_User_id(i).Text)
            Debug.Print(tbl_User_Kno(i).Text)
        Next

        '現在のユーザーを選択
        User_Info_Tab.SelectedIndex = Main.User_NO.Text
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim UserNO As Integer = User_Info_Tab.SelectedIndex
        ' Every edit reaches Main before validation, so edits persist even when the warning below
        ' keeps the form open.
        For i As Integer = 0 To tbl_User_id_name.Length - 1
            Application.DoEvents()
            Main.tbl_User_id_name(i).Text = tbl_User_id_name(i).Text
            Main.tbl_User_id(i).Text = tbl_User_id(i).Text
            Main.tbl_User_pw(i).Text = tbl_User_pw(i).Text
            Main.tbl_User_Kno(i).Text = tbl_User_Kno(i).Text
            Main.tbl_User_Ansho(i).Text = tbl_User_Ansho(i).Text
        Next
        ' Only the selected tab is checked. For example, with tab 2 selected and user_pw2 empty,
        ' the message shows and User_NO is left unchanged.
        If tbl_User_id_name(UserNO).Text = "" Or tbl_User_id(UserNO).Text = "" Or tbl_User_pw(UserNO).Text = "" Or tbl_User_Kno(UserNO).Text = "" Or tbl_User_Ansho(UserNO).Text = "" Then
            MsgBox("設定情報に入力漏れがあります。", MsgBoxStyle.Exclamation, My.Application.Info.Title)
        Else
            ' The Integer is implicitly converted to text, so 2 becomes "2". Load reads this back
            ' into SelectedIndex.
            Main.User_NO.Text = UserNO
            Me.Close()
        End If

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Close raises FormClosed, so Cancel still shows Main and logs in, but it discards edits
        ' made here.
        Me.Close()
    End Sub
End Class
