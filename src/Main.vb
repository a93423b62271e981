<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents N_tan_haitou15 As System.Windows.Forms.Label
    Friend WithEvents N_tan_haitou14 As System.Windows.Forms.Label
    Friend WithEvents N_tan_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_tan_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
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
    Friend WithEvents N_tan_odds13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_waku_kin14 As System.Windows.Forms.TextBox
    Friend WithEvents N_wide_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_umaren_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents N_umatan1_kin15 As System.Windows.Forms.TextBox
    Friend WithEvents UserSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These panes are declared as IPAT_Entry2.ExWebBrowser, not the stock WebBrowser. The designer
    ''' has to construct that type to open this form, so it must build and keep a public
    ''' parameterless constructor. If it does not, the form cannot be edited in the designer.
    ''' </summary>
    Friend WithEvents IPAT_Web1 As IPAT_Entry2.ExWebBrowser
    Friend WithEvents IPAT_Web2 As IPAT_Entry2.ExWebBrowser
    Friend WithEvents IPAT_Web3 As IPAT_Entry2.ExWebBrowser
    Friend WithEvents User_NO As System.Windows.Forms.TextBox
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FooterMSG As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents frmMain_Top As System.Windows.Forms.TextBox
    Friend WithEvents frmMain_Left As System.Windows.Forms.TextBox
    Friend WithEvents IPAT_Web4 As IPAT_Entry2.ExWebBrowser
    Friend WithEvents WebKoukoku01 As IPAT_Entry2.ExWebBrowser
    ''' <summary>
    ''' Visual Basic accepts this identifier with Japanese characters. A rename has to reach every
    ''' reference to it, including any Handles clause that names it.
    ''' </summary>
    Friend WithEvents 投票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab_top As System.Windows.Forms.TabPage
    Friend WithEvents Web_Oshirase As IPAT_Entry2.ExWebBrowser

#Region "UI_Componet定義"
    ''' <summary>
    ''' These arrays are declared without bounds, so each one is Nothing until an array is assigned
    ''' to it. Indexing one before that throws a NullReferenceException. If each index stands for
    ''' one login slot in all five arrays, one index reaches every box of that slot. Filling them in
    ''' a different order would pair one slot's id with another slot's password.
    ''' </summary>
    Public tbl_User_id_name() As TextBox
    Public tbl_User_id() As TextBox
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
    Public N_Umaban() As Label
    Public N_Umaname() As Label
    Public N_Kisyu() As Label
    Public N_Jiku() As RadioButton
    Public N_Tan_odds() As CheckBox
    Public N_Tan_kin() As TextBox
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
    Public N_Umatan2_odds() As CheckBox
    Public N_Umatan2_kin() As TextBox
    Public N_Umatan2_Harai() As Label

#End Region

#Region "タブレイアウト用データ"
#End Region

#Region "個数定位"

#End Region

End Class
