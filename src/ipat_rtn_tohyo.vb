''' <summary>
''' 投票画面の表示: brings up the site's voting screen in the 投票メニュー tab (IPAT_Web2) through
''' the menu's 通常投票 entry, and reports each step in the footer.
''' </summary>
Public Class ipat_rtn_tohyo
    Public Function TohyoGamen_Auto() As Boolean
        Dim tohyo_rtn As New ipat_rtn00

        Main.mainTab.SelectTab("Tab_Tohyo")
        Main.FooterMSG.Text = "投票画面表示中。"
        Main.Refresh()
        If tohyo_rtn.Bottun_Value2Click_web2("通常投票") Then
            Main.FooterMSG.Text = "****投票画面表示完了****"
            Main.Refresh()
            Return True
        End If
        Main.FooterMSG.Text = "****投票画面表示失敗**** " & Main.FooterMSG.Text
        Main.Refresh()
        Return False
    End Function
End Class
