Imports System.IO
Imports System.Text

''' <summary>
''' What the tests share: the program's own default forms, its ini.txt, and a closer for the
''' message boxes that the program shows.
''' </summary>
Module TestApp
    ''' <summary>
    ''' Drops this thread's default Main and returns a new one, not yet shown.
    ''' </summary>
    Function NewMain() As Global.IPAT_Entry2.Main
        Global.IPAT_Entry2.My.MyProject.Forms.Main = Nothing
        Return Global.IPAT_Entry2.My.MyProject.Forms.Main
    End Function

    Function IniPath(ByVal m As Global.IPAT_Entry2.Main) As String
        Return m.IniFullPAth & "\ini.txt"
    End Function

    Function IniLine(ByVal name As String, ByVal value As String) As String
        Return name.PadRight(30, ">"c) & value
    End Function

    Sub WriteIni(ByVal m As Global.IPAT_Entry2.Main, ByVal ParamArray lines() As String)
        File.WriteAllLines(IniPath(m), lines, Encoding.Default)
    End Sub

    ''' <summary>
    ''' Runs action and closes each message box that it opens; returns the boxes' string fields
    ''' (their message among them), one joined line a box.
    ''' </summary>
    Function PassMsgBoxes(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           seen.Add(String.Join("|", From fi In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                                                     Where fi.FieldType Is GetType(String)
                                                                     Select CStr(fi.GetValue(f))))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return seen
    End Function
End Module
