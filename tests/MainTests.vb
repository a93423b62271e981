Imports System.IO

''' <summary>
''' Main's start and close, as the program joins them: Load and FormClosed.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub StartFillsTheSlotsFromIni()
        Dim m = NewMain()
        ' The ini must exist before Show, because Load reads it then. Each line is the name padded
        ' to 30 columns with '>' followed by the value, so "User_NO" selects slot 2 and the
        ' user_*2 lines fill that slot.
        WriteIni(m, IniLine("User_NO", "2"), IniLine("user_id_name2", "Bank2"), IniLine("user_id2", "ID2"),
                 IniLine("user_pw2", "PW2"), IniLine("user_kno2", "KNO2"), IniLine("user_ansho2", "AN2"))
        m.Show()

        Assert.Equal("2", m.User_NO.Text)
        Assert.Equal("Bank2", m.tbl_User_id_name(2).Text)
        Assert.Equal("ID2", m.tbl_User_id(2).Text)
        Assert.Equal("PW2", m.tbl_User_pw(2).Text)
        Assert.Equal("KNO2", m.tbl_User_Kno(2).Text)
        Assert.Equal("AN2", m.tbl_User_Ansho(2).Text)
        Assert.NotEqual("", m.MainTitle)
        Assert.Equal(m.MainTitle, m.Text)
        ' One row at one index in every column; a field that does not exist leaves its slot empty.
        Assert.Same(m.N_waku05, m.N_Waku(5))
        Assert.Same(m.N_tan_kin05, m.N_Tan_kin(5))
        Assert.Same(m.N_umatan2_odds05, m.N_Umatan2_odds(5))
        Assert.Null(m.N_Umatan2_kin(5))
        m.Close()
    End Sub

    <Fact>
    Public Sub CloseWritesIniAndTheNextMainOpensTheSame()
        Dim m = NewMain()
        ' Deleting the file first means the File.Exists check after Close can only pass if
        ' FormClosed wrote the file.
        File.Delete(IniPath(m))
        m.Show()
        m.user_id_name3.Text = "Bank3"
        m.user_id3.Text = "ID3"
        m.user_ansho3.Text = "AN3"
        m.User_NO.Text = "3"
        ' The window bounds are set here so the Bounds assert on the second Main shows that
        ' position and size round-trip through the ini along with slot 3 and User_NO.
        m.SetBounds(120, 80, 900, 650)
        m.Close()
        Assert.True(File.Exists(IniPath(m)))

        m = NewMain()
        m.Show()
        Assert.Equal("Bank3", m.tbl_User_id_name(3).Text)
        Assert.Equal("ID3", m.tbl_User_id(3).Text)
        Assert.Equal("AN3", m.tbl_User_Ansho(3).Text)
        Assert.Equal("3", m.User_NO.Text)
        Assert.Equal(New Drawing.Rectangle(120, 80, 900, 650), m.Bounds)
        m.Close()
    End Sub

    <Fact>
    Public Sub ShortIniLineEndsTheLoadThere()
        Dim m = NewMain()
        ' "short" is under 30 characters, so it has no full name column. Load stops at that line,
        ' which leaves user_id1 empty even though its line follows.
        WriteIni(m, IniLine("user_id0", "A"), "short", IniLine("user_id1", "B"))
        Call New Global.IPAT_Entry2.ini_rtn().Load_ini_rtn(m)
        Assert.Equal("A", m.user_id0.Text)
        Assert.Equal("", m.user_id1.Text)
    End Sub
End Class
