''' <summary>
''' The three menus, clicked on a shown Main. No page loads under Mono, so each page step runs out
''' of retries.
''' </summary>
Public Class MenuTests
    ''' <summary>
    ''' Only User_NO is written, so Load picks that account slot and every other field starts empty.
    ''' </summary>
    Private Shared Function ShownMain(ByVal userNo As String) As Global.IPAT_Entry2.Main
        Dim m = NewMain()
        WriteIni(m, IniLine("User_NO", userNo))
        m.Show()
        Return m
    End Function

    ''' <summary>
    ''' Fills account i's five fields in Main or frmSettei, which both hold them as tbl_User_*.
    ''' </summary>
    Private Shared Sub FillAccount(ByVal f As Object, ByVal i As Integer)
        ' f is typed Object, so these calls are late-bound and work on any form that exposes
        ' tbl_User_* arrays indexed by account number.
        f.tbl_User_id_name(i).Text = "Bank" & i
        f.tbl_User_id(i).Text = "ID" & i
        f.tbl_User_pw(i).Text = "PW" & i
        f.tbl_User_Kno(i).Text = "KNO" & i
        f.tbl_User_Ansho(i).Text = "AN" & i
    End Sub

    Private Shared Function MenusEnabled(ByVal m As Global.IPAT_Entry2.Main) As Boolean
        ' Uses And rather than AndAlso, so all three items are read, and the result is True only
        ' when every menu is enabled.
        Return m.LoginToolStripMenuItem.Enabled And m.UserSetToolStripMenuItem.Enabled And m.投票ToolStripMenuItem.Enabled
    End Function

    <Fact>
    Public Sub SettingsOpenWithTheAccountsAndOkSwitchesTheAccount()
        Dim m = ShownMain("1")
        FillAccount(m, 1)
        ' Clearing the default instance makes the click create a fresh frmSettei instead of
        ' reusing one left over from an earlier test.
        Global.IPAT_Entry2.My.MyProject.Forms.frmSettei = Nothing

        m.UserSetToolStripMenuItem.PerformClick()
        Dim s = Global.IPAT_Entry2.My.MyProject.Forms.frmSettei
        Assert.False(m.Visible)
        Assert.True(s.Visible)
        Assert.Equal("ID1", s.user_id1.Text)
        Assert.Equal("AN1", s.user_ansho1.Text)
        ' The settings form opens on the tab of the current account, 1. That tab's caption is the
        ' account's bank name, while empty account 0 keeps the caption "PAT1".
        Assert.Equal(1, s.User_Info_Tab.SelectedIndex)
        Assert.Equal("Bank1", s.User_Info_Tab.TabPages(1).Text)
        Assert.Equal("PAT1", s.User_Info_Tab.TabPages(0).Text)

        s.User_Info_Tab.SelectedIndex = 4
        FillAccount(s, 4)
        ' OK with tab 4 selected makes 4 the current account and keeps account 1's data. Main is
        ' shown again and a login is attempted, which fails because no page loads.
        s.btn_OK.PerformClick()

        Assert.Equal("4", m.User_NO.Text)
        Assert.Equal("ID4", m.tbl_User_id(4).Text)
        Assert.Equal("ID1", m.tbl_User_id(1).Text)
        Assert.True(m.Visible)
        Assert.StartsWith("****ログイン失敗****", m.FooterMSG.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub SettingsOkWithAnEmptyFieldWarnsAndCancelStartsTheLogin()
        Dim m = ShownMain("0")
        Global.IPAT_Entry2.My.MyProject.Forms.frmSettei = Nothing
        m.UserSetToolStripMenuItem.PerformClick()
        Dim s = Global.IPAT_Entry2.My.MyProject.Forms.frmSettei
        s.User_Info_Tab.SelectedIndex = 2
        FillAccount(s, 2)
        ' With one of account 2's fields blank, OK refuses: it warns, leaves User_NO at 0 and
        ' keeps the settings form open.
        s.user_ansho2.Text = ""

        Dim msgs = PassMsgBoxes(Sub() s.btn_OK.PerformClick())
        Assert.Contains(msgs, Function(x) x.Contains("設定情報に入力漏れがあります。"))
        Assert.Equal("0", m.User_NO.Text)
        Assert.True(s.Visible)

        ' Cancel returns to Main and logs in with account 0, which has no INET number, so the
        ' footer reports that.
        PassMsgBoxes(Sub() s.btn_Cancel.PerformClick())
        Assert.True(m.Visible)
        Assert.Equal("INET番号が設定されていません。", m.FooterMSG.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub LoginWithoutInetSaysSoAndUnlocksTheMenus()
        Dim m = ShownMain("0")
        ' The login shows a message box, so the click must run inside PassMsgBoxes or it would
        ' block the test.
        Dim msgs = PassMsgBoxes(Sub() m.LoginToolStripMenuItem.PerformClick())
        Assert.Equal("INET番号が設定されていません。", m.FooterMSG.Text)
        Assert.Contains(msgs, Function(x) x.Contains("INET番号が設定されていません。"))
        Assert.True(MenusEnabled(m))
        m.Close()
    End Sub

    <Fact>
    Public Sub LoginChecksTheFieldsInOrderForAccount0WhenUserNoIsNoNumber()
        ' A User_NO that is not a number falls back to account 0 and is rewritten as "0". Only the
        ' INET field is filled, so the check reports the next missing field, the subscriber
        ' number.
        Dim m = ShownMain("x")
        m.tbl_User_id(0).Text = "ID0"
        PassMsgBoxes(Sub() m.LoginToolStripMenuItem.PerformClick())
        Assert.Equal("0", m.User_NO.Text)
        Assert.Equal("加入者番号が設定されていません。", m.FooterMSG.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub LoginWithAFullAccountTriesBothSitesAndFails()
        Dim m = ShownMain("1")
        FillAccount(m, 1)
        ' No message box wrapper is needed because a full account passes every field check. Both
        ' sites fail, IPAT_Kbn ends as "NPAT", and the bank name is added to the title.
        m.LoginToolStripMenuItem.PerformClick()
        Assert.StartsWith("****ログイン失敗****", m.FooterMSG.Text)
        Assert.Equal("NPAT", m.IPAT_Kbn)
        Assert.True(MenusEnabled(m))
        Assert.Equal(m.MainTitle & " -Bank1-", m.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub VoteWithoutVotingScreenSaysItFailedOnTheVotingTab()
        Dim m = ShownMain("0")
        ' The tab is selected before the page attempt, so it stays selected after the failure. The
        ' failure prefix is put in front of the earlier footer text, hence StartsWith.
        m.投票ToolStripMenuItem.PerformClick()
        Assert.StartsWith("****投票画面表示失敗****", m.FooterMSG.Text)
        Assert.Same(m.Tab_Tohyo, m.mainTab.SelectedTab)
        m.Close()
    End Sub
End Class
