<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each grid control is its own field, and its name ends in a two-digit row number, here 15 and
    ''' 14. The designer keeps no row object, so that suffix is the only link between a field and
    ''' the other fields of its row. N_tan_haitou15 and N_tan_haitou14 are Labels, so the user
    ''' cannot type into them and their text changes only when code sets Text.
    ''' </summary>
    Friend WithEvents N_tan_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou14 As System.Windows.Forms.Label
    ''' <summary>
    ''' N_tan_kin15 and N_tan_kin14 are TextBoxes, so their Text is always a String that may be
    ''' empty or hold non-numeric characters. Code that reads them as amounts has to convert the
    ''' text and cope with a conversion that fails.
    ''' </summary>
    Friend WithEvents N_tan_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label164 keeps a designer default name with no N_ prefix and no row suffix, so nothing in
    ''' its name ties it to a grid row or to any of the row arrays declared below.
    ''' </summary>
    Friend WithEvents Label164 As System.Windows.Forms.Label
    ''' <summary>
    ''' The row 13 controls start here, group by group: an odds CheckBox, a kin TextBox and a haitou
    ''' Label. Declaration order inside this class has no effect on layout or on array positions.
    ''' Only the position at which code places each field in the arrays below decides which row it
    ''' answers for.
    ''' </summary>
    Friend WithEvents N_umatan2_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin13 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin13 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin13 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin13 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin13 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou13 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' N_tan_odds13 is a CheckBox, and its Checked property reads True both when the box is checked
    ''' and when it is indeterminate. Code that has to tell those two states apart must read
    ''' CheckState instead.
    ''' </summary>
    Friend WithEvents N_tan_odds13 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextBox110, TextBox111 and TextBox112 keep designer default names and carry no row number,
    ''' so nothing in this class ties them to a row of the grid or to any of the N_ arrays.
    ''' </summary>
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The kin TextBoxes of rows 15 and 14 for the waku, wide, umaren and umatan1 groups are
    ''' declared apart from the rest of those rows. Their place in this list does not matter; only
    ''' the array position they are given decides their row.
    ''' </summary>
    Friend WithEvents N_waku_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' UserSetToolStripMenuItem is a ToolStripItem, not a Control, so it never appears in a form's
    ''' Controls collection. Because it is declared WithEvents, its Click can still be bound with a
    ''' Handles clause that names this field.
    ''' </summary>
    Friend WithEvents UserSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These panes are declared as IPAT_Entry2.ExWebBrowser, not the stock WebBrowser. The designer
    ''' has to construct that type to open this form, so it must build and keep a public
    ''' parameterless constructor. If it does not, the form cannot be edited in the designer.
    ''' </summary>
    Friend WithEvents IPAT_Web1 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' IPAT_Web2 raises NewWindow2 only after CreateSink has run, and CreateSink runs when the
    ''' underlying ActiveX control is created. Before that, and after DetachSink has disconnected
    ''' the cookie, no NewWindow2 reaches a handler. Reading Application or RegisterAsBrowser before
    ''' creation goes through a null ActiveXInstance and throws.
    ''' </summary>
    Friend WithEvents IPAT_Web2 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' IPAT_Web3 is one possible target for a redirected pop-up. A NewWindow2 handler on any pane
    ''' can set e.ppDisp, and after the handler returns the sink copies that value back into the
    ''' browser's ByRef ppDisp. Setting it to this pane's Application makes the pop-up open here
    ''' rather than in a new window. Setting e.Cancel to True returns cancel as True, and the
    ''' browser drops the pop-up.
    ''' </summary>
    Friend WithEvents IPAT_Web3 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' User_NO carries no slot digit, so it does not line up with any index of the tbl_User arrays
    ''' the way user_id0 to user_id4 can.
    ''' </summary>
    Friend WithEvents User_NO As System.Windows.Forms.TextBox
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' FooterMSG is a ToolStripStatusLabel, which is an item rather than a Control. It is drawn
    ''' only inside a strip that holds it, and its text is changed through Text as with a Label.
    ''' </summary>
    Friend WithEvents FooterMSG As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' frmMain_Top and frmMain_Left are TextBoxes, so any position kept in them is text. Turning
    ''' that text back into a coordinate needs a conversion that fails on empty or non-numeric text,
    ''' and Form.Top and Form.Left take Integer values.
    ''' </summary>
    Friend WithEvents frmMain_Top As System.Windows.Forms.TextBox
    Friend WithEvents frmMain_Left As System.Windows.Forms.TextBox
    ''' <summary>
    ''' IPAT_Web4's Application and RegisterAsBrowser reach the browser through ActiveXInstance,
    ''' which is typed Object, so those calls are late-bound. A misspelled member or a wrong value
    ''' type shows up only as an exception at run time, never at compile time.
    ''' </summary>
    Friend WithEvents IPAT_Web4 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' Koukoku.KoukokuHyouji navigates this pane through Main.WebKoukoku01, and in Visual Basic
    ''' that expression reaches the form's default instance. If the form on screen is a separately
    ''' created Main, the page loads in the default instance's pane instead. The field has to stay
    ''' at least Friend and keep this name, or that call stops compiling.
    ''' </summary>
    Friend WithEvents WebKoukoku01 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' Visual Basic accepts this identifier with Japanese characters. A rename has to reach every
    ''' reference to it, including any Handles clause that names it.
    ''' </summary>
    Friend WithEvents 投票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Tab_top is a TabPage and shows only inside a TabControl. Selecting a page through a field
    ''' like this one keeps working even if the page's index in TabPages changes.
    ''' </summary>
    Friend WithEvents Tab_top As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Web_Oshirase is an ExWebBrowser too, so a pop-up from it raises NewWindow2 on this field. A
    ''' handler has to be attached here, with Handles or AddHandler, to redirect or cancel that
    ''' pop-up. With no handler attached, the event is raised to no one, and e.ppDisp and Cancel go
    ''' back to the browser unchanged.
    ''' </summary>
    Friend WithEvents Web_Oshirase As IPAT_Entry2.ExWebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' The login boxes come in five numbered sets, 0 to 4. Each set has user_id_name, user_id,
    ''' user_pw, user_kno and user_ansho, and the trailing digit is the slot.
    ''' </summary>
    Friend WithEvents user_id_name0 As System.Windows.Forms.TextBox
    Friend WithEvents user_id0 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw0 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno0 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho0 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name1 As System.Windows.Forms.TextBox
    Friend WithEvents user_id1 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw1 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno1 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho1 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name2 As System.Windows.Forms.TextBox
    Friend WithEvents user_id2 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw2 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno2 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho2 As System.Windows.Forms.TextBox
    Friend WithEvents user_id_name3 As System.Windows.Forms.TextBox
    Friend WithEvents user_id3 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw3 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno3 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Slot 4 is the highest of the five sets. Arrays filled in slot order from 0 therefore hold
    ''' indexes 0 to 4, and a loop that runs to 5 reads past the end and throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend WithEvents user_id_name4 As System.Windows.Forms.TextBox
    Friend WithEvents user_id4 As System.Windows.Forms.TextBox
    Friend WithEvents user_pw4 As System.Windows.Forms.TextBox
    Friend WithEvents user_kno4 As System.Windows.Forms.TextBox
    Friend WithEvents user_ansho4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' mainTab is a TabControl, and its SelectedIndex counts pages from 0 in the order they sit in
    ''' TabPages. Switching pages by number breaks when that order changes. Setting SelectedTab to
    ''' one of the TabPage fields keeps working.
    ''' </summary>
    Friend WithEvents mainTab As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Tohyo As System.Windows.Forms.TabPage
    Friend WithEvents frmMain_width As System.Windows.Forms.TextBox
    Friend WithEvents frmMain_Height As System.Windows.Forms.TextBox
    Friend WithEvents Tab_Login As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Info As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Syutuba As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The N_ prefix on the grid fields matches these page names only as text. The page that
    ''' parents a control is decided by the Controls collection the control is added to, not by its
    ''' name.
    ''' </summary>
    Friend WithEvents B_Tab As System.Windows.Forms.TabPage
    Friend WithEvents N_Tab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' N_kaisai and N_RaceNo are ComboBoxes. When nothing is chosen, SelectedIndex is -1 and
    ''' SelectedItem is Nothing, so code that reads the selection has to handle that case before
    ''' using it.
    ''' </summary>
    Friend WithEvents N_kaisai As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' N_btn_odds_update is declared WithEvents, so a Sub with Handles N_btn_odds_update.Click runs
    ''' on each click. Assigning a different Button to this field moves that handler to the new
    ''' button and unhooks it from the old one.
    ''' </summary>
    Friend WithEvents N_btn_odds_update As System.Windows.Forms.Button
    Friend WithEvents N_RaceNo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Row 01 is declared in one run. It has the Labels N_uma_name01, N_waku01, N_kisyu01 and
    ''' N_umaban01 and the RadioButton N_jiku01. For each of tan, fuku, waku, umaren, wide, umatan2
    ''' and umatan1 it has an odds CheckBox, a kin TextBox and a haitou Label.
    ''' </summary>
    Friend WithEvents N_uma_name01 As System.Windows.Forms.Label
    Friend WithEvents N_waku01 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu01 As System.Windows.Forms.Label
    Friend WithEvents N_umaban01 As System.Windows.Forms.Label
    Friend WithEvents N_tan_odds01 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' N_jiku01 is a RadioButton. With AutoCheck on, checking it clears every other RadioButton in
    ''' the same parent container. If all eighteen N_jiku buttons share one parent, at most one row
    ''' is checked at any time.
    ''' </summary>
    Friend WithEvents N_jiku01 As System.Windows.Forms.RadioButton
    Friend WithEvents N_tan_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds01 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds01 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds01 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds01 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan2_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan2_odds01 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou01 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin01 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds01 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' N_waku02 to N_waku18 are declared out of row order, with 18 coming before 04. Nothing may
    ''' depend on declaration order, and reflection over the class fields does not promise any
    ''' order. Code that builds the row arrays has to name each field or parse its numeric suffix.
    ''' </summary>
    Friend WithEvents N_waku02 As System.Windows.Forms.Label
    Friend WithEvents N_waku03 As System.Windows.Forms.Label
    Friend WithEvents N_waku18 As System.Windows.Forms.Label
    Friend WithEvents N_waku17 As System.Windows.Forms.Label
    Friend WithEvents N_waku16 As System.Windows.Forms.Label
    Friend WithEvents N_waku15 As System.Windows.Forms.Label
    Friend WithEvents N_waku14 As System.Windows.Forms.Label
    Friend WithEvents N_waku13 As System.Windows.Forms.Label
    Friend WithEvents N_waku12 As System.Windows.Forms.Label
    Friend WithEvents N_waku11 As System.Windows.Forms.Label
    Friend WithEvents N_waku10 As System.Windows.Forms.Label
    Friend WithEvents N_waku09 As System.Windows.Forms.Label
    Friend WithEvents N_waku08 As System.Windows.Forms.Label
    Friend WithEvents N_waku07 As System.Windows.Forms.Label
    Friend WithEvents N_waku06 As System.Windows.Forms.Label
    Friend WithEvents N_waku05 As System.Windows.Forms.Label
    Friend WithEvents N_waku04 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_jiku03 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku02 As System.Windows.Forms.RadioButton
    Friend WithEvents N_kisyu04 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu03 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu02 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name18 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name17 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name16 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name15 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name14 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name13 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name12 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name11 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name10 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name09 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name08 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name07 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name06 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name05 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name04 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name03 As System.Windows.Forms.Label
    Friend WithEvents N_uma_name02 As System.Windows.Forms.Label
    Friend WithEvents N_umaban18 As System.Windows.Forms.Label
    Friend WithEvents N_umaban17 As System.Windows.Forms.Label
    Friend WithEvents N_umaban16 As System.Windows.Forms.Label
    Friend WithEvents N_umaban15 As System.Windows.Forms.Label
    Friend WithEvents N_umaban14 As System.Windows.Forms.Label
    Friend WithEvents N_umaban13 As System.Windows.Forms.Label
    Friend WithEvents N_umaban12 As System.Windows.Forms.Label
    Friend WithEvents N_umaban11 As System.Windows.Forms.Label
    Friend WithEvents N_umaban10 As System.Windows.Forms.Label
    Friend WithEvents N_umaban09 As System.Windows.Forms.Label
    Friend WithEvents N_umaban08 As System.Windows.Forms.Label
    Friend WithEvents N_umaban07 As System.Windows.Forms.Label
    Friend WithEvents N_umaban06 As System.Windows.Forms.Label
    Friend WithEvents N_umaban05 As System.Windows.Forms.Label
    Friend WithEvents N_umaban04 As System.Windows.Forms.Label
    Friend WithEvents N_umaban03 As System.Windows.Forms.Label
    Friend WithEvents N_umaban02 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou02 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou02 As System.Windows.Forms.Label
    ''' <summary>
    ''' N_jiku18 down to N_jiku04, with N_jiku01 to N_jiku03, make up eighteen RadioButtons, one for
    ''' each row from 01 to 18. One click raises CheckedChanged on the button being cleared and
    ''' again on the button being set, so a handler shared by both runs twice.
    ''' </summary>
    Friend WithEvents N_jiku18 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku17 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku16 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku15 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku14 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku13 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku12 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku11 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku10 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku09 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku08 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku07 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku06 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku05 As System.Windows.Forms.RadioButton
    Friend WithEvents N_jiku04 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' N_kisyu18 to N_kisyu05, with N_kisyu01 to N_kisyu04, give one Label for each row from 01 to
    ''' 18. That is the same count as N_waku, N_umaban, N_uma_name and N_jiku, so arrays built from
    ''' these five families can share one row index.
    ''' </summary>
    Friend WithEvents N_kisyu18 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu17 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu16 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu15 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu14 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu13 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu12 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu11 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu10 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu09 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu08 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu07 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu06 As System.Windows.Forms.Label
    Friend WithEvents N_kisyu05 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label57, like the other bare-numbered Labels among the grid fields, keeps a designer default
    ''' name. Unlike the N_ Labels it carries no row number, so by name it fits none of the row
    ''' arrays.
    ''' </summary>
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou03 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin03 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds03 As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou02 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou02 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou02 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou02 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin02 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds02 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_wide_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds11 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' N_fuku_odds12 and N_fuku_odds11 belong to different rows. A handler bound to both by one
    ''' Handles clause receives the clicked box as sender, and casting sender to CheckBox is how
    ''' that handler can tell which row was clicked.
    ''' </summary>
    Friend WithEvents N_fuku_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds12 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds11 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou12 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou11 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou10 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin10 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' N_waku_kin12 and N_waku_kin11, with N_wide_kin12, N_umaren_kin12 and N_umatan1_kin12 after
    ''' them, are the kin boxes that the row 12 run above does not hold. Anything filling the kin
    ''' arrays has to take them by name, not by where they fall in this list.
    ''' </summary>
    Friend WithEvents N_waku_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin11 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin12 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_wide_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin08 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin08 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin08 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin08 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Checked on N_tan_odds09 or N_tan_odds08 from code also raises CheckedChanged, so a
    ''' handler that recomputes on that event also runs during a bulk reset. Click does not fire
    ''' when code sets Checked.
    ''' </summary>
    Friend WithEvents N_tan_odds09 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds08 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou09 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou08 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin08 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds07 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou07 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin07 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds07 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextBox68 to TextBox70, like TextBox26 to TextBox28 and TextBox89 to TextBox91, come in
    ''' threes among the row runs. They carry no row suffix, and as TextBoxes they accept typed
    ''' input unless ReadOnly is set on them.
    ''' </summary>
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin08 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin09 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_wide_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin06 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds06 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds05 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou06 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou05 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin06 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou04 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin04 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds04 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin06 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin05 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin06 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin06 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin06 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Row 18 is the highest row number. An array indexed by row number from 01 needs upper bound
    ''' 18, which New CheckBox(18) {} gives with index 0 left unused. A zero-based fill puts row 01
    ''' at index 0 and row 18 at 17, and mixing the two schemes shifts every row by one.
    ''' </summary>
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_wide_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds18 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds17 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou18 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou17 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_waku_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_haitou16 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin16 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_odds16 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin17 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin18 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_wide_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents N_umatan2_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umatan1_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_umatan1_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_umaren_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_umaren_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_wide_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_wide_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_waku_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_waku_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_odds14 As System.Windows.Forms.CheckBox
    Friend WithEvents N_fuku_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_fuku_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_fuku_kin14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' N_tan_odds15 and N_tan_odds14 close the grid fields. All eighteen N_tan_odds fields are
    ''' declared, 01 through 18, so N_Tan_odds can be filled for every row.
    ''' </summary>
    Friend WithEvents N_tan_odds15 As System.Windows.Forms.CheckBox
    Friend WithEvents N_tan_odds14 As System.Windows.Forms.CheckBox

#Region "UI_Componet定義"
    ''' <summary>
    ''' These arrays are declared without bounds, so each one is Nothing until an array is assigned
    ''' to it. Indexing one before that throws a NullReferenceException. If each index stands for
    ''' one login slot in all five arrays, one index reaches every box of that slot. Filling them in
    ''' a different order would pair one slot's id with another slot's password.
    ''' </summary>
    Public tbl_User_id_name() As TextBox
    ''' <summary>
    ''' These arrays are Public fields, so code outside Main can assign a whole new array to one of
    ''' them. Any code still holding the old array keeps reading the old array.
    ''' </summary>
    Public tbl_User_id() As TextBox
    ''' <summary>
    ''' tbl_User_pw holds references to TextBoxes, not strings. Reading a password through it
    ''' returns the box's Text at that moment, so later edits in the box show through the array
    ''' without refilling it.
    ''' </summary>
    Public tbl_User_pw() As TextBox
    Public tbl_User_Kno() As TextBox
    Public tbl_User_Ansho() As TextBox
#End Region

#Region "タブ位置定義"
    ''' <summary>
    ''' These arrays are declared without bounds and are Nothing until assigned. Each one stands for
    ''' one column of the entry grid. A given index has to refer to the same row in every array.
    ''' Otherwise a stake or a checked cell would be read against another row's horse number. The
    ''' arrays have to be filled from the numbered fields above, because the designer does not
    ''' create them.
    ''' </summary>
    Public N_Waku() As Label
    ''' <summary>
    ''' N_Umaban is a Label array, so any element read from it is a Label whose Text is a String.
    ''' Code that uses that text as a number has to convert it and handle empty text.
    ''' </summary>
    Public N_Umaban() As Label
    Public N_Umaname() As Label
    Public N_Kisyu() As Label
    ''' <summary>
    ''' N_Jiku holds RadioButtons. Finding the checked row means scanning it for the element whose
    ''' Checked is True and using that index in the other row arrays; if no button is checked, no
    ''' row is found.
    ''' </summary>
    Public N_Jiku() As RadioButton
    ''' <summary>
    ''' N_Tan_odds holds CheckBoxes, so only the N_tan_odds fields among the row fields match its
    ''' element type. A TextBox or a Label placed in it is rejected at compile time, or at run time
    ''' when the assignment is late-bound.
    ''' </summary>
    Public N_Tan_odds() As CheckBox
    Public N_Tan_kin() As TextBox
    ''' <summary>
    ''' N_Tan_Harai is a Label array, so of the tan fields above only the Labels, N_tan_haitou01 to
    ''' N_tan_haitou18, fit it by type.
    ''' </summary>
    Public N_Tan_Harai() As Label
    Public N_Fuku_odds() As CheckBox
    Public N_Fuku_kin() As TextBox
    Public N_Fuku_Harai() As Label
    Public N_Waku_odds() As CheckBox
    Public N_Waku_kin() As TextBox
    Public N_Waku_Harai() As Label
    Public N_Wide_odds() As CheckBox
    Public N_Wide_kin() As TextBox
    Public N_Wide_Harai() As Label
    Public N_Umaren_odds() As CheckBox
    Public N_Umaren_kin() As TextBox
    Public N_Umaren_Harai() As Label
    Public N_Umatan1_odds() As CheckBox
    Public N_Umatan1_kin() As TextBox
    Public N_Umatan1_Harai() As Label
    ''' <summary>
    ''' N_Umatan2_odds, N_Umatan2_kin and N_Umatan2_Harai are three parallel arrays for one group,
    ''' of CheckBox, TextBox and Label. Because each is assigned on its own, they can end up with
    ''' different lengths, so a loop bounded by one array's UBound has to stay within the others'
    ''' bounds too.
    ''' </summary>
    Public N_Umatan2_odds() As CheckBox
    Public N_Umatan2_kin() As TextBox
    Public N_Umatan2_Harai() As Label

#End Region

#Region "タブレイアウト用データ"
#End Region

#Region "個数定位"

#End Region

End Class
