Imports System.IO

Public Class IniTests
    <Fact>
    Public Sub SavedValuesComeBackIntoANewMain()
        Dim m = NewMain()
        m.N_tan_kin05.Text = "300"
        m.N_tan_odds05.Checked = True
        m.N_jiku07.Checked = True
        ' Save writes the form's control values to the ini file; the fresh Main below must not
        ' already show "300", so the later asserts prove that Load read the values back from the
        ' file rather than keeping them on the form.
        Call New Global.IPAT_Entry2.ini_rtn().Save_ini_rtn(m)

        m = NewMain()
        Assert.NotEqual("300", m.N_tan_kin05.Text)
        Call New Global.IPAT_Entry2.ini_rtn().Load_ini_rtn(m)
        Assert.Equal("300", m.N_tan_kin05.Text)
        Assert.True(m.N_tan_odds05.Checked)
        Assert.True(m.N_jiku07.Checked)
    End Sub

    <Fact>
    Public Sub ControlThatCannotBeWrittenIsSkippedAndTheRestIsSaved()
        Dim m = NewMain()
        ' A 31-character name is longer than the 30-column name field that IniLine pads to. Child
        ' index 0 puts this control first among Main's controls, so the test shows that saving
        ' goes on past it to user_id4.
        Dim longName As New TextBox With {.Name = New String("x"c, 31)}
        m.Controls.Add(longName)
        m.Controls.SetChildIndex(longName, 0)
        m.user_id4.Text = "ID4"
        Call New Global.IPAT_Entry2.ini_rtn().Save_ini_rtn(m)

        m = NewMain()
        Call New Global.IPAT_Entry2.ini_rtn().Load_ini_rtn(m)
        Assert.Equal("ID4", m.user_id4.Text)
    End Sub
End Class
