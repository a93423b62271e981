' Saves and restores the values of form controls in ini.txt under Main.IniFullPAth, one line per
' control: its name padded with ">" to 30 characters, then its value. Load_ini_rtn first shows
' every tab page through OpenTabControl, then passes each line's name and value to SetAllControls,
' which searches the control tree recursively. Save_ini_rtn flattens the tree with GetAllControls
' and writes each control through WriteIni. IPAT_Login checks that the selected user row has all
' four values filled, runs the ipat_rtn00 login steps in order, and uses Gamen_Lock to disable the
' menus while it works.
Imports System.IO
Imports System.Text


Public Class ini_rtn

    Public Sub Load_ini_rtn(ByVal top As Control)
        Dim WStr As String
        ' Every tab page is selected once before any value is applied, so all pages have been
        ' shown at least once.
        OpenTabControl(top)

        WStr = Main.IniFullPAth & "\ini.txt"
        Try

            Dim ini_r As StreamReader
            ' Encoding.Default matches the writer in Save_ini_rtn. If the file is missing, the
            ' constructor throws and the outer Catch only prints the message, so the controls keep
            ' their current values.
            ini_r = New StreamReader(WStr, Encoding.Default)

            Dim line As String = ""
            Dim Loc_Control As String
            Dim Loc_Value As String
            Try
                While ini_r.EndOfStream = False
                    Application.DoEvents()
                    line = ini_r.ReadLine()
                    If (line <> "") Then
                        ' The first 30 characters are the padded name, e.g. "txtName" plus 23 ">"
                        ' gives "txtName", and the rest is the value. A non-empty line shorter
                        ' than 30 characters throws here, and the inner Catch ends the whole loop,
                        ' so no later lines are read.
                        Loc_Control = line.Substring(0, 30)
                        Loc_Control = Loc_Control.Replace(">", "")
                        Loc_Value = line.Substring(30)
                        ' The Boolean result is ignored, so a name with no matching control is
                        ' skipped silently.
                        SetAllControls(top, Loc_Control, Loc_Value)
                    End If
                End While

            Catch ex As Exception
                Debug.Print(ex.Message)
            Finally
                ini_r.Close()
            End Try
            Return

        Catch ex As Exception
            Debug.Print(ex.Message)
        Finally
        End Try

    End Sub
    Public Sub Save_ini_rtn(ByVal top As Control)

        Dim WStr As String
        WStr = Main.IniFullPAth & "\ini.txt"
        ' The writer is opened outside the Try with append False, so the file is truncated at
        ' once, and a failure to open goes to the caller.
        Dim tw = New StreamWriter(WStr, False, Encoding.Default)
        Try
            Dim items() As Control
            items = GetAllControls(top)

            ' Controls are written in the depth-first order GetAllControls returns. Any error in
            ' the loop is swallowed by the empty Catch, but the writer is still closed.
            For Each item As Control In items
                WriteIni(tw, item)
            Next
        Catch ex As Exception
        Finally
            tw.Close()
        End Try

    End Sub

    Public Sub OpenTabControl(ByVal cc As Control)
        Dim cnt As Integer
        For Each c As Control In cc.Controls
            Dim ctlType As String
            ctlType = c.GetType.ToString
            ' The exact type name is compared, so controls of classes derived from TabControl are
            ' not matched. SetAllControls and WriteIni compare types the same way.
            If "System.Windows.Forms.TabControl" = ctlType Then
                With CType(c, TabControl)
                    For cnt = 0 To .TabCount - 1
                        .SelectedIndex = cnt
                    Next
                    .SelectedIndex = 0
                End With
            Else
            End If
            ' The search recurses into every child, including the TabControl's own pages, so
            ' nested tab controls are handled too.
            OpenTabControl(c)
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when the match is a direct child of top. The result of the recursive call
    ''' is not used, so a match found deeper does not stop the loop.
    ''' </summary>
    Public Function SetAllControls(ByVal top As Control, ByVal WK_Name As String, ByVal WK_Value As String) As Boolean
        For Each c As Control In top.Controls
            If c.Name = WK_Name Then
                Dim ctlType As String
                ctlType = c.GetType.ToString()
                If "System.Windows.Forms.TextBox" = ctlType Then
                    c.Text = WK_Value
                ElseIf "System.Windows.Forms.ComboBox" = ctlType Then
                    c.Text = WK_Value
                ElseIf "System.Windows.Forms.CheckBox" = ctlType Then
                    With CType(c, CheckBox)
                        ' Any value other than exactly "checked", including "unchecked", leaves
                        ' the box unchecked.
                        If "checked" = WK_Value Then
                            .Checked = True
                        Else
                            .Checked = False
                        End If
                    End With
                ElseIf "System.Windows.Forms.RadioButton" = ctlType Then
                    With CType(c, RadioButton)
                        If "checked" = WK_Value Then
                            .Checked = True
                        Else
                            .Checked = False
                        End If
                    End With
                Else

                End If
                Return True
            Else
            End If
            SetAllControls(c, WK_Name, WK_Value)
        Next
        Return False
    End Function


    ''' <summary>
    ''' Builds a pre-order list: each child, then all of its descendants. top itself is not
    ''' included.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim ctls As New ArrayList
        For Each c As Control In top.Controls
            ctls.Add(c)
            ctls.AddRange(GetAllControls(c))
        Next
        Return CType(ctls.ToArray(GetType(Control)), Control())
    End Function


    Public Sub WriteIni(ByVal SaveF As System.IO.StreamWriter, ByVal SaveCon As System.Windows.Forms.Control)
        Dim WStr As String
        Dim llen As Integer
        Try
            WStr = SaveCon.Name
            ' A 7-character name gives 23 ">" characters. A name longer than 30 makes llen
            ' negative, StrDup throws, and the Catch below prints the error, so that control is
            ' not written.
            llen = 30 - Len(SaveCon.Name)
            WStr = WStr & StrDup(llen, ">")
            Dim ctlType As String
            ctlType = SaveCon.GetType.ToString
            If "System.Windows.Forms.TextBox" = ctlType Then
                With CType(SaveCon, TextBox)
                    ' Multiline text boxes are not saved. Their text could span several lines,
                    ' which the line-based reader would split.
                    If .Multiline = False Then
                        WStr = WStr & SaveCon.Text
                        SaveF.WriteLine(WStr)
                    End If
                End With
            ElseIf "System.Windows.Forms.ComboBox" = ctlType Then
                WStr = WStr & SaveCon.Text
                SaveF.WriteLine(WStr)
            ElseIf "System.Windows.Forms.CheckBox" = ctlType Then
                With CType(SaveCon, CheckBox)
                    If .Checked = True Then
                        ' These two words match the "checked" test in SetAllControls.
                        WStr = WStr & "checked"
                    Else
                        WStr = WStr & "unchecked"
                    End If
                    SaveF.WriteLine(WStr)
                End With
            ElseIf "System.Windows.Forms.RadioButton" = ctlType Then
                With CType(SaveCon, RadioButton)
                    If .Checked = True Then
                        WStr = WStr & "checked"
                    Else
                        WStr = WStr & "unchecked"
                    End If
                    SaveF.WriteLine(WStr)
                End With
            Else

            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        Finally

        End Try
        Return
    End Sub

End Class

Public Class ipat_login
    Public Function IPAT_Login() As Boolean
        Dim Rtn As Boolean
        Try
            Dim kk As New Koukoku
            kk.KoukokuHyouji()

            ' All three browsers are reset to the blank page before the login steps start.
            Main.IPAT_Web1.Navigate(Main.BlankURL)
            Main.IPAT_Web2.Navigate(Main.BlankURL)
            Main.IPAT_Web3.Navigate(Main.BlankURL)

            ' Each tab is selected in turn, with a WaitSec(0) pause between them, before the form
            ' is activated.
            Main.mainTab.SelectTab("tab_top")
            Main.WaitSec(0)
            Main.mainTab.SelectTab("tab_login")
            Main.WaitSec(0)
            Main.mainTab.SelectTab("Tab_Tohyo")
            Main.WaitSec(0)
            Main.mainTab.SelectTab("Tab_Info")
            Main.WaitSec(0)
            Main.Activate()
            ' Menus stay disabled during the login. Every path out of this function calls
            ' Gamen_Lock(True) again.
            Gamen_Lock(False)
            Rtn = False
            Dim login_rtn As New ipat_rtn00

            Dim jj As Integer
            ' The loop body runs only once.
            For jj = 1 To 1

                Main.mainTab.SelectTab("Tab_Login")
                Application.DoEvents()
                ' A non-numeric user number becomes 0. The text is then converted implicitly to an
                ' index into the tbl_User_* tables.
                If (Not IsNumeric(Main.User_NO.Text)) Then
                    Main.User_NO.Text = 0
                End If
                Debug.Print("Login-ID:" & Main.tbl_User_id(Main.User_NO.Text).Text)
                Debug.Print("        :" & Main.User_NO.Text)

                ' Each of the four required-field checks shows its message and leaves through Exit
                ' Try. That skips the failure prefix below and returns False.
                If (Main.tbl_User_id(Main.User_NO.Text).Text = "") Then
                    Main.FooterMSG.Text = "INET番号が設定されていません。"
                    Main.Refresh()
                    MsgBox(Main.FooterMSG.Text, MsgBoxStyle.Exclamation)
                    Gamen_Lock(True)
                    Rtn = False
                    Exit Try
                End If

                If (Main.tbl_User_Kno(Main.User_NO.Text).Text = "") Then
                    Main.FooterMSG.Text = "加入者番号が設定されていません。"
                    Main.Refresh()

                    MsgBox(Main.FooterMSG.Text, MsgBoxStyle.Exclamation)
                    Gamen_Lock(True)
                    Rtn = False
                    Exit Try
                End If
                If (Main.tbl_User_Ansho(Main.User_NO.Text).Text = "") Then
                    Main.FooterMSG.Text = "暗証番号が設定されていません。"
                    Main.Refresh()

                    MsgBox(Main.FooterMSG.Text, MsgBoxStyle.Exclamation)
                    Gamen_Lock(True)
                    Rtn = False
                    Exit Try

                End If

                If (Main.tbl_User_pw(Main.User_NO.Text).Text = "") Then
                    Main.FooterMSG.Text = "P-ARTS番号が設定されていません。"
                    Main.Refresh()

                    MsgBox(Main.FooterMSG.Text, MsgBoxStyle.Exclamation)
                    Gamen_Lock(True)
                    Rtn = False
                    Exit Try
                End If
                Main.Text = Main.MainTitle & " -" & Main.tbl_User_id_name(Main.User_NO.Text).Text & "-"
                ' login002, login003 and the "情報メニュー" link click must each return True, in that
                ' order. If any of them fails, the loop ends and control falls through to the
                ' failure handling below.
                If login_rtn.login002(Main.tbl_User_id(Main.User_NO.Text).Text) Then
                    If login_rtn.login003(Main.tbl_User_Kno(Main.User_NO.Text).Text, Main.tbl_User_Ansho(Main.User_NO.Text).Text, Main.tbl_User_pw(Main.User_NO.Text).Text) Then
                        If login_rtn.ATag_Title2Click_web2("情報メニュー") Then


                            Main.FooterMSG.Text = "****ログイン完了****"
                            Main.mainTab.Refresh()
                            Rtn = True
                            Gamen_Lock(True)
                            Main.mainTab.SelectTab("tab_top")
                            Main.WaitSec(0)
                            Main.mainTab.SelectTab("Tab_Info")
                            Main.WaitSec(0)
                            Main.mainTab.SelectTab("Tab_Tohyo")
                            Return True
                        End If
                    End If

                Else
                End If

            Next

            ' The failure prefix is added in front of whatever message the login steps left in the
            ' footer.
            If Rtn = False Then
                Main.FooterMSG.Text = "****ログイン失敗**** " & Main.FooterMSG.Text
                Main.mainTab.SelectTab("Tab_Tohyo")
                Main.mainTab.Refresh()
            End If

            Gamen_Lock(True)
        Catch ex As Exception
            Main.FooterMSG.Text = "****ログイン失敗**** " & Main.FooterMSG.Text
            Gamen_Lock(True)

            Main.mainTab.SelectTab("Tab_Tohyo")
            Main.mainTab.Refresh()
        End Try
        Return Rtn
    End Function

    ''' <summary>
    ''' True enables the login, user-setting and 投票 menu items, and False disables them.
    ''' </summary>
    Public Sub Gamen_Lock(ByVal cMode As Boolean)
        Main.LoginToolStripMenuItem.Enabled = cMode
        Main.UserSetToolStripMenuItem.Enabled = cMode

        Main.投票ToolStripMenuItem.Enabled = cMode

    End Sub

End Class
