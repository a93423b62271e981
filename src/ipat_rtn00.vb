''' <summary>
''' Drives a two-stage site login inside embedded browser controls by polling their live DOM in
''' loops. login001 and login002 work on Main.IPAT_Web1: they wait for a link titled ログイン, fill the
''' input named inetid and click that link, switching Main.IPAT_Kbn from "JRA" to "NPAT" when the
''' first site is closed or never shows the form. login003 then works on Main.IPAT_Web2, filling the
''' inputs named i, p and r, clicking the menu link, and finishing with the notice handler. The
''' click helpers share one pattern: each pass calls Application.DoEvents so the browser can
''' progress, matches elements on whitespace-stripped text, swallows exceptions, and gives up after
''' a fixed number of checks. Progress and failures are reported through Main.FooterMSG.
''' </summary>
Public Class ipat_rtn00

    ''' <summary>
    ''' Returns True once IPAT_Web1 shows a link titled ログイン, and False if the page says bets are
    ''' not accepted or 30 seconds pass; the result is set through the function name, so each exit
    ''' keeps the last assigned value.
    ''' </summary>
    Public Function login001() As Boolean
        login001 = False

        'ログイン
        Main.FooterMSG.Text = "ログイン画面表示中。"
        Main.Refresh()
        ' The deadline is fixed once before polling; for example, started at 10:00:00 it gives up
        ' at the first check after 10:00:30.
        Dim limit As DateTime = DateAdd(DateInterval.Second, 30, Now)
        ' This loop has no pause between passes; the DoEvents call on each pass is what lets the
        ' browser control keep loading meanwhile.
        Do While True
            Dim lcHTML As String
            Application.DoEvents()
            ' Document or Body can be Nothing during navigation; any exception just ends this
            ' pass, so the timeout check below still runs.
            Try
                Dim doc As HtmlDocument = Main.IPAT_Web1.Document 'ブラウザコントロールのドキュメントオブジェクトを取得する
                ' Exit Do here leaves both the For Each and the polling loop, skipping the
                ' closed-hours check.
                For Each ele As HtmlElement In doc.GetElementsByTagName("a")
                    If ele.GetAttribute("title") = "ログイン" Then
                        Application.DoEvents()
                        login001 = True
                        Exit Do
                    End If
                Next
                '23時以降や［１４分前あたり］は表示できない
                lcHTML = Main.IPAT_Web1.Document.Body.InnerText
                ' Returns at once instead of waiting out the deadline, since with this message
                ' shown the login link will not appear.
                If lcHTML.IndexOf("投票のお申込みを受け付けておりません。") >= 0 Then
                    Debug.Print("受付時間外")
                    login001 = False
                    Exit Function
                End If
            Catch ex As Exception
            End Try
            '待ち時間をチェック
            If Now > limit Then
                login001 = False
                Main.FooterMSG.Text = "ログイン画面読込タイムオーバー。"
                Main.Refresh()
                Exit Function
            End If
        Loop
        ' Reached only after the link was found; the extra wait comes before the screen is
        ' reported as ready.
        Main.WaitSec(1)
        Main.FooterMSG.Text = "ログイン画面表示完了。"
        Main.Refresh()

    End Function

    ''' <summary>
    ''' Loads the login page into IPAT_Web1, fills the input named inetid and clicks the link titled
    ''' ログイン, returning True once clicked. The outer loop exists so Continue Do can restart
    ''' everything with IPAT_Kbn set to "NPAT"; it is left only through Return or Exit Function.
    ''' </summary>
    Public Function login002(ByVal inetid As String) As Boolean
        login002 = False
        Do While True
            'ログイン画面
            Main.mainTab.SelectTab("Tab_Login")
            Main.FooterMSG.Text = "ログイン画面表示中。"
            Main.Refresh()
            ' i counts failed checks and a stage fails when retry < i, so each stage gets 11
            ' checks (i from 0 to 10) with a wait between them; retry is reused by the later
            ' stages.
            Dim retry As Integer = 10
            Dim i As Integer = 0
            Main.WaitSec(1)
            '---------------------------------------------
            '中央競馬
            '---------------------------------------------
            Select Case Main.IPAT_Kbn
                Case "JRA"
                    ' The current time is appended as a query value, so each navigation uses a
                    ' different address.
                    Main.IPAT_Web1.Navigate("http://www.ipat.jra.go.jp/?nch=" & Now.ToLongTimeString)
                Case "NPAT"
                    Main.IPAT_Web1.Navigate("http://n.ipat.jra.go.jp/?nch=" & Now.ToLongTimeString)
            End Select
            Main.WaitSec(1)
            While True '１０回分の回数
                Main.FooterMSG.Text = "ログイン画面確認中。" & i & "/" & retry
                Main.Refresh()
                Application.DoEvents()
                Main.mainTab.SelectTab("Tab_Login")
                Debug.Print("Login002" & i)
                Try
                    Dim lgtag As String = ""
                    Dim inetidtag As String = ""
                    Dim hDoc As HtmlDocument = Main.IPAT_Web1.Document
                    ' The link and the inetid input must both be seen on the same pass before the
                    ' page counts as ready; the input is already filled here as a side effect.
                    For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                        If hTag.GetAttribute("title") = "ログイン" Then
                            Debug.Print("Login002-001")
                            lgtag = "1"
                        End If
                    Next
                    For Each hTag As HtmlElement In hDoc.GetElementsByTagName("input")
                        Application.DoEvents()
                        If hTag.Name = "inetid" Then
                            hTag.InnerText = inetid
                            Debug.Print("Login002-001")
                            inetidtag = "1"
                        End If
                    Next

                    ' And evaluates both operands; the flags are plain strings used only as found
                    ' markers.
                    If lgtag = "1" And inetidtag = "1" Then
                        Exit While
                    End If
                    Dim lcHTML As String
                    lcHTML = Main.IPAT_Web1.Document.Body.InnerText
                    ' Closed-hours message: on "JRA" the whole login restarts on "NPAT"; on "NPAT"
                    ' the function returns False, so a "JRA" start switches at most once.
                    If lcHTML.IndexOf("投票のお申込みを受け付けておりません。") >= 0 Then
                        Debug.Print("受付時間外")
                        Main.FooterMSG.Text = "投票受付時間外です。"
                        Main.Refresh()
                        If Main.IPAT_Kbn = "JRA" Then
                            Main.IPAT_Kbn = "NPAT"
                            ' Continue Do jumps out of the inner While to the outer Do,
                            ' re-selecting the tab and navigating again.
                            Continue Do
                        Else
                            login002 = False
                            Exit Function
                        End If
                    End If
                Catch ex As Exception
                End Try
                i = i + 1
                If retry < i Then
                    Main.FooterMSG.Text = "ログイン画面を確認出来ませんでした。"
                    Main.Refresh()
                    ' Same site fallback as the closed-hours case, used when the page never became
                    ' ready within 11 checks.
                    If Main.IPAT_Kbn = "JRA" Then
                        Main.IPAT_Kbn = "NPAT"
                        Continue Do
                    Else
                        login002 = False
                        Exit Function
                    End If
                End If
                Main.WaitSec(1)
            End While

            'Ｉｎｅｔ－ＩＤ入力
            i = 0
            ' Fills inetid again in a separate stage; Exit Do on the first matching input leaves
            ' this loop, and failing 11 checks returns False without trying the other site.
            Main.FooterMSG.Text = "ＩＮＥＴ番号入力。"
            Main.Refresh()
            Do While True
                Main.FooterMSG.Text = "ＩＮＥＴ番号入力項目確認中。" & i
                Main.Refresh()
                Application.DoEvents()
                Main.mainTab.SelectTab("Tab_Login")
                Dim hDoc As HtmlDocument = Main.IPAT_Web1.Document
                Try
                    For Each hTag As HtmlElement In hDoc.GetElementsByTagName("input")
                        Application.DoEvents()
                        If hTag.Name = "inetid" Then
                            hTag.InnerText = inetid
                            Debug.Print("Login002-002")
                            Application.DoEvents()
                            Exit Do
                        End If
                    Next
                Catch ex As Exception
                End Try
                i = i + 1
                If retry < i Then
                    Main.FooterMSG.Text = "ＩＮＥＴ番号入力項目確認失敗。"
                    Main.Refresh()
                    Return False
                End If
                Main.WaitSec(1)
            Loop

            'ログインボタン
            i = 0
            Main.FooterMSG.Text = "ログインボタン検出中。"
            Main.Refresh()
            Do While True
                Application.DoEvents()
                Main.mainTab.SelectTab("Tab_Login")
                Try
                    Dim hDoc As HtmlDocument = Main.IPAT_Web1.Document
                    ' A click sets the result to True and moves the visible tab to Tab_Tohyo,
                    ' where login003 continues with IPAT_Web2.
                    For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                        If hTag.GetAttribute("title") = "ログイン" Then
                            Debug.Print("Login002-003")
                            Main.FooterMSG.Text = "ログインボタンクリック。"
                            Main.Refresh()
                            hTag.InvokeMember("click")
                            login002 = True
                            Application.DoEvents()

                            Main.mainTab.SelectTab("Tab_Tohyo")
                            Main.Refresh()
                            Exit Do
                        End If
                    Next
                Catch ex As Exception
                End Try
                i = i + 1
                ' A missing link at this stage is final; unlike the page check, no site switch is
                ' attempted.
                If retry < i Then
                    Main.FooterMSG.Text = "ＩＮＥＴ番号入力後ログインボタン押下失敗。"
                    Main.Refresh()
                    Return False
                End If
                Main.WaitSec(1)
            Loop
            Main.WaitSec(1)
            ' Leaves the outer loop; reaching here means the click was issued, not that the site
            ' accepted the ID.
            Return True
        Loop
    End Function

    ''' <summary>
    ''' Continues the login on IPAT_Web2: waits for a menu link, fills the three inputs, clicks the
    ''' menu link, then handles a notice screen. Each stage returns False after 11 failed checks;
    ''' True comes after all three stages pass, whatever the notice step returns.
    ''' </summary>
    Public Function login003(ByVal kanyu_no As String, ByVal password As String, ByVal p_arts As String) As Boolean
        login003 = False
        Dim retry As Integer = 10
        Dim i As Integer = 0

        Main.mainTab.SelectTab("Tab_Tohyo")
        'ＩＰＡＴ呼出
        i = 0
        Main.FooterMSG.Text = "ＩＰＡＴ画面表示確認中。"
        Main.Refresh()
        Do While True
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                    Application.DoEvents()
                    Debug.Print(hTag.GetAttribute("title"))
                    ' Either title is accepted, so the same loop serves both values of IPAT_Kbn;
                    ' Or evaluates both GetAttribute calls.
                    If hTag.GetAttribute("title") = "IPATメニューへ" Or hTag.GetAttribute("title") = "地方競馬IPATメニューへ" Then
                        Debug.Print("Login003-001")
                        Application.DoEvents()
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            i = i + 1
            Main.FooterMSG.Text = "ＩＰＡＴ画面表示確認中。 " & i
            Main.Refresh()
            If retry < i Then
                Main.FooterMSG.Text = "ＩＰＡＴ画面認証確認で失敗。ユーザー情報（NET-ID）の設定を確認してみてください。"
                Main.mainTab.SelectTab("Tab_Tohyo")
                Main.Refresh()
                Return False
            End If
            Main.WaitSec(1)
        Loop

        'ユーザー情報入力し、ログインする
        i = 0
        Main.FooterMSG.Text = "ログイン情報入力。"
        Main.Refresh()
        Do While True
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
            Dim kanyu_no_txt As String = ""
            Dim password_txt As String = ""
            Dim p_arts_txt As String = ""
            Try
                ' Inputs are matched by name; i, p and r must all be found and filled on a single
                ' pass, otherwise the pass counts as a failure and all three are filled again next
                ' time.
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("input")
                    Application.DoEvents()
                    If hTag.Name = "i" Then
                        hTag.InnerText = kanyu_no
                        Application.DoEvents()
                        kanyu_no_txt = "1"
                    End If
                    If hTag.Name = "p" Then
                        hTag.InnerText = password
                        Application.DoEvents()
                        password_txt = "1"
                    End If
                    If hTag.Name = "r" Then
                        hTag.InnerText = p_arts
                        Application.DoEvents()
                        p_arts_txt = "1"
                    End If
                Next
                If kanyu_no_txt = "1" And password_txt = "1" And p_arts_txt = "1" Then
                    Exit Do
                End If
            Catch ex As Exception

            End Try
            i = i + 1
            If retry < i Then
                Main.FooterMSG.Text = "ログイン情報入力で失敗。"
                Main.Refresh()
                Return False
            End If
            Main.WaitSec(1)
        Loop

        'ログイン画面用の操作（登録スタート）
        i = 0
        Main.FooterMSG.Text = "ＩＰＡＴメニュー表示中。"
        Main.Refresh()
        Do While True
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                    Application.DoEvents()
                    ' The link waited for in the first stage is now clicked to submit; the stage
                    ' succeeds as soon as the click is issued.
                    If hTag.GetAttribute("title") = "IPATメニューへ" Or hTag.GetAttribute("title") = "地方競馬IPATメニューへ" Then
                        hTag.InvokeMember("click")
                        Debug.Print("Login003-002")
                        Application.DoEvents()
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            i = i + 1
            If retry < i Then
                Main.FooterMSG.Text = "ＩＰＡＴメニュー画面表示で失敗。ユーザー情報（加入者番号等）の設定を確認してみてください。"
                Main.mainTab.SelectTab("Tab_Tohyo")
                Main.Refresh()
                Return False
            End If
            Main.WaitSec(1)
        Loop

        'お知らせ処理
        Main.FooterMSG.Text = "お知らせの確認中。"
        Main.Refresh()
        Main.WaitSec(1)
        Main.mainTab.SelectTab("Tab_Tohyo")

        ' The outcome only goes to the debug log; a missing notice does not fail the login.
        If OshiraseBottun_Value2Click_web2("OK") = True Then
            Debug.Print("お知らせあり")
        Else
            Debug.Print("お知らせなし")
        End If

        Return True
    End Function

    Public Function OshiraseBottun_Value2Click_web2(ByVal btn_Value As String) As Boolean
        Debug.Print("Bottun_Value2Click_web2")
        OshiraseBottun_Value2Click_web2 = False

        Dim tag_value As String = ""

        Dim i As Integer = 0
        Dim retry As Integer = 5
        'ボタンをクリックする
        Main.FooterMSG.Text = btn_Value & " ボタン確認中。"
        Main.Refresh()
        'ボタン出現を待ち続ける

        Do While True
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Main.FooterMSG.Text = btn_Value & " ボタン確認中。" & i
            Main.Refresh()
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("input")
                    Application.DoEvents()
                    ' GetAttribute gives an empty string for a missing attribute, so the Replace
                    ' calls have a string to work on.
                    tag_value = hTag.GetAttribute("value")
                    tag_value = tag_value.Replace(" ", "")
                    tag_value = tag_value.Replace("　", "")
                    If tag_value = btn_Value Then
                        hTag.InvokeMember("click")
                        Application.DoEvents()
                        Main.FooterMSG.Text = btn_Value & " ボタンクリック。"
                        Main.Refresh()
                        Main.WaitSec(1)
                        OshiraseBottun_Value2Click_web2 = True
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            ' Runs only when no input matched on this pass; finding the menu link counts as
            ' success even though nothing was clicked.
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                    Application.DoEvents()
                    tag_value = hTag.GetAttribute("title")
                    tag_value = tag_value.Replace(" ", "")
                    tag_value = tag_value.Replace("　", "")
                    If tag_value = "情報メニュー" Then
                        Application.DoEvents()
                        Main.WaitSec(1)
                        OshiraseBottun_Value2Click_web2 = True
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            ' i starts at 0 and the loop fails when 5 < i, giving 6 checks with a wait between
            ' them.
            i = i + 1
            If retry < i Then
                Main.FooterMSG.Text = "ボタンクリックできませんでした。"
                Main.Refresh()
                ' Exit Do rather than Return, so the function ends after the loop with False as
                ' its result.
                OshiraseBottun_Value2Click_web2 = False
                Exit Do
            End If
            Main.WaitSec(1)
        Loop
    End Function

    ''' <summary>
    ''' Same input-value search and click as the notice handler, but without the menu-link fallback,
    ''' so it returns True only when a matching input was clicked; it makes at most 6 checks.
    ''' </summary>
    Public Function Bottun_Value2Click_web2(ByVal btn_Value As String) As Boolean
        Debug.Print("Bottun_Value2Click_web2")
        Bottun_Value2Click_web2 = False

        Dim tag_value As String = ""

        Dim i As Integer = 0
        Dim retry As Integer = 5
        'ボタンをクリックする
        Main.FooterMSG.Text = btn_Value & " ボタン確認中。"
        Main.Refresh()
        'ボタン出現を待ち続ける

        Do While True
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Main.FooterMSG.Text = btn_Value & " ボタン確認中。" & i
            Main.Refresh()
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("input")
                    Application.DoEvents()
                    tag_value = hTag.GetAttribute("value")
                    tag_value = tag_value.Replace(" ", "")
                    tag_value = tag_value.Replace("　", "")
                    If tag_value = btn_Value Then
                        hTag.InvokeMember("click")
                        Application.DoEvents()
                        Main.FooterMSG.Text = btn_Value & " ボタンクリック。"
                        Main.Refresh()
                        Main.WaitSec(1)
                        Bottun_Value2Click_web2 = True
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            i = i + 1
            If retry < i Then
                Main.FooterMSG.Text = "ボタンクリックできませんでした。"
                Main.Refresh()
                Bottun_Value2Click_web2 = False
                Exit Do
            End If
            Main.WaitSec(1)
        Loop
    End Function

    ''' <summary>
    ''' Clicks the first link whose title, stripped of half-width and full-width spaces, equals
    ''' btn_Value; retry 10 gives 11 checks, and False stays the result when none matches.
    ''' </summary>
    Public Function ATag_Title2Click_web2(ByVal btn_Value As String) As Boolean
        Debug.Print("ATag_Title2Click_web2")
        Main.FooterMSG.Text = btn_Value & " リンク確認中。"
        Main.Refresh()
        ATag_Title2Click_web2 = False

        Dim tag_value As String = ""

        Dim i As Integer = 0
        Dim retry As Integer = 10
        'ボタンをクリックする
        'ボタン出現を待ち続ける

        Do While True
            ' The number shown in the footer is the count of failed checks so far.
            Main.FooterMSG.Text = btn_Value & " リンク確認中。" & i
            Main.Refresh()
            Application.DoEvents()
            Main.mainTab.SelectTab("Tab_Tohyo")
            Try
                Dim hDoc As HtmlDocument = Main.IPAT_Web2.Document
                For Each hTag As HtmlElement In hDoc.GetElementsByTagName("a")
                    Application.DoEvents()
                    tag_value = hTag.GetAttribute("title")
                    tag_value = tag_value.Replace(" ", "")
                    tag_value = tag_value.Replace("　", "")
                    If tag_value = btn_Value Then
                        ' Exit Do after the click stops at the first match, so later links with
                        ' the same title are never clicked.
                        hTag.InvokeMember("click")
                        Application.DoEvents()
                        Main.WaitSec(1)
                        ATag_Title2Click_web2 = True
                        Exit Do
                    End If
                Next
            Catch ex As Exception

            End Try
            i = i + 1
            If retry < i Then
                Main.FooterMSG.Text = "リンククリックできませんでした。"
                Main.Refresh()
                ATag_Title2Click_web2 = False
                Exit Do
            End If
            Main.WaitSec(1)
        Loop
    End Function

End Class
