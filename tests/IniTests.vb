Imports System.IO

Public Class IniTests
    <Fact>
    Public Sub SavedValuesComeBackIntoANewMain()
        Dim m = NewMain()
        m.N_tan_kin05.Text = "300"
        m.N_tan_odds05.Checked = True
        m.N_jiku07.Checked = True
        Call New Global.IPAT_Entry2.ini_rtn().Save_ini_rtn(m)

        m = NewMain()
        Assert.NotEqual("300", m.N_tan_kin05.Text)
        Call New Global.IPAT_Entry2.ini_rtn().Load_ini_rtn(m)
        Assert.Equal("300", m.N_tan_kin05.Text)
        Assert.True(m.N_tan_odds05.Checked)
        Assert.True(m.N_jiku07.Checked)
    End Sub
End Class
