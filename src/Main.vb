' A main window that keeps its last position, size and control contents between runs, lets the
' user log in or vote, and holds the embedded browser panes. On load it looks up the account
' controls and the race-card controls by field name and stores them in arrays. Saved values are
' then restored through ini_rtn, and the window bounds are read back from hidden text boxes that
' the restore fills. On close, the current bounds go back into those text boxes before ini_rtn
' saves. When a browser pane asks to open a pop-up, the pop-up is sent into the next pane (Web1 to
' Web2, Web2 to Web3), so pages open inside the form rather than in separate windows.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '下部メッセージ

    Public Ver_Info As String = My.Application.Info.Version.ToString
    Public BlankURL As String = My.Application.Info.DirectoryPath & "\ipat-entry2-blank.htm"
    ''' <summary>
    ''' This runs while the form is being built, so the per-user folder under local application data
    ''' is created as a side effect of starting, even before Main_Load.
    ''' </summary>
    Public IniFullPAth As String = GetFileSystemPath(Environment.SpecialFolder.LocalApplicationData)
    Public MainTitle As String = ""
    'タブコントロールの設定
    Public maintab_height As Integer = 160
    ''' <summary>
    ''' This value and maintab_height are margins subtracted from the form size, not sizes
    ''' themselves: for a form 800 wide the tab control gets 800 - 15 = 785.
    ''' </summary>
    Public maintab_width As Integer = 15
    Public maintab_top As Integer = 100
    Public maintab_left As Integer = 5
    Public Msg00_top As Integer = 100
    Public Msg00_Left As Integer = 300

    Public IPAT_Kbn As String = "JRA"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The path is built as local app data, then company name, then product name. The
    ''' exists-then-create check is done under a lock on the Application type, so callers on
    ''' different threads cannot interleave it.
    ''' </summary>
    Private Shared Function GetFileSystemPath(ByVal folder As Environment.SpecialFolder) As String
        Dim s As String = String.Format( _
            "{0}\{1}\{2}", _
            System.Environment.GetFolderPath(folder), _
            System.Windows.Forms.Application.CompanyName, _
            System.Windows.Forms.Application.ProductName)
        SyncLock GetType(System.Windows.Forms.Application)
            If Not System.IO.Directory.Exists(s) Then
                System.IO.Directory.CreateDirectory(s)
            End If
        End SyncLock
        Return s
    End Function

    ''' <summary>
    ''' A property is tried before a field, and only members declared on the form's own runtime type
    ''' are searched, whether public or not. If neither is found the result is Nothing, so an array
    ''' slot for a control that does not exist stays Nothing instead of raising an error.
    ''' </summary>
    Public Shared Function FindControlByFieldName(ByVal frm As System.Windows.Forms.Form, ByVal name As String) As Object
        Dim field As System.Reflection.FieldInfo
        Dim prop As System.Reflection.PropertyInfo
        Dim frmType As Type = frm.GetType()
        prop = frmType.GetProperty(name, System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        If Not prop Is Nothing Then
            Return prop.GetValue(frm, Nothing)
        Else
            field = frmType.GetField(name, System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
            If field Is Nothing Then
                Return Nothing
            Else
                Return field.GetValue(frm)
            End If
        End If
    End Function

    ''' <summary>
    ''' Waits sec seconds while the message loop keeps running, so the browser panes go on loading.
    ''' WaitSec(0) only lets pending messages run.
    ''' </summary>
    Public Sub WaitSec(ByVal sec As Integer)
        ' DoEvents runs at least once before the time check. The 10 ms sleep keeps the wait from
        ' spinning the processor at full load while pending messages are still handled.
        Dim limit As DateTime = DateAdd(DateInterval.Second, sec, Now)
        Do
            System.Windows.Forms.Application.DoEvents()
            If Now >= limit Then Exit Do
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

#Region "Attrs and Controls Default"

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'コントロールを配列に追加（添字 i は user_*i の口座）
        ReDim tbl_User_id_name(4), tbl_User_id(4), tbl_User_pw(4), tbl_User_Kno(4), tbl_User_Ansho(4)
        ' Index i maps straight to the name suffix, so slot 3 holds user_id3; five accounts,
        ' numbered 0 to 4, are expected.
        For i As Integer = 0 To 4
            tbl_User_id_name(i) = FindControlByFieldName(Me, "user_id_name" & i)
            tbl_User_id(i) = FindControlByFieldName(Me, "user_id" & i)
            tbl_User_pw(i) = FindControlByFieldName(Me, "user_pw" & i)
            tbl_User_Kno(i) = FindControlByFieldName(Me, "user_kno" & i)
            tbl_User_Ansho(i) = FindControlByFieldName(Me, "user_ansho" & i)
        Next

        '出馬表の各列を配列に追加（添字 i は 01～18 行目、無い項目は空のまま）
        ReDim N_Waku(18), N_Umaban(18), N_Umaname(18), N_Kisyu(18), N_Jiku(18)
        ReDim N_Tan_odds(18), N_Tan_kin(18), N_Tan_Harai(18), N_Fuku_odds(18), N_Fuku_kin(18), N_Fuku_Harai(18)
        ReDim N_Waku_odds(18), N_Waku_kin(18), N_Waku_Harai(18), N_Wide_odds(18), N_Wide_kin(18), N_Wide_Harai(18)
        ReDim N_Umaren_odds(18), N_Umaren_kin(18), N_Umaren_Harai(18), N_Umatan1_odds(18), N_Umatan1_kin(18), N_Umatan1_Harai(18)
        ReDim N_Umatan2_odds(18), N_Umatan2_kin(18), N_Umatan2_Harai(18)
        ' Slot 0 of each array is never filled because rows start at 1. ToString("00") pads the
        ' number, so for example i = 7 looks up "N_waku07".
        For i As Integer = 1 To 18
            Dim no As String = i.ToString("00")
            N_Waku(i) = FindControlByFieldName(Me, "N_waku" & no)
            N_Umaban(i) = FindControlByFieldName(Me, "N_umaban" & no)
            N_Umaname(i) = FindControlByFieldName(Me, "N_uma_name" & no)
            N_Kisyu(i) = FindControlByFieldName(Me, "N_kisyu" & no)
            N_Jiku(i) = FindControlByFieldName(Me, "N_jiku" & no)
            N_Tan_odds(i) = FindControlByFieldName(Me, "N_tan_odds" & no)
            N_Tan_kin(i) = FindControlByFieldName(Me, "N_tan_kin" & no)
            N_Tan_Harai(i) = FindControlByFieldName(Me, "N_tan_haitou" & no)
            N_Fuku_odds(i) = FindControlByFieldName(Me, "N_fuku_odds" & no)
            N_Fuku_kin(i) = FindControlByFieldName(Me, "N_fuku_kin" & no)
            N_Fuku_Harai(i) = FindControlByFieldName(Me, "N_fuku_haitou" & no)
            N_Waku_odds(i) = FindControlByFieldName(Me, "N_waku_odds" & no)
            N_Waku_kin(i) = FindControlByFieldName(Me, "N_waku_kin" & no)
            N_Waku_Harai(i) = FindControlByFieldName(Me, "N_waku_haitou" & no)
            N_Wide_odds(i) = FindControlByFieldName(Me, "N_wide_odds" & no)
            N_Wide_kin(i) = FindControlByFieldName(Me, "N_wide_kin" & no)
            N_Wide_Harai(i) = FindControlByFieldName(Me, "N_wide_haitou" & no)
            N_Umaren_odds(i) = FindControlByFieldName(Me, "N_umaren_odds" & no)
            N_Umaren_kin(i) = FindControlByFieldName(Me, "N_umaren_kin" & no)
            N_Umaren_Harai(i) = FindControlByFieldName(Me, "N_umaren_haitou" & no)
            N_Umatan1_odds(i) = FindControlByFieldName(Me, "N_umatan1_odds" & no)
            N_Umatan1_kin(i) = FindControlByFieldName(Me, "N_umatan1_kin" & no)
            N_Umatan1_Harai(i) = FindControlByFieldName(Me, "N_umatan1_haitou" & no)
            N_Umatan2_odds(i) = FindControlByFieldName(Me, "N_umatan2_odds" & no)
            N_Umatan2_kin(i) = FindControlByFieldName(Me, "N_umatan2_kin" & no)
            N_Umatan2_Harai(i) = FindControlByFieldName(Me, "N_umatan2_haitou" & no)
        Next

        '前回の画面を復元
        Dim ini As New ini_rtn
        ' The window bounds below are read from text boxes, so this restore has to come first or
        ' they would still hold their default text.
        ini.Load_ini_rtn(Me)

        '前回の位置と大きさ
        If IsNumeric(frmMain_Top.Text) Then Me.Top = frmMain_Top.Text
        If IsNumeric(frmMain_Left.Text) Then Me.Left = frmMain_Left.Text
        If IsNumeric(frmMain_width.Text) Then Me.Width = frmMain_width.Text
        If IsNumeric(frmMain_Height.Text) Then Me.Height = frmMain_Height.Text

        'タブコントロールの配置
        mainTab.Left = maintab_left
        mainTab.Top = maintab_top
        ' The tab is sized after the restored bounds are applied, so it follows the size from the
        ' last run rather than the designer size.
        mainTab.Width = Me.Width - maintab_width
        mainTab.Height = Me.Height - maintab_height

        MainTitle = Me.Text & " Ver." & Ver_Info
        Me.Text = MainTitle
    End Sub

    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '位置と大きさを次回の起動に残す
        frmMain_Top.Text = Me.Top
        frmMain_Left.Text = Me.Left
        frmMain_width.Text = Me.Width
        frmMain_Height.Text = Me.Height

        Dim ini As New ini_rtn
        ini.Save_ini_rtn(Me)
    End Sub

    '' ユーザー設定
    Private Sub UserSetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserSetToolStripMenuItem.Click
        ' The main form is hidden rather than closed, so FormClosed does not run and nothing is
        ' saved at this point.
        frmSettei.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Handing Web2's ActiveX Application object back as ppDisp makes the requested window load
    ''' inside Web2. Web2 is first given Web1's exact bounds, so it covers the same area on the
    ''' voting tab.
    ''' </summary>
    Private Sub IPAT_Web1_NewWindow2(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs) Handles IPAT_Web1.NewWindow2
        Activate()
        mainTab.SelectTab("Tab_Tohyo")
        Debug.Print(DateTime.Now.ToString("yyyy/MM/dd hh:mm:ss") & " IPAT_Web1_NewWindow2")
        IPAT_Web2.Top = IPAT_Web1.Top
        IPAT_Web2.Left = IPAT_Web1.Left
        IPAT_Web2.Height = IPAT_Web1.Height
        IPAT_Web2.Width = IPAT_Web1.Width
        System.Windows.Forms.Application.DoEvents()
        e.ppDisp = IPAT_Web2.Application
        ' Registering the pane as a browser lets later requests that target a window by name find
        ' it.
        IPAT_Web2.RegisterAsBrowser = True
    End Sub

    ''' <summary>
    ''' sender is late-bound, so the url member is resolved at run time.
    ''' </summary>
    Private Sub IPAT_Web2_NewWindow2(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs) Handles IPAT_Web2.NewWindow2
        Activate()
        Debug.Print("--NewWindows2の時")
        Debug.Print(CStr(sender.url.absoluteuri))
        Dim dt As DateTime
        ' For the six listed pages ppDisp is left unset, so the request gets the browser's default
        ' handling. Any other page is sent into Web3 on the info tab.
        If sender.url.absoluteuri = "https://www.ipat.jra.go.jp/pw_060_i.cgi" Then
        ElseIf sender.url.absoluteuri = "https://www.ipat.jra.go.jp/pw_830_i.cgi" Then
            Exit Sub
        ElseIf sender.url.absoluteuri = "https://www.ipat.jra.go.jp/pw_520_i.cgi" Then
            Exit Sub
        ElseIf sender.url.absoluteuri = "https://n.ipat.jra.go.jp/pw_060_i.cgi" Then
            Exit Sub
        ElseIf sender.url.absoluteuri = "https://n.ipat.jra.go.jp/pw_830_i.cgi" Then
            Exit Sub
        ElseIf sender.url.absoluteuri = "https://n.ipat.jra.go.jp/pw_520_i.cgi" Then
            Exit Sub
        Else
            mainTab.SelectTab("Tab_Info")
            dt = DateTime.Now
            Debug.Print(dt.ToString("yyyy/MM/dd hh:mm:ss") & " IPAT_Web2_NewWindow2")
            IPAT_Web3.Top = IPAT_Web2.Top
            IPAT_Web3.Left = IPAT_Web2.Left
            IPAT_Web3.Height = IPAT_Web2.Height
            IPAT_Web3.Width = IPAT_Web2.Width
            System.Windows.Forms.Application.DoEvents()
            e.ppDisp = IPAT_Web3.Application
            IPAT_Web3.RegisterAsBrowser = True
        End If
    End Sub

    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click
        FooterMSG.Text = "ログインします。"
        ' Refresh repaints the footer before the login call, which blocks. The footer changes
        ' again only if IPAT_Login returns True.
        Me.Refresh()
        Dim il = New ipat_login
        If il.IPAT_Login Then

            FooterMSG.Text = "**ログイン完了**"
            Me.Refresh()
        End If
    End Sub

    Private Sub 投票ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 投票ToolStripMenuItem.Click
        Dim rt = New ipat_rtn_tohyo
        ' The vote screen is run by ipat_rtn_tohyo; this handler only creates it and starts
        ' TohyoGamen_Auto.
        rt.TohyoGamen_Auto()

    End Sub
#End Region
End Class
