''' <summary>
''' 広告表示: shows the ad banner in WebKoukoku01 at the start of every login. The page lies
''' beside the exe, as BlankURL does.
''' </summary>
Public Class Koukoku
    Public Sub KoukokuHyouji()
        Main.WebKoukoku01.Navigate(My.Application.Info.DirectoryPath & "\ipat-entry2-koukoku.htm")
    End Sub
End Class
