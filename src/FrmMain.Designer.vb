Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用します。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.F_ToolStripMenuItem00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_SaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_RecentFile00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_End = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input008 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input006 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input004 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input005 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input009 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_APD00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_APD01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RunCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RunDsp = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_HelpM = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_HelpN = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_FAQ_HP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_HelpV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_User_Page = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RevRec = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Update = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_NewVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Tool_Bt00 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt08 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt01 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt02 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt03 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt06 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt04 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt05 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt11 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt07 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt09 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt10 = New System.Windows.Forms.ToolStripButton()
        Me.Tab_P000 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0007 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Txt_gm0015 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0009 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0008 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0004 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0010 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0006 = New System.Windows.Forms.Panel()
        Me.Label825 = New System.Windows.Forms.Label()
        Me.Label824 = New System.Windows.Forms.Label()
        Me.Label823 = New System.Windows.Forms.Label()
        Me.Label822 = New System.Windows.Forms.Label()
        Me.Label821 = New System.Windows.Forms.Label()
        Me.Label820 = New System.Windows.Forms.Label()
        Me.Label819 = New System.Windows.Forms.Label()
        Me.Label818 = New System.Windows.Forms.Label()
        Me.Label817 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Txt_gm0006 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0003 = New System.Windows.Forms.TextBox()
        Me.Label611 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Txt_gm0019 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0002 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0007 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_gm0005 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_gm0004 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0001 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Gpb_gm0003 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0000 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0002 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0001 = New System.Windows.Forms.CheckBox()
        Me.Gpb_gm0015 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0003 = New System.Windows.Forms.CheckBox()
        Me.Gpb_gm0014 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0005 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0004 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0013 = New System.Windows.Forms.GroupBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.Label698 = New System.Windows.Forms.Label()
        Me.Label699 = New System.Windows.Forms.Label()
        Me.Label700 = New System.Windows.Forms.Label()
        Me.Label701 = New System.Windows.Forms.Label()
        Me.Label702 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label703 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0007 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0006 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0001 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0001 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0000 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0012 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0012 = New System.Windows.Forms.Panel()
        Me.Txt_gm0017 = New System.Windows.Forms.TextBox()
        Me.Label591 = New System.Windows.Forms.Label()
        Me.Txt_gm0018 = New System.Windows.Forms.TextBox()
        Me.Label592 = New System.Windows.Forms.Label()
        Me.Gpb_gm0008 = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Txt_gm0016 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0002 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0003 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0002 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0000 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0000 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0000 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0000 = New System.Windows.Forms.Button()
        Me.Gpb_gm0005 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0000 = New System.Windows.Forms.Panel()
        Me.Label694 = New System.Windows.Forms.Label()
        Me.Txt_gm0008 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0010 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0009 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Gpb_gm0009 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0007 = New System.Windows.Forms.Panel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label783 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Txt_gm0014 = New System.Windows.Forms.TextBox()
        Me.Label781 = New System.Windows.Forms.Label()
        Me.Txt_gm0013 = New System.Windows.Forms.TextBox()
        Me.Label782 = New System.Windows.Forms.Label()
        Me.Txt_gm0012 = New System.Windows.Forms.TextBox()
        Me.Label784 = New System.Windows.Forms.Label()
        Me.Gpb_gm0006 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0005 = New System.Windows.Forms.Panel()
        Me.Txt_gm0011 = New System.Windows.Forms.TextBox()
        Me.Label785 = New System.Windows.Forms.Label()
        Me.Label786 = New System.Windows.Forms.Label()
        Me.Opt_gm0012 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0011 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0010 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0001 = New System.Windows.Forms.Panel()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Tab_C000 = New System.Windows.Forms.TabControl()
        Me.Tab_P004 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0001 = New System.Windows.Forms.Button()
        Me.Pic_gm0001 = New System.Windows.Forms.PictureBox()
        Me.Tab_P002 = New System.Windows.Forms.TabPage()
        Me.GroupBox66 = New System.Windows.Forms.GroupBox()
        Me.Label706 = New System.Windows.Forms.Label()
        Me.Label707 = New System.Windows.Forms.Label()
        Me.Label708 = New System.Windows.Forms.Label()
        Me.Label709 = New System.Windows.Forms.Label()
        Me.Label710 = New System.Windows.Forms.Label()
        Me.Txt_BKS046 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS045 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS047 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS048 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS049 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS050 = New System.Windows.Forms.TextBox()
        Me.GroupBox70 = New System.Windows.Forms.GroupBox()
        Me.Label711 = New System.Windows.Forms.Label()
        Me.Label712 = New System.Windows.Forms.Label()
        Me.Label713 = New System.Windows.Forms.Label()
        Me.Label714 = New System.Windows.Forms.Label()
        Me.Label715 = New System.Windows.Forms.Label()
        Me.Txt_BKS040 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS039 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS041 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS042 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS043 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS044 = New System.Windows.Forms.TextBox()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Txt_BKS034 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS033 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS035 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS036 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS037 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS038 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0002 = New System.Windows.Forms.Button()
        Me.GroupBox62 = New System.Windows.Forms.GroupBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Txt_BKS028 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS027 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS029 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS030 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS031 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS032 = New System.Windows.Forms.TextBox()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Txt_BKS022 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS021 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS023 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS024 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS025 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS026 = New System.Windows.Forms.TextBox()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Txt_BKS016 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS015 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS017 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS018 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS019 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS020 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label697 = New System.Windows.Forms.Label()
        Me.Label696 = New System.Windows.Forms.Label()
        Me.Txt_BKS010 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS009 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS011 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS012 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS013 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS014 = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Txt_BKS000 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_BKS001 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS002 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.Opt_BKS001 = New System.Windows.Forms.RadioButton()
        Me.Opt_BKS000 = New System.Windows.Forms.RadioButton()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Txt_BKS003 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Txt_BKS004 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS005 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS006 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Txt_BKS007 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS008 = New System.Windows.Forms.TextBox()
        Me.Tab_P003 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0003 = New System.Windows.Forms.Button()
        Me.Label734 = New System.Windows.Forms.Label()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label722 = New System.Windows.Forms.Label()
        Me.GroupBox73 = New System.Windows.Forms.GroupBox()
        Me.Label729 = New System.Windows.Forms.Label()
        Me.Label719 = New System.Windows.Forms.Label()
        Me.Label720 = New System.Windows.Forms.Label()
        Me.Txt_SAF007 = New System.Windows.Forms.TextBox()
        Me.Label721 = New System.Windows.Forms.Label()
        Me.Txt_SAF006 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF008 = New System.Windows.Forms.TextBox()
        Me.GroupBox71 = New System.Windows.Forms.GroupBox()
        Me.Label732 = New System.Windows.Forms.Label()
        Me.Label731 = New System.Windows.Forms.Label()
        Me.Label730 = New System.Windows.Forms.Label()
        Me.Label716 = New System.Windows.Forms.Label()
        Me.Label717 = New System.Windows.Forms.Label()
        Me.Txt_SAF010 = New System.Windows.Forms.TextBox()
        Me.Label718 = New System.Windows.Forms.Label()
        Me.Txt_SAF009 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF011 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0801 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0811 = New System.Windows.Forms.GroupBox()
        Me.Label723 = New System.Windows.Forms.Label()
        Me.Panel192 = New System.Windows.Forms.Panel()
        Me.Opt_SAF000 = New System.Windows.Forms.RadioButton()
        Me.Opt_SAF001 = New System.Windows.Forms.RadioButton()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Label725 = New System.Windows.Forms.Label()
        Me.Label724 = New System.Windows.Forms.Label()
        Me.Label628 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Txt_SAF002 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF000 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF001 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0813 = New System.Windows.Forms.GroupBox()
        Me.Label728 = New System.Windows.Forms.Label()
        Me.Label727 = New System.Windows.Forms.Label()
        Me.Label726 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Txt_SAF004 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Txt_SAF003 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF005 = New System.Windows.Forms.TextBox()
        Me.Tab_C010 = New System.Windows.Forms.TabControl()
        Me.Tab_P100 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Tab_C009 = New System.Windows.Forms.TabControl()
        Me.Tab_P090 = New System.Windows.Forms.TabPage()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C005 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Tab_P000.SuspendLayout()
        Me.Gpb_gm0007.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Gpb_gm0004.SuspendLayout()
        Me.Pnl_gm0006.SuspendLayout()
        Me.Gpb_gm0003.SuspendLayout()
        Me.Gpb_gm0015.SuspendLayout()
        Me.Gpb_gm0014.SuspendLayout()
        Me.Gpb_gm0013.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.Gpb_gm0001.SuspendLayout()
        Me.Gpb_gm0012.SuspendLayout()
        Me.Pnl_gm0012.SuspendLayout()
        Me.Gpb_gm0008.SuspendLayout()
        Me.Gpb_gm0002.SuspendLayout()
        CType(Me.Pic_gm0000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0000.SuspendLayout()
        Me.Gpb_gm0005.SuspendLayout()
        Me.Pnl_gm0000.SuspendLayout()
        Me.Gpb_gm0009.SuspendLayout()
        Me.Pnl_gm0007.SuspendLayout()
        Me.Gpb_gm0006.SuspendLayout()
        Me.Pnl_gm0005.SuspendLayout()
        Me.Pnl_gm0001.SuspendLayout()
        Me.Tab_C000.SuspendLayout()
        Me.Tab_P004.SuspendLayout()
        CType(Me.Pic_gm0001, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P002.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.Tab_P003.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.Gpb_gm0801.SuspendLayout()
        Me.Gpb_gm0811.SuspendLayout()
        Me.Panel192.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Gpb_gm0813.SuspendLayout()
        Me.Tab_C010.SuspendLayout()
        Me.Tab_P100.SuspendLayout()
        Me.Tab_C009.SuspendLayout()
        Me.Tab_C005.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("游明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 2172)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(2851, 28)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("游明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(134, 23)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.F_ToolStripMenuItem00, Me.F_ToolStripMenuItem01, Me.F_ToolStripMenuItem04, Me.F_ToolStripMenuItem02, Me.F_ToolStripMenuItem03})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(2851, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'F_ToolStripMenuItem00
        '
        Me.F_ToolStripMenuItem00.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_New, Me.MenuItem_Open, Me.MenuItem_Save, Me.MenuItem_SaveAs, Me.ToolStripSeparator3, Me.MenuItem_Print, Me.ToolStripSeparator4, Me.MenuItem_RecentFile00, Me.MenuItem_RecentFile01, Me.MenuItem_RecentFile02, Me.MenuItem_RecentFile03, Me.MenuItem_RecentFile04, Me.ToolStripSeparator5, Me.MenuItem_End})
        Me.F_ToolStripMenuItem00.Name = "F_ToolStripMenuItem00"
        Me.F_ToolStripMenuItem00.Size = New System.Drawing.Size(67, 20)
        Me.F_ToolStripMenuItem00.Text = "ファイル(&F)"
        '
        'MenuItem_New
        '
        Me.MenuItem_New.Name = "MenuItem_New"
        Me.MenuItem_New.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_New.Text = "新規(&N)"
        '
        'MenuItem_Open
        '
        Me.MenuItem_Open.Name = "MenuItem_Open"
        Me.MenuItem_Open.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Open.Text = "開く(&O)"
        '
        'MenuItem_Save
        '
        Me.MenuItem_Save.Name = "MenuItem_Save"
        Me.MenuItem_Save.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Save.Text = "上書き保存(&S)"
        '
        'MenuItem_SaveAs
        '
        Me.MenuItem_SaveAs.Name = "MenuItem_SaveAs"
        Me.MenuItem_SaveAs.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_SaveAs.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_Print
        '
        Me.MenuItem_Print.Name = "MenuItem_Print"
        Me.MenuItem_Print.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Print.Text = "帳票印刷(&P)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_RecentFile00
        '
        Me.MenuItem_RecentFile00.Name = "MenuItem_RecentFile00"
        Me.MenuItem_RecentFile00.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile00.Text = "RecentFile"
        '
        'MenuItem_RecentFile01
        '
        Me.MenuItem_RecentFile01.Name = "MenuItem_RecentFile01"
        Me.MenuItem_RecentFile01.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile01.Text = "RecentFile"
        '
        'MenuItem_RecentFile02
        '
        Me.MenuItem_RecentFile02.Name = "MenuItem_RecentFile02"
        Me.MenuItem_RecentFile02.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile02.Text = "RecentFile"
        '
        'MenuItem_RecentFile03
        '
        Me.MenuItem_RecentFile03.Name = "MenuItem_RecentFile03"
        Me.MenuItem_RecentFile03.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile03.Text = "RecentFile"
        '
        'MenuItem_RecentFile04
        '
        Me.MenuItem_RecentFile04.Name = "MenuItem_RecentFile04"
        Me.MenuItem_RecentFile04.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile04.Text = "RecentFile"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_End
        '
        Me.MenuItem_End.Name = "MenuItem_End"
        Me.MenuItem_End.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_End.Text = "終了(&F)"
        '
        'F_ToolStripMenuItem01
        '
        Me.F_ToolStripMenuItem01.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_Input000, Me.MenuItem_Input008, Me.MenuItem_Input001, Me.MenuItem_Input002, Me.MenuItem_Input003, Me.MenuItem_Input006, Me.MenuItem_Input004, Me.MenuItem_Input005, Me.MenuItem_Input011, Me.MenuItem_Input007, Me.MenuItem_Input009, Me.MenuItem_Input010})
        Me.F_ToolStripMenuItem01.Name = "F_ToolStripMenuItem01"
        Me.F_ToolStripMenuItem01.Size = New System.Drawing.Size(80, 20)
        Me.F_ToolStripMenuItem01.Text = "データ入力(&I)"
        '
        'MenuItem_Input000
        '
        Me.MenuItem_Input000.Name = "MenuItem_Input000"
        Me.MenuItem_Input000.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input000.Text = "基本条件(&A)"
        '
        'MenuItem_Input008
        '
        Me.MenuItem_Input008.Name = "MenuItem_Input008"
        Me.MenuItem_Input008.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input008.Text = "計算条件(&B)"
        '
        'MenuItem_Input001
        '
        Me.MenuItem_Input001.Name = "MenuItem_Input001"
        Me.MenuItem_Input001.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input001.Text = "上部工(&C)"
        '
        'MenuItem_Input002
        '
        Me.MenuItem_Input002.Name = "MenuItem_Input002"
        Me.MenuItem_Input002.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input002.Text = "矢板(&D)"
        '
        'MenuItem_Input003
        '
        Me.MenuItem_Input003.Name = "MenuItem_Input003"
        Me.MenuItem_Input003.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input003.Text = "タイ材(&E)"
        '
        'MenuItem_Input006
        '
        Me.MenuItem_Input006.Name = "MenuItem_Input006"
        Me.MenuItem_Input006.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input006.Text = "腐食(&F)"
        '
        'MenuItem_Input004
        '
        Me.MenuItem_Input004.Name = "MenuItem_Input004"
        Me.MenuItem_Input004.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input004.Text = "土質条件(&G)"
        '
        'MenuItem_Input005
        '
        Me.MenuItem_Input005.Name = "MenuItem_Input005"
        Me.MenuItem_Input005.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input005.Text = "任意土圧(&H)"
        '
        'MenuItem_Input011
        '
        Me.MenuItem_Input011.Name = "MenuItem_Input011"
        Me.MenuItem_Input011.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input011.Text = "他外力(&I)"
        '
        'MenuItem_Input007
        '
        Me.MenuItem_Input007.Name = "MenuItem_Input007"
        Me.MenuItem_Input007.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input007.Text = "模式図(&J)"
        '
        'MenuItem_Input009
        '
        Me.MenuItem_Input009.Name = "MenuItem_Input009"
        Me.MenuItem_Input009.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input009.Text = "限界状態(&K)"
        '
        'MenuItem_Input010
        '
        Me.MenuItem_Input010.Name = "MenuItem_Input010"
        Me.MenuItem_Input010.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input010.Text = "補強・補修(&L)"
        '
        'F_ToolStripMenuItem04
        '
        Me.F_ToolStripMenuItem04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_APD00, Me.MenuItem_APD01})
        Me.F_ToolStripMenuItem04.Name = "F_ToolStripMenuItem04"
        Me.F_ToolStripMenuItem04.Size = New System.Drawing.Size(57, 20)
        Me.F_ToolStripMenuItem04.Text = "設定(&E)"
        '
        'MenuItem_APD00
        '
        Me.MenuItem_APD00.Name = "MenuItem_APD00"
        Me.MenuItem_APD00.Size = New System.Drawing.Size(201, 22)
        Me.MenuItem_APD00.Text = "任意矢板の追加(&A)"
        '
        'MenuItem_APD01
        '
        Me.MenuItem_APD01.Name = "MenuItem_APD01"
        Me.MenuItem_APD01.Size = New System.Drawing.Size(201, 22)
        Me.MenuItem_APD01.Text = "任意腹起こし材の追加(&H)"
        '
        'F_ToolStripMenuItem02
        '
        Me.F_ToolStripMenuItem02.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_RunCal, Me.MenuItem_RunDsp})
        Me.F_ToolStripMenuItem02.Name = "F_ToolStripMenuItem02"
        Me.F_ToolStripMenuItem02.Size = New System.Drawing.Size(58, 20)
        Me.F_ToolStripMenuItem02.Text = "計算(&C)"
        '
        'MenuItem_RunCal
        '
        Me.MenuItem_RunCal.Name = "MenuItem_RunCal"
        Me.MenuItem_RunCal.Size = New System.Drawing.Size(138, 22)
        Me.MenuItem_RunCal.Text = "実行(&S)"
        '
        'MenuItem_RunDsp
        '
        Me.MenuItem_RunDsp.Name = "MenuItem_RunDsp"
        Me.MenuItem_RunDsp.Size = New System.Drawing.Size(138, 22)
        Me.MenuItem_RunDsp.Text = "結果表示(&D)"
        '
        'F_ToolStripMenuItem03
        '
        Me.F_ToolStripMenuItem03.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_HelpM, Me.MenuItem_HelpN, Me.MenuItem_FAQ_HP, Me.ToolStripSeparator6, Me.MenuItem_HelpV, Me.ToolStripSeparator7, Me.MenuItem_User_Page, Me.MenuItem_RevRec, Me.MenuItem_Update, Me.MenuItem_NewVer})
        Me.F_ToolStripMenuItem03.Name = "F_ToolStripMenuItem03"
        Me.F_ToolStripMenuItem03.Size = New System.Drawing.Size(65, 20)
        Me.F_ToolStripMenuItem03.Text = "ヘルプ(&H)"
        '
        'MenuItem_HelpM
        '
        Me.MenuItem_HelpM.Name = "MenuItem_HelpM"
        Me.MenuItem_HelpM.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpM.Text = "操作説明(&M)"
        '
        'MenuItem_HelpN
        '
        Me.MenuItem_HelpN.Name = "MenuItem_HelpN"
        Me.MenuItem_HelpN.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpN.Text = "商品概説(&N)"
        '
        'MenuItem_FAQ_HP
        '
        Me.MenuItem_FAQ_HP.Name = "MenuItem_FAQ_HP"
        Me.MenuItem_FAQ_HP.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_FAQ_HP.Text = "よくあるご質問(&Q)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(241, 6)
        '
        'MenuItem_HelpV
        '
        Me.MenuItem_HelpV.Name = "MenuItem_HelpV"
        Me.MenuItem_HelpV.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpV.Text = "バージョン情報(&A)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(241, 6)
        '
        'MenuItem_User_Page
        '
        Me.MenuItem_User_Page.Name = "MenuItem_User_Page"
        Me.MenuItem_User_Page.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_User_Page.Text = "ライセンス認証ユーザーページ(&W)"
        '
        'MenuItem_RevRec
        '
        Me.MenuItem_RevRec.Name = "MenuItem_RevRec"
        Me.MenuItem_RevRec.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_RevRec.Text = "更新履歴の確認(&R)"
        '
        'MenuItem_Update
        '
        Me.MenuItem_Update.Name = "MenuItem_Update"
        Me.MenuItem_Update.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_Update.Text = "最新バージョンの確認(&U)"
        '
        'MenuItem_NewVer
        '
        Me.MenuItem_NewVer.Name = "MenuItem_NewVer"
        Me.MenuItem_NewVer.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_NewVer.Text = "起動時に最新バージョンをチェック(&V)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator2, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(2851, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "新規"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "開く"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "上書き保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "計算実行"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "帳票印刷"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ヘルプ"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Font = New System.Drawing.Font("Yu Gothic UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Bt00, Me.Tool_Bt08, Me.Tool_Bt01, Me.Tool_Bt02, Me.Tool_Bt03, Me.Tool_Bt06, Me.Tool_Bt04, Me.Tool_Bt05, Me.Tool_Bt11, Me.Tool_Bt07, Me.Tool_Bt09, Me.Tool_Bt10})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(2851, 43)
        Me.ToolStrip2.TabIndex = 24
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'Tool_Bt00
        '
        Me.Tool_Bt00.AutoSize = False
        Me.Tool_Bt00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt00.Image = CType(resources.GetObject("Tool_Bt00.Image"), System.Drawing.Image)
        Me.Tool_Bt00.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt00.Name = "Tool_Bt00"
        Me.Tool_Bt00.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt00.Text = "基本条件"
        Me.Tool_Bt00.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt08
        '
        Me.Tool_Bt08.AutoSize = False
        Me.Tool_Bt08.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt08.Image = CType(resources.GetObject("Tool_Bt08.Image"), System.Drawing.Image)
        Me.Tool_Bt08.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt08.Name = "Tool_Bt08"
        Me.Tool_Bt08.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt08.Text = "計算条件"
        Me.Tool_Bt08.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt01
        '
        Me.Tool_Bt01.AutoSize = False
        Me.Tool_Bt01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt01.Image = CType(resources.GetObject("Tool_Bt01.Image"), System.Drawing.Image)
        Me.Tool_Bt01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt01.Name = "Tool_Bt01"
        Me.Tool_Bt01.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt01.Text = "上部工"
        Me.Tool_Bt01.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt02
        '
        Me.Tool_Bt02.AutoSize = False
        Me.Tool_Bt02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt02.Image = CType(resources.GetObject("Tool_Bt02.Image"), System.Drawing.Image)
        Me.Tool_Bt02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt02.Name = "Tool_Bt02"
        Me.Tool_Bt02.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt02.Text = "矢板"
        Me.Tool_Bt02.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt03
        '
        Me.Tool_Bt03.AutoSize = False
        Me.Tool_Bt03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt03.Image = CType(resources.GetObject("Tool_Bt03.Image"), System.Drawing.Image)
        Me.Tool_Bt03.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt03.Name = "Tool_Bt03"
        Me.Tool_Bt03.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt03.Text = "タイ材"
        Me.Tool_Bt03.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt06
        '
        Me.Tool_Bt06.AutoSize = False
        Me.Tool_Bt06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt06.Image = CType(resources.GetObject("Tool_Bt06.Image"), System.Drawing.Image)
        Me.Tool_Bt06.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt06.Name = "Tool_Bt06"
        Me.Tool_Bt06.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt06.Text = "腐食"
        Me.Tool_Bt06.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt04
        '
        Me.Tool_Bt04.AutoSize = False
        Me.Tool_Bt04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt04.Image = CType(resources.GetObject("Tool_Bt04.Image"), System.Drawing.Image)
        Me.Tool_Bt04.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt04.Name = "Tool_Bt04"
        Me.Tool_Bt04.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt04.Text = "土質条件"
        Me.Tool_Bt04.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt05
        '
        Me.Tool_Bt05.AutoSize = False
        Me.Tool_Bt05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt05.Image = CType(resources.GetObject("Tool_Bt05.Image"), System.Drawing.Image)
        Me.Tool_Bt05.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt05.Name = "Tool_Bt05"
        Me.Tool_Bt05.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt05.Text = "任意土圧"
        Me.Tool_Bt05.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt11
        '
        Me.Tool_Bt11.AutoSize = False
        Me.Tool_Bt11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt11.Image = CType(resources.GetObject("Tool_Bt11.Image"), System.Drawing.Image)
        Me.Tool_Bt11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt11.Name = "Tool_Bt11"
        Me.Tool_Bt11.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt11.Text = "他外力"
        Me.Tool_Bt11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt07
        '
        Me.Tool_Bt07.AutoSize = False
        Me.Tool_Bt07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt07.Image = CType(resources.GetObject("Tool_Bt07.Image"), System.Drawing.Image)
        Me.Tool_Bt07.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt07.Name = "Tool_Bt07"
        Me.Tool_Bt07.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt07.Text = "模式図"
        Me.Tool_Bt07.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt09
        '
        Me.Tool_Bt09.AutoSize = False
        Me.Tool_Bt09.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt09.Image = CType(resources.GetObject("Tool_Bt09.Image"), System.Drawing.Image)
        Me.Tool_Bt09.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt09.Name = "Tool_Bt09"
        Me.Tool_Bt09.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt09.Text = "限界状態"
        Me.Tool_Bt09.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt10
        '
        Me.Tool_Bt10.AutoSize = False
        Me.Tool_Bt10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt10.Image = CType(resources.GetObject("Tool_Bt10.Image"), System.Drawing.Image)
        Me.Tool_Bt10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt10.Name = "Tool_Bt10"
        Me.Tool_Bt10.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt10.Text = "補強･補修"
        Me.Tool_Bt10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tab_P000
        '
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0007)
        Me.Tab_P000.Controls.Add(Me.GroupBox1)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0004)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0003)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0014)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0013)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0001)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0012)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0008)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0002)
        Me.Tab_P000.Controls.Add(Me.Pic_gm0000)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0000)
        Me.Tab_P000.Controls.Add(Me.Bt_Help0000)
        Me.Tab_P000.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Name = "Tab_P000"
        Me.Tab_P000.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P000.TabIndex = 0
        Me.Tab_P000.Text = "条件その１"
        Me.Tab_P000.UseVisualStyleBackColor = True
        '
        'Gpb_gm0007
        '
        Me.Gpb_gm0007.Controls.Add(Me.Label74)
        Me.Gpb_gm0007.Controls.Add(Me.Txt_gm0015)
        Me.Gpb_gm0007.Location = New System.Drawing.Point(523, 320)
        Me.Gpb_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0007.Name = "Gpb_gm0007"
        Me.Gpb_gm0007.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0007.Size = New System.Drawing.Size(231, 52)
        Me.Gpb_gm0007.TabIndex = 4
        Me.Gpb_gm0007.TabStop = False
        Me.Gpb_gm0007.Text = "コンクリート基準強度"
        Me.Gpb_gm0007.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(49, 28)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(61, 15)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "(N/mm²)"
        '
        'Txt_gm0015
        '
        Me.Txt_gm0015.Location = New System.Drawing.Point(128, 24)
        Me.Txt_gm0015.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0015.Name = "Txt_gm0015"
        Me.Txt_gm0015.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0015.TabIndex = 0
        Me.Txt_gm0015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Opt_gm0009)
        Me.GroupBox1.Controls.Add(Me.Opt_gm0008)
        Me.GroupBox1.Location = New System.Drawing.Point(342, 89)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(118, 72)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "上部工"
        '
        'Opt_gm0009
        '
        Me.Opt_gm0009.AutoSize = True
        Me.Opt_gm0009.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0009.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0009.Name = "Opt_gm0009"
        Me.Opt_gm0009.Size = New System.Drawing.Size(46, 19)
        Me.Opt_gm0009.TabIndex = 1
        Me.Opt_gm0009.TabStop = True
        Me.Opt_gm0009.Text = "あり"
        Me.Opt_gm0009.UseVisualStyleBackColor = True
        '
        'Opt_gm0008
        '
        Me.Opt_gm0008.AutoSize = True
        Me.Opt_gm0008.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0008.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0008.Name = "Opt_gm0008"
        Me.Opt_gm0008.Size = New System.Drawing.Size(49, 19)
        Me.Opt_gm0008.TabIndex = 0
        Me.Opt_gm0008.TabStop = True
        Me.Opt_gm0008.Text = "なし"
        Me.Opt_gm0008.UseVisualStyleBackColor = True
        '
        'Gpb_gm0004
        '
        Me.Gpb_gm0004.Controls.Add(Me.Chk_gm0010)
        Me.Gpb_gm0004.Controls.Add(Me.Pnl_gm0006)
        Me.Gpb_gm0004.Location = New System.Drawing.Point(28, 168)
        Me.Gpb_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0004.Name = "Gpb_gm0004"
        Me.Gpb_gm0004.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0004.Size = New System.Drawing.Size(431, 249)
        Me.Gpb_gm0004.TabIndex = 4
        Me.Gpb_gm0004.TabStop = False
        Me.Gpb_gm0004.Text = "形状寸法"
        '
        'Chk_gm0010
        '
        Me.Chk_gm0010.AutoSize = True
        Me.Chk_gm0010.Enabled = False
        Me.Chk_gm0010.Location = New System.Drawing.Point(139, 225)
        Me.Chk_gm0010.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0010.Name = "Chk_gm0010"
        Me.Chk_gm0010.Size = New System.Drawing.Size(280, 19)
        Me.Chk_gm0010.TabIndex = 68
        Me.Chk_gm0010.Text = "上部工天端高と矢板天端高を同一視する"
        Me.Chk_gm0010.UseVisualStyleBackColor = True
        '
        'Pnl_gm0006
        '
        Me.Pnl_gm0006.Controls.Add(Me.Label825)
        Me.Pnl_gm0006.Controls.Add(Me.Label824)
        Me.Pnl_gm0006.Controls.Add(Me.Label823)
        Me.Pnl_gm0006.Controls.Add(Me.Label822)
        Me.Pnl_gm0006.Controls.Add(Me.Label821)
        Me.Pnl_gm0006.Controls.Add(Me.Label820)
        Me.Pnl_gm0006.Controls.Add(Me.Label819)
        Me.Pnl_gm0006.Controls.Add(Me.Label818)
        Me.Pnl_gm0006.Controls.Add(Me.Label817)
        Me.Pnl_gm0006.Controls.Add(Me.Label78)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0006)
        Me.Pnl_gm0006.Controls.Add(Me.Label102)
        Me.Pnl_gm0006.Controls.Add(Me.TextBox3)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0003)
        Me.Pnl_gm0006.Controls.Add(Me.Label611)
        Me.Pnl_gm0006.Controls.Add(Me.TextBox5)
        Me.Pnl_gm0006.Controls.Add(Me.Label115)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0019)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0002)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0007)
        Me.Pnl_gm0006.Controls.Add(Me.Label1)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0005)
        Me.Pnl_gm0006.Controls.Add(Me.Label2)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0004)
        Me.Pnl_gm0006.Controls.Add(Me.Txt_gm0001)
        Me.Pnl_gm0006.Controls.Add(Me.Label5)
        Me.Pnl_gm0006.Location = New System.Drawing.Point(8, 16)
        Me.Pnl_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0006.Name = "Pnl_gm0006"
        Me.Pnl_gm0006.Size = New System.Drawing.Size(411, 205)
        Me.Pnl_gm0006.TabIndex = 67
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(283, 182)
        Me.Label825.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(32, 15)
        Me.Label825.TabIndex = 25
        Me.Label825.Text = "(度)"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(287, 159)
        Me.Label824.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(28, 15)
        Me.Label824.TabIndex = 24
        Me.Label824.Text = "(m)"
        '
        'Label823
        '
        Me.Label823.AutoSize = True
        Me.Label823.Location = New System.Drawing.Point(287, 134)
        Me.Label823.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(28, 15)
        Me.Label823.TabIndex = 23
        Me.Label823.Text = "(m)"
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.Location = New System.Drawing.Point(287, 109)
        Me.Label822.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(28, 15)
        Me.Label822.TabIndex = 22
        Me.Label822.Text = "(m)"
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.Location = New System.Drawing.Point(287, 84)
        Me.Label821.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(28, 15)
        Me.Label821.TabIndex = 21
        Me.Label821.Text = "(m)"
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.Location = New System.Drawing.Point(287, 59)
        Me.Label820.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(28, 15)
        Me.Label820.TabIndex = 20
        Me.Label820.Text = "(m)"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(287, 34)
        Me.Label819.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(28, 15)
        Me.Label819.TabIndex = 19
        Me.Label819.Text = "(m)"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(287, 9)
        Me.Label818.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(28, 15)
        Me.Label818.TabIndex = 18
        Me.Label818.Text = "(m)"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(8, 182)
        Me.Label817.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(97, 15)
        Me.Label817.TabIndex = 17
        Me.Label817.Text = "海底面傾斜角"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 32)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(82, 15)
        Me.Label78.TabIndex = 16
        Me.Label78.Text = "矢板天端高"
        '
        'Txt_gm0006
        '
        Me.Txt_gm0006.Location = New System.Drawing.Point(321, 154)
        Me.Txt_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0006.Name = "Txt_gm0006"
        Me.Txt_gm0006.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0006.TabIndex = 6
        Me.Txt_gm0006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 82)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(97, 15)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "上部工底面高"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(331, 250)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(91, 22)
        Me.TextBox3.TabIndex = 7
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.Visible = False
        '
        'Txt_gm0003
        '
        Me.Txt_gm0003.Location = New System.Drawing.Point(321, 79)
        Me.Txt_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0003.Name = "Txt_gm0003"
        Me.Txt_gm0003.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0003.TabIndex = 3
        Me.Txt_gm0003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Location = New System.Drawing.Point(8, 58)
        Me.Label611.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(103, 15)
        Me.Label611.TabIndex = 15
        Me.Label611.Text = "タイ材取付点高"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(331, 225)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(91, 22)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox5.Visible = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(8, 158)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(82, 15)
        Me.Label115.TabIndex = 14
        Me.Label115.Text = "矢板下端高"
        '
        'Txt_gm0019
        '
        Me.Txt_gm0019.Location = New System.Drawing.Point(321, 29)
        Me.Txt_gm0019.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0019.Name = "Txt_gm0019"
        Me.Txt_gm0019.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0019.TabIndex = 1
        Me.Txt_gm0019.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0002
        '
        Me.Txt_gm0002.Location = New System.Drawing.Point(321, 54)
        Me.Txt_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0002.Name = "Txt_gm0002"
        Me.Txt_gm0002.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0002.TabIndex = 2
        Me.Txt_gm0002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0007
        '
        Me.Txt_gm0007.Location = New System.Drawing.Point(321, 179)
        Me.Txt_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0007.Name = "Txt_gm0007"
        Me.Txt_gm0007.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0007.TabIndex = 7
        Me.Txt_gm0007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "上部工天端高"
        '
        'Txt_gm0005
        '
        Me.Txt_gm0005.Location = New System.Drawing.Point(321, 129)
        Me.Txt_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0005.Name = "Txt_gm0005"
        Me.Txt_gm0005.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0005.TabIndex = 5
        Me.Txt_gm0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 108)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "設計海底面高"
        '
        'Txt_gm0004
        '
        Me.Txt_gm0004.Location = New System.Drawing.Point(321, 104)
        Me.Txt_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0004.Name = "Txt_gm0004"
        Me.Txt_gm0004.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0004.TabIndex = 4
        Me.Txt_gm0004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0001
        '
        Me.Txt_gm0001.Location = New System.Drawing.Point(321, 4)
        Me.Txt_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0001.Name = "Txt_gm0001"
        Me.Txt_gm0001.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0001.TabIndex = 0
        Me.Txt_gm0001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 132)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "矢板設置幅"
        '
        'Gpb_gm0003
        '
        Me.Gpb_gm0003.Controls.Add(Me.Chk_gm0000)
        Me.Gpb_gm0003.Controls.Add(Me.Chk_gm0002)
        Me.Gpb_gm0003.Controls.Add(Me.Chk_gm0001)
        Me.Gpb_gm0003.Controls.Add(Me.Gpb_gm0015)
        Me.Gpb_gm0003.Location = New System.Drawing.Point(28, 425)
        Me.Gpb_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0003.Name = "Gpb_gm0003"
        Me.Gpb_gm0003.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0003.Size = New System.Drawing.Size(431, 95)
        Me.Gpb_gm0003.TabIndex = 5
        Me.Gpb_gm0003.TabStop = False
        Me.Gpb_gm0003.Text = "検討条件"
        '
        'Chk_gm0000
        '
        Me.Chk_gm0000.AutoSize = True
        Me.Chk_gm0000.Enabled = False
        Me.Chk_gm0000.Location = New System.Drawing.Point(35, 22)
        Me.Chk_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0000.Name = "Chk_gm0000"
        Me.Chk_gm0000.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm0000.TabIndex = 0
        Me.Chk_gm0000.Text = "常時"
        Me.Chk_gm0000.UseVisualStyleBackColor = True
        '
        'Chk_gm0002
        '
        Me.Chk_gm0002.AutoSize = True
        Me.Chk_gm0002.Location = New System.Drawing.Point(35, 68)
        Me.Chk_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0002.Name = "Chk_gm0002"
        Me.Chk_gm0002.Size = New System.Drawing.Size(101, 19)
        Me.Chk_gm0002.TabIndex = 2
        Me.Chk_gm0002.Text = "津波引波時"
        Me.Chk_gm0002.UseVisualStyleBackColor = True
        '
        'Chk_gm0001
        '
        Me.Chk_gm0001.AutoSize = True
        Me.Chk_gm0001.Location = New System.Drawing.Point(35, 45)
        Me.Chk_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0001.Name = "Chk_gm0001"
        Me.Chk_gm0001.Size = New System.Drawing.Size(71, 19)
        Me.Chk_gm0001.TabIndex = 1
        Me.Chk_gm0001.Text = "地震時"
        Me.Chk_gm0001.UseVisualStyleBackColor = True
        '
        'Gpb_gm0015
        '
        Me.Gpb_gm0015.Controls.Add(Me.Chk_gm0003)
        Me.Gpb_gm0015.Location = New System.Drawing.Point(214, 22)
        Me.Gpb_gm0015.Name = "Gpb_gm0015"
        Me.Gpb_gm0015.Size = New System.Drawing.Size(205, 63)
        Me.Gpb_gm0015.TabIndex = 3
        Me.Gpb_gm0015.TabStop = False
        Me.Gpb_gm0015.Text = "タイ材・腹起しの検討"
        '
        'Chk_gm0003
        '
        Me.Chk_gm0003.AutoSize = True
        Me.Chk_gm0003.Location = New System.Drawing.Point(35, 22)
        Me.Chk_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0003.Name = "Chk_gm0003"
        Me.Chk_gm0003.Size = New System.Drawing.Size(101, 19)
        Me.Chk_gm0003.TabIndex = 1
        Me.Chk_gm0003.Text = "船舶牽引時"
        Me.Chk_gm0003.UseVisualStyleBackColor = True
        '
        'Gpb_gm0014
        '
        Me.Gpb_gm0014.Controls.Add(Me.Opt_gm0005)
        Me.Gpb_gm0014.Controls.Add(Me.Opt_gm0004)
        Me.Gpb_gm0014.Location = New System.Drawing.Point(155, 89)
        Me.Gpb_gm0014.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0014.Name = "Gpb_gm0014"
        Me.Gpb_gm0014.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0014.Size = New System.Drawing.Size(180, 72)
        Me.Gpb_gm0014.TabIndex = 2
        Me.Gpb_gm0014.TabStop = False
        Me.Gpb_gm0014.Text = "部分係数を考慮した検討"
        '
        'Opt_gm0005
        '
        Me.Opt_gm0005.AutoSize = True
        Me.Opt_gm0005.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0005.Name = "Opt_gm0005"
        Me.Opt_gm0005.Size = New System.Drawing.Size(91, 19)
        Me.Opt_gm0005.TabIndex = 1
        Me.Opt_gm0005.TabStop = True
        Me.Opt_gm0005.Text = "検討しない"
        Me.Opt_gm0005.UseVisualStyleBackColor = True
        '
        'Opt_gm0004
        '
        Me.Opt_gm0004.AutoSize = True
        Me.Opt_gm0004.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0004.Name = "Opt_gm0004"
        Me.Opt_gm0004.Size = New System.Drawing.Size(79, 19)
        Me.Opt_gm0004.TabIndex = 0
        Me.Opt_gm0004.TabStop = True
        Me.Opt_gm0004.Text = "検討する"
        Me.Opt_gm0004.UseVisualStyleBackColor = True
        '
        'Gpb_gm0013
        '
        Me.Gpb_gm0013.Controls.Add(Me.GroupBox44)
        Me.Gpb_gm0013.Controls.Add(Me.Opt_gm0007)
        Me.Gpb_gm0013.Controls.Add(Me.Opt_gm0006)
        Me.Gpb_gm0013.Location = New System.Drawing.Point(530, 387)
        Me.Gpb_gm0013.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0013.Name = "Gpb_gm0013"
        Me.Gpb_gm0013.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0013.Size = New System.Drawing.Size(231, 81)
        Me.Gpb_gm0013.TabIndex = 3
        Me.Gpb_gm0013.TabStop = False
        Me.Gpb_gm0013.Text = "地震時・津波時"
        Me.Gpb_gm0013.Visible = False
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label698)
        Me.GroupBox44.Controls.Add(Me.Label699)
        Me.GroupBox44.Controls.Add(Me.Label700)
        Me.GroupBox44.Controls.Add(Me.Label701)
        Me.GroupBox44.Controls.Add(Me.Label702)
        Me.GroupBox44.Controls.Add(Me.TextBox8)
        Me.GroupBox44.Controls.Add(Me.Label703)
        Me.GroupBox44.Controls.Add(Me.TextBox9)
        Me.GroupBox44.Controls.Add(Me.TextBox10)
        Me.GroupBox44.Location = New System.Drawing.Point(9, 66)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox44.Size = New System.Drawing.Size(292, 99)
        Me.GroupBox44.TabIndex = 2
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Visible = False
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(135, 76)
        Me.Label698.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(28, 15)
        Me.Label698.TabIndex = 38
        Me.Label698.Text = "(m)"
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.Location = New System.Drawing.Point(16, 71)
        Me.Label699.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(82, 15)
        Me.Label699.TabIndex = 37
        Me.Label699.Text = "津波作用時"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Location = New System.Drawing.Point(135, 50)
        Me.Label700.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(28, 15)
        Me.Label700.TabIndex = 35
        Me.Label700.Text = "(m)"
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.Location = New System.Drawing.Point(135, 24)
        Me.Label701.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(28, 15)
        Me.Label701.TabIndex = 34
        Me.Label701.Text = "(m)"
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Location = New System.Drawing.Point(16, 45)
        Me.Label702.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(52, 15)
        Me.Label702.TabIndex = 33
        Me.Label702.Text = "地震時"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(179, 68)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(91, 22)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Location = New System.Drawing.Point(16, 20)
        Me.Label703.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(37, 15)
        Me.Label703.TabIndex = 30
        Me.Label703.Text = "常時"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(179, 41)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(91, 22)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(179, 15)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(91, 22)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0007
        '
        Me.Opt_gm0007.AutoSize = True
        Me.Opt_gm0007.Location = New System.Drawing.Point(19, 48)
        Me.Opt_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0007.Name = "Opt_gm0007"
        Me.Opt_gm0007.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0007.TabIndex = 1
        Me.Opt_gm0007.TabStop = True
        Me.Opt_gm0007.Text = "二方向を考慮"
        Me.Opt_gm0007.UseVisualStyleBackColor = True
        '
        'Opt_gm0006
        '
        Me.Opt_gm0006.AutoSize = True
        Me.Opt_gm0006.Location = New System.Drawing.Point(19, 21)
        Me.Opt_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0006.Name = "Opt_gm0006"
        Me.Opt_gm0006.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0006.TabIndex = 0
        Me.Opt_gm0006.TabStop = True
        Me.Opt_gm0006.Text = "一方向を考慮"
        Me.Opt_gm0006.UseVisualStyleBackColor = True
        '
        'Gpb_gm0001
        '
        Me.Gpb_gm0001.Controls.Add(Me.Opt_gm0001)
        Me.Gpb_gm0001.Controls.Add(Me.Opt_gm0000)
        Me.Gpb_gm0001.Location = New System.Drawing.Point(28, 89)
        Me.Gpb_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0001.Name = "Gpb_gm0001"
        Me.Gpb_gm0001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0001.Size = New System.Drawing.Size(118, 72)
        Me.Gpb_gm0001.TabIndex = 1
        Me.Gpb_gm0001.TabStop = False
        Me.Gpb_gm0001.Text = "設計基準"
        '
        'Opt_gm0001
        '
        Me.Opt_gm0001.AutoSize = True
        Me.Opt_gm0001.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0001.Name = "Opt_gm0001"
        Me.Opt_gm0001.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0001.TabIndex = 1
        Me.Opt_gm0001.TabStop = True
        Me.Opt_gm0001.Text = "漁港基準"
        Me.Opt_gm0001.UseVisualStyleBackColor = True
        '
        'Opt_gm0000
        '
        Me.Opt_gm0000.AutoSize = True
        Me.Opt_gm0000.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0000.Name = "Opt_gm0000"
        Me.Opt_gm0000.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0000.TabIndex = 0
        Me.Opt_gm0000.TabStop = True
        Me.Opt_gm0000.Text = "港湾基準"
        Me.Opt_gm0000.UseVisualStyleBackColor = True
        '
        'Gpb_gm0012
        '
        Me.Gpb_gm0012.Controls.Add(Me.Pnl_gm0012)
        Me.Gpb_gm0012.Location = New System.Drawing.Point(512, 133)
        Me.Gpb_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0012.Name = "Gpb_gm0012"
        Me.Gpb_gm0012.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0012.Size = New System.Drawing.Size(231, 78)
        Me.Gpb_gm0012.TabIndex = 5
        Me.Gpb_gm0012.TabStop = False
        Me.Gpb_gm0012.Text = "根固めブロック－厚さ(m)"
        '
        'Pnl_gm0012
        '
        Me.Pnl_gm0012.Controls.Add(Me.Txt_gm0017)
        Me.Pnl_gm0012.Controls.Add(Me.Label591)
        Me.Pnl_gm0012.Controls.Add(Me.Txt_gm0018)
        Me.Pnl_gm0012.Controls.Add(Me.Label592)
        Me.Pnl_gm0012.Location = New System.Drawing.Point(11, 19)
        Me.Pnl_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0012.Name = "Pnl_gm0012"
        Me.Pnl_gm0012.Size = New System.Drawing.Size(213, 50)
        Me.Pnl_gm0012.TabIndex = 6
        '
        'Txt_gm0017
        '
        Me.Txt_gm0017.Location = New System.Drawing.Point(119, 1)
        Me.Txt_gm0017.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0017.Name = "Txt_gm0017"
        Me.Txt_gm0017.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0017.TabIndex = 0
        Me.Txt_gm0017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Location = New System.Drawing.Point(4, 30)
        Me.Label591.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(53, 15)
        Me.Label591.TabIndex = 9
        Me.Label591.Text = "h. 港内"
        '
        'Txt_gm0018
        '
        Me.Txt_gm0018.Location = New System.Drawing.Point(119, 26)
        Me.Txt_gm0018.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0018.Name = "Txt_gm0018"
        Me.Txt_gm0018.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0018.TabIndex = 1
        Me.Txt_gm0018.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Location = New System.Drawing.Point(3, 4)
        Me.Label592.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(52, 15)
        Me.Label592.TabIndex = 5
        Me.Label592.Text = "g. 港外"
        '
        'Gpb_gm0008
        '
        Me.Gpb_gm0008.Controls.Add(Me.Label88)
        Me.Gpb_gm0008.Controls.Add(Me.Txt_gm0016)
        Me.Gpb_gm0008.Location = New System.Drawing.Point(523, 254)
        Me.Gpb_gm0008.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0008.Name = "Gpb_gm0008"
        Me.Gpb_gm0008.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0008.Size = New System.Drawing.Size(231, 52)
        Me.Gpb_gm0008.TabIndex = 4
        Me.Gpb_gm0008.TabStop = False
        Me.Gpb_gm0008.Text = "水の単位体積重量"
        Me.Gpb_gm0008.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(52, 28)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(62, 15)
        Me.Label88.TabIndex = 5
        Me.Label88.Text = "(kN/m³ )"
        '
        'Txt_gm0016
        '
        Me.Txt_gm0016.Location = New System.Drawing.Point(128, 24)
        Me.Txt_gm0016.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0016.Name = "Txt_gm0016"
        Me.Txt_gm0016.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0016.TabIndex = 0
        Me.Txt_gm0016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0002
        '
        Me.Gpb_gm0002.Controls.Add(Me.Opt_gm0003)
        Me.Gpb_gm0002.Controls.Add(Me.Opt_gm0002)
        Me.Gpb_gm0002.Location = New System.Drawing.Point(492, 8)
        Me.Gpb_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0002.Name = "Gpb_gm0002"
        Me.Gpb_gm0002.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0002.Size = New System.Drawing.Size(231, 76)
        Me.Gpb_gm0002.TabIndex = 26
        Me.Gpb_gm0002.TabStop = False
        Me.Gpb_gm0002.Text = "構造形式"
        Me.Gpb_gm0002.Visible = False
        '
        'Opt_gm0003
        '
        Me.Opt_gm0003.AutoSize = True
        Me.Opt_gm0003.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0003.Name = "Opt_gm0003"
        Me.Opt_gm0003.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0003.TabIndex = 1
        Me.Opt_gm0003.TabStop = True
        Me.Opt_gm0003.Text = "防波堤"
        Me.Opt_gm0003.UseVisualStyleBackColor = True
        '
        'Opt_gm0002
        '
        Me.Opt_gm0002.AutoSize = True
        Me.Opt_gm0002.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0002.Name = "Opt_gm0002"
        Me.Opt_gm0002.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0002.TabIndex = 0
        Me.Opt_gm0002.TabStop = True
        Me.Opt_gm0002.Text = "係船岸"
        Me.Opt_gm0002.UseVisualStyleBackColor = True
        '
        'Pic_gm0000
        '
        Me.Pic_gm0000.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0000.Location = New System.Drawing.Point(478, 29)
        Me.Pic_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0000.Name = "Pic_gm0000"
        Me.Pic_gm0000.Size = New System.Drawing.Size(427, 486)
        Me.Pic_gm0000.TabIndex = 25
        Me.Pic_gm0000.TabStop = False
        '
        'Gpb_gm0000
        '
        Me.Gpb_gm0000.Controls.Add(Me.Txt_gm0000)
        Me.Gpb_gm0000.Location = New System.Drawing.Point(28, 22)
        Me.Gpb_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0000.Name = "Gpb_gm0000"
        Me.Gpb_gm0000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0000.Size = New System.Drawing.Size(431, 49)
        Me.Gpb_gm0000.TabIndex = 0
        Me.Gpb_gm0000.TabStop = False
        Me.Gpb_gm0000.Text = "業務名称（半角６０文字まで）"
        '
        'Txt_gm0000
        '
        Me.Txt_gm0000.Location = New System.Drawing.Point(13, 20)
        Me.Txt_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0000.Name = "Txt_gm0000"
        Me.Txt_gm0000.Size = New System.Drawing.Size(407, 22)
        Me.Txt_gm0000.TabIndex = 0
        '
        'Bt_Help0000
        '
        Me.Bt_Help0000.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0000.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0000.Name = "Bt_Help0000"
        Me.Bt_Help0000.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0000.TabIndex = 20
        Me.Bt_Help0000.Text = "ヘルプ"
        Me.Bt_Help0000.UseVisualStyleBackColor = True
        '
        'Gpb_gm0005
        '
        Me.Gpb_gm0005.Controls.Add(Me.Pnl_gm0000)
        Me.Gpb_gm0005.Location = New System.Drawing.Point(27, 22)
        Me.Gpb_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0005.Name = "Gpb_gm0005"
        Me.Gpb_gm0005.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0005.Size = New System.Drawing.Size(431, 110)
        Me.Gpb_gm0005.TabIndex = 0
        Me.Gpb_gm0005.TabStop = False
        Me.Gpb_gm0005.Text = "設計潮位・水位(m)"
        '
        'Pnl_gm0000
        '
        Me.Pnl_gm0000.Controls.Add(Me.Label694)
        Me.Pnl_gm0000.Controls.Add(Me.Txt_gm0008)
        Me.Pnl_gm0000.Controls.Add(Me.Txt_gm0010)
        Me.Pnl_gm0000.Controls.Add(Me.Txt_gm0009)
        Me.Pnl_gm0000.Controls.Add(Me.Label7)
        Me.Pnl_gm0000.Controls.Add(Me.Label8)
        Me.Pnl_gm0000.Location = New System.Drawing.Point(18, 18)
        Me.Pnl_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0000.Name = "Pnl_gm0000"
        Me.Pnl_gm0000.Size = New System.Drawing.Size(411, 84)
        Me.Pnl_gm0000.TabIndex = 0
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Location = New System.Drawing.Point(8, 58)
        Me.Label694.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(67, 15)
        Me.Label694.TabIndex = 17
        Me.Label694.Text = "中詰水位"
        '
        'Txt_gm0008
        '
        Me.Txt_gm0008.Location = New System.Drawing.Point(318, 4)
        Me.Txt_gm0008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0008.Name = "Txt_gm0008"
        Me.Txt_gm0008.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0008.TabIndex = 0
        Me.Txt_gm0008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0010
        '
        Me.Txt_gm0010.Location = New System.Drawing.Point(318, 54)
        Me.Txt_gm0010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0010.Name = "Txt_gm0010"
        Me.Txt_gm0010.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0010.TabIndex = 6
        Me.Txt_gm0010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0009
        '
        Me.Txt_gm0009.Location = New System.Drawing.Point(318, 29)
        Me.Txt_gm0009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0009.Name = "Txt_gm0009"
        Me.Txt_gm0009.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0009.TabIndex = 3
        Me.Txt_gm0009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "H.W.L."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "L.W.L."
        '
        'Gpb_gm0009
        '
        Me.Gpb_gm0009.Controls.Add(Me.Pnl_gm0007)
        Me.Gpb_gm0009.Location = New System.Drawing.Point(27, 288)
        Me.Gpb_gm0009.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0009.Name = "Gpb_gm0009"
        Me.Gpb_gm0009.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0009.Size = New System.Drawing.Size(431, 105)
        Me.Gpb_gm0009.TabIndex = 2
        Me.Gpb_gm0009.TabStop = False
        Me.Gpb_gm0009.Text = "津波引波時"
        '
        'Pnl_gm0007
        '
        Me.Pnl_gm0007.Controls.Add(Me.Label89)
        Me.Pnl_gm0007.Controls.Add(Me.Label783)
        Me.Pnl_gm0007.Controls.Add(Me.Label90)
        Me.Pnl_gm0007.Controls.Add(Me.Txt_gm0014)
        Me.Pnl_gm0007.Controls.Add(Me.Label781)
        Me.Pnl_gm0007.Controls.Add(Me.Txt_gm0013)
        Me.Pnl_gm0007.Controls.Add(Me.Label782)
        Me.Pnl_gm0007.Controls.Add(Me.Txt_gm0012)
        Me.Pnl_gm0007.Controls.Add(Me.Label784)
        Me.Pnl_gm0007.Location = New System.Drawing.Point(18, 18)
        Me.Pnl_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0007.Name = "Pnl_gm0007"
        Me.Pnl_gm0007.Size = New System.Drawing.Size(411, 81)
        Me.Pnl_gm0007.TabIndex = 67
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(286, 59)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(28, 15)
        Me.Label89.TabIndex = 24
        Me.Label89.Text = "(m)"
        '
        'Label783
        '
        Me.Label783.AutoSize = True
        Me.Label783.Location = New System.Drawing.Point(8, 9)
        Me.Label783.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(67, 15)
        Me.Label783.TabIndex = 21
        Me.Label783.Text = "前面水位"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(8, 58)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(67, 15)
        Me.Label90.TabIndex = 23
        Me.Label90.Text = "中詰水位"
        '
        'Txt_gm0014
        '
        Me.Txt_gm0014.Location = New System.Drawing.Point(318, 54)
        Me.Txt_gm0014.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0014.Name = "Txt_gm0014"
        Me.Txt_gm0014.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0014.TabIndex = 3
        Me.Txt_gm0014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label781
        '
        Me.Label781.AutoSize = True
        Me.Label781.Location = New System.Drawing.Point(286, 9)
        Me.Label781.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(28, 15)
        Me.Label781.TabIndex = 20
        Me.Label781.Text = "(m)"
        '
        'Txt_gm0013
        '
        Me.Txt_gm0013.Location = New System.Drawing.Point(318, 29)
        Me.Txt_gm0013.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0013.Name = "Txt_gm0013"
        Me.Txt_gm0013.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0013.TabIndex = 2
        Me.Txt_gm0013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label782
        '
        Me.Label782.AutoSize = True
        Me.Label782.Location = New System.Drawing.Point(286, 34)
        Me.Label782.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(28, 15)
        Me.Label782.TabIndex = 19
        Me.Label782.Text = "(m)"
        '
        'Txt_gm0012
        '
        Me.Txt_gm0012.Location = New System.Drawing.Point(318, 4)
        Me.Txt_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0012.Name = "Txt_gm0012"
        Me.Txt_gm0012.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0012.TabIndex = 1
        Me.Txt_gm0012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label784
        '
        Me.Label784.AutoSize = True
        Me.Label784.Location = New System.Drawing.Point(8, 34)
        Me.Label784.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(67, 15)
        Me.Label784.TabIndex = 22
        Me.Label784.Text = "背面水位"
        '
        'Gpb_gm0006
        '
        Me.Gpb_gm0006.Controls.Add(Me.Pnl_gm0005)
        Me.Gpb_gm0006.Controls.Add(Me.Opt_gm0012)
        Me.Gpb_gm0006.Controls.Add(Me.Opt_gm0011)
        Me.Gpb_gm0006.Controls.Add(Me.Opt_gm0010)
        Me.Gpb_gm0006.Location = New System.Drawing.Point(27, 152)
        Me.Gpb_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0006.Name = "Gpb_gm0006"
        Me.Gpb_gm0006.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0006.Size = New System.Drawing.Size(431, 115)
        Me.Gpb_gm0006.TabIndex = 1
        Me.Gpb_gm0006.TabStop = False
        Me.Gpb_gm0006.Text = "残留水位"
        '
        'Pnl_gm0005
        '
        Me.Pnl_gm0005.Controls.Add(Me.Txt_gm0011)
        Me.Pnl_gm0005.Controls.Add(Me.Label785)
        Me.Pnl_gm0005.Controls.Add(Me.Label786)
        Me.Pnl_gm0005.Location = New System.Drawing.Point(224, 66)
        Me.Pnl_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0005.Name = "Pnl_gm0005"
        Me.Pnl_gm0005.Size = New System.Drawing.Size(200, 29)
        Me.Pnl_gm0005.TabIndex = 4
        '
        'Txt_gm0011
        '
        Me.Txt_gm0011.Location = New System.Drawing.Point(112, 3)
        Me.Txt_gm0011.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0011.Name = "Txt_gm0011"
        Me.Txt_gm0011.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0011.TabIndex = 0
        Me.Txt_gm0011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label785
        '
        Me.Label785.AutoSize = True
        Me.Label785.Location = New System.Drawing.Point(9, 6)
        Me.Label785.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(67, 15)
        Me.Label785.TabIndex = 24
        Me.Label785.Text = "残留水位"
        '
        'Label786
        '
        Me.Label786.AutoSize = True
        Me.Label786.Location = New System.Drawing.Point(78, 6)
        Me.Label786.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(28, 15)
        Me.Label786.TabIndex = 23
        Me.Label786.Text = "(m)"
        '
        'Opt_gm0012
        '
        Me.Opt_gm0012.AutoSize = True
        Me.Opt_gm0012.Location = New System.Drawing.Point(13, 67)
        Me.Opt_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0012.Name = "Opt_gm0012"
        Me.Opt_gm0012.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0012.TabIndex = 2
        Me.Opt_gm0012.TabStop = True
        Me.Opt_gm0012.Text = "入力値を使用"
        Me.Opt_gm0012.UseVisualStyleBackColor = True
        '
        'Opt_gm0011
        '
        Me.Opt_gm0011.AutoSize = True
        Me.Opt_gm0011.Location = New System.Drawing.Point(13, 43)
        Me.Opt_gm0011.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0011.Name = "Opt_gm0011"
        Me.Opt_gm0011.Size = New System.Drawing.Size(250, 19)
        Me.Opt_gm0011.TabIndex = 1
        Me.Opt_gm0011.TabStop = True
        Me.Opt_gm0011.Text = "1.0・(H.W.L.-L.W.L.)+L.W.L.により計算"
        Me.Opt_gm0011.UseVisualStyleBackColor = True
        '
        'Opt_gm0010
        '
        Me.Opt_gm0010.AutoSize = True
        Me.Opt_gm0010.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm0010.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0010.Name = "Opt_gm0010"
        Me.Opt_gm0010.Size = New System.Drawing.Size(255, 19)
        Me.Opt_gm0010.TabIndex = 0
        Me.Opt_gm0010.TabStop = True
        Me.Opt_gm0010.Text = "2/3・(H.W.L.-L.W.L.)+L.W.L.により計算"
        Me.Opt_gm0010.UseVisualStyleBackColor = True
        '
        'Pnl_gm0001
        '
        Me.Pnl_gm0001.Controls.Add(Me.TextBox128)
        Me.Pnl_gm0001.Controls.Add(Me.Label219)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox129)
        Me.Pnl_gm0001.Controls.Add(Me.Label241)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox130)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox131)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox132)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox133)
        Me.Pnl_gm0001.Controls.Add(Me.Label246)
        Me.Pnl_gm0001.Controls.Add(Me.Label247)
        Me.Pnl_gm0001.Location = New System.Drawing.Point(37, 1788)
        Me.Pnl_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0001.Name = "Pnl_gm0001"
        Me.Pnl_gm0001.Size = New System.Drawing.Size(555, 50)
        Me.Pnl_gm0001.TabIndex = 24
        Me.Pnl_gm0001.Visible = False
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(264, 0)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(91, 22)
        Me.TextBox128.TabIndex = 6
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(3, 4)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(44, 15)
        Me.Label219.TabIndex = 5
        Me.Label219.Text = "S.W.L."
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(359, 0)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(91, 22)
        Me.TextBox129.TabIndex = 6
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(3, 30)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(67, 15)
        Me.Label241.TabIndex = 7
        Me.Label241.Text = "背面水位"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(453, 26)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(91, 22)
        Me.TextBox130.TabIndex = 13
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(264, 26)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(91, 22)
        Me.TextBox131.TabIndex = 8
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(453, 0)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(91, 22)
        Me.TextBox132.TabIndex = 12
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(359, 26)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(91, 22)
        Me.TextBox133.TabIndex = 8
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(216, 9)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(28, 15)
        Me.Label246.TabIndex = 11
        Me.Label246.Text = "(m)"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(216, 35)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(28, 15)
        Me.Label247.TabIndex = 10
        Me.Label247.Text = "(m)"
        '
        'Tab_C000
        '
        Me.Tab_C000.Controls.Add(Me.Tab_P000)
        Me.Tab_C000.Controls.Add(Me.Tab_P004)
        Me.Tab_C000.Controls.Add(Me.Tab_P002)
        Me.Tab_C000.Controls.Add(Me.Tab_P003)
        Me.Tab_C000.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C000.Location = New System.Drawing.Point(13, 135)
        Me.Tab_C000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C000.Name = "Tab_C000"
        Me.Tab_C000.SelectedIndex = 0
        Me.Tab_C000.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C000.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C000.TabIndex = 20
        '
        'Tab_P004
        '
        Me.Tab_P004.Controls.Add(Me.Gpb_gm0005)
        Me.Tab_P004.Controls.Add(Me.Bt_Help0001)
        Me.Tab_P004.Controls.Add(Me.Pic_gm0001)
        Me.Tab_P004.Controls.Add(Me.Gpb_gm0006)
        Me.Tab_P004.Controls.Add(Me.Gpb_gm0009)
        Me.Tab_P004.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P004.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P004.Name = "Tab_P004"
        Me.Tab_P004.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P004.TabIndex = 4
        Me.Tab_P004.Text = "条件その２"
        Me.Tab_P004.UseVisualStyleBackColor = True
        '
        'Bt_Help0001
        '
        Me.Bt_Help0001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0001.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0001.Name = "Bt_Help0001"
        Me.Bt_Help0001.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0001.TabIndex = 21
        Me.Bt_Help0001.Text = "ヘルプ"
        Me.Bt_Help0001.UseVisualStyleBackColor = True
        '
        'Pic_gm0001
        '
        Me.Pic_gm0001.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0001.Location = New System.Drawing.Point(478, 29)
        Me.Pic_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0001.Name = "Pic_gm0001"
        Me.Pic_gm0001.Size = New System.Drawing.Size(427, 486)
        Me.Pic_gm0001.TabIndex = 67
        Me.Pic_gm0001.TabStop = False
        '
        'Tab_P002
        '
        Me.Tab_P002.Controls.Add(Me.GroupBox66)
        Me.Tab_P002.Controls.Add(Me.GroupBox70)
        Me.Tab_P002.Controls.Add(Me.GroupBox61)
        Me.Tab_P002.Controls.Add(Me.Bt_Help0002)
        Me.Tab_P002.Controls.Add(Me.GroupBox62)
        Me.Tab_P002.Controls.Add(Me.GroupBox56)
        Me.Tab_P002.Controls.Add(Me.Button13)
        Me.Tab_P002.Controls.Add(Me.Button12)
        Me.Tab_P002.Controls.Add(Me.GroupBox55)
        Me.Tab_P002.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P002.Name = "Tab_P002"
        Me.Tab_P002.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P002.TabIndex = 2
        Me.Tab_P002.Text = "部分係数"
        Me.Tab_P002.UseVisualStyleBackColor = True
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.Label706)
        Me.GroupBox66.Controls.Add(Me.Label707)
        Me.GroupBox66.Controls.Add(Me.Label708)
        Me.GroupBox66.Controls.Add(Me.Label709)
        Me.GroupBox66.Controls.Add(Me.Label710)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS046)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS045)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS047)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS048)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS049)
        Me.GroupBox66.Controls.Add(Me.Txt_BKS050)
        Me.GroupBox66.Location = New System.Drawing.Point(20, 349)
        Me.GroupBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox66.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox66.TabIndex = 5
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "壁体の滑動"
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Location = New System.Drawing.Point(9, 39)
        Me.Label706.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(52, 15)
        Me.Label706.TabIndex = 57
        Me.Label706.Text = "抵抗項"
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Location = New System.Drawing.Point(9, 64)
        Me.Label707.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(52, 15)
        Me.Label707.TabIndex = 58
        Me.Label707.Text = "荷重項"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(9, 89)
        Me.Label708.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(67, 15)
        Me.Label708.TabIndex = 59
        Me.Label708.Text = "調整係数"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(237, 16)
        Me.Label709.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(67, 15)
        Me.Label709.TabIndex = 39
        Me.Label709.Text = "変動状態"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(165, 16)
        Me.Label710.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(67, 15)
        Me.Label710.TabIndex = 38
        Me.Label710.Text = "永続状態"
        '
        'Txt_BKS046
        '
        Me.Txt_BKS046.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS046.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS046.Name = "Txt_BKS046"
        Me.Txt_BKS046.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS046.TabIndex = 1
        Me.Txt_BKS046.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS045
        '
        Me.Txt_BKS045.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS045.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS045.Name = "Txt_BKS045"
        Me.Txt_BKS045.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS045.TabIndex = 0
        Me.Txt_BKS045.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS047
        '
        Me.Txt_BKS047.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS047.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS047.Name = "Txt_BKS047"
        Me.Txt_BKS047.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS047.TabIndex = 2
        Me.Txt_BKS047.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS048
        '
        Me.Txt_BKS048.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS048.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS048.Name = "Txt_BKS048"
        Me.Txt_BKS048.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS048.TabIndex = 3
        Me.Txt_BKS048.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS049
        '
        Me.Txt_BKS049.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS049.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS049.Name = "Txt_BKS049"
        Me.Txt_BKS049.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS049.TabIndex = 4
        Me.Txt_BKS049.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS050
        '
        Me.Txt_BKS050.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS050.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS050.Name = "Txt_BKS050"
        Me.Txt_BKS050.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS050.TabIndex = 5
        Me.Txt_BKS050.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.Label711)
        Me.GroupBox70.Controls.Add(Me.Label712)
        Me.GroupBox70.Controls.Add(Me.Label713)
        Me.GroupBox70.Controls.Add(Me.Label714)
        Me.GroupBox70.Controls.Add(Me.Label715)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS040)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS039)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS041)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS042)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS043)
        Me.GroupBox70.Controls.Add(Me.Txt_BKS044)
        Me.GroupBox70.Location = New System.Drawing.Point(678, 35)
        Me.GroupBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox70.Size = New System.Drawing.Size(243, 115)
        Me.GroupBox70.TabIndex = 2
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "中詰のせん断抵抗"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(9, 39)
        Me.Label711.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(52, 15)
        Me.Label711.TabIndex = 57
        Me.Label711.Text = "抵抗項"
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(9, 64)
        Me.Label712.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(52, 15)
        Me.Label712.TabIndex = 58
        Me.Label712.Text = "荷重項"
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.Location = New System.Drawing.Point(9, 89)
        Me.Label713.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(67, 15)
        Me.Label713.TabIndex = 59
        Me.Label713.Text = "調整係数"
        '
        'Label714
        '
        Me.Label714.AutoSize = True
        Me.Label714.Location = New System.Drawing.Point(237, 16)
        Me.Label714.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(67, 15)
        Me.Label714.TabIndex = 39
        Me.Label714.Text = "変動状態"
        '
        'Label715
        '
        Me.Label715.AutoSize = True
        Me.Label715.Location = New System.Drawing.Point(165, 16)
        Me.Label715.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(67, 15)
        Me.Label715.TabIndex = 38
        Me.Label715.Text = "永続状態"
        '
        'Txt_BKS040
        '
        Me.Txt_BKS040.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS040.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS040.Name = "Txt_BKS040"
        Me.Txt_BKS040.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS040.TabIndex = 1
        Me.Txt_BKS040.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS039
        '
        Me.Txt_BKS039.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS039.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS039.Name = "Txt_BKS039"
        Me.Txt_BKS039.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS039.TabIndex = 1
        Me.Txt_BKS039.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS041
        '
        Me.Txt_BKS041.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS041.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS041.Name = "Txt_BKS041"
        Me.Txt_BKS041.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS041.TabIndex = 2
        Me.Txt_BKS041.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS042
        '
        Me.Txt_BKS042.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS042.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS042.Name = "Txt_BKS042"
        Me.Txt_BKS042.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS042.TabIndex = 3
        Me.Txt_BKS042.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS043
        '
        Me.Txt_BKS043.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS043.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS043.Name = "Txt_BKS043"
        Me.Txt_BKS043.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS043.TabIndex = 4
        Me.Txt_BKS043.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS044
        '
        Me.Txt_BKS044.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS044.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS044.Name = "Txt_BKS044"
        Me.Txt_BKS044.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS044.TabIndex = 5
        Me.Txt_BKS044.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label134)
        Me.GroupBox61.Controls.Add(Me.Label135)
        Me.GroupBox61.Controls.Add(Me.Label136)
        Me.GroupBox61.Controls.Add(Me.Label137)
        Me.GroupBox61.Controls.Add(Me.Label138)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS034)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS033)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS035)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS036)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS037)
        Me.GroupBox61.Controls.Add(Me.Txt_BKS038)
        Me.GroupBox61.Location = New System.Drawing.Point(349, 399)
        Me.GroupBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox61.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox61.TabIndex = 4
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "腹起こし"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(9, 39)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(52, 15)
        Me.Label134.TabIndex = 57
        Me.Label134.Text = "抵抗項"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(9, 64)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(52, 15)
        Me.Label135.TabIndex = 58
        Me.Label135.Text = "荷重項"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(9, 89)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(67, 15)
        Me.Label136.TabIndex = 59
        Me.Label136.Text = "調整係数"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(237, 16)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(67, 15)
        Me.Label137.TabIndex = 39
        Me.Label137.Text = "変動状態"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(165, 16)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(67, 15)
        Me.Label138.TabIndex = 38
        Me.Label138.Text = "永続状態"
        '
        'Txt_BKS034
        '
        Me.Txt_BKS034.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS034.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS034.Name = "Txt_BKS034"
        Me.Txt_BKS034.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS034.TabIndex = 1
        Me.Txt_BKS034.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS033
        '
        Me.Txt_BKS033.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS033.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS033.Name = "Txt_BKS033"
        Me.Txt_BKS033.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS033.TabIndex = 0
        Me.Txt_BKS033.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS035
        '
        Me.Txt_BKS035.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS035.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS035.Name = "Txt_BKS035"
        Me.Txt_BKS035.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS035.TabIndex = 2
        Me.Txt_BKS035.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS036
        '
        Me.Txt_BKS036.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS036.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS036.Name = "Txt_BKS036"
        Me.Txt_BKS036.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS036.TabIndex = 3
        Me.Txt_BKS036.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS037
        '
        Me.Txt_BKS037.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS037.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS037.Name = "Txt_BKS037"
        Me.Txt_BKS037.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS037.TabIndex = 4
        Me.Txt_BKS037.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS038
        '
        Me.Txt_BKS038.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS038.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS038.Name = "Txt_BKS038"
        Me.Txt_BKS038.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS038.TabIndex = 5
        Me.Txt_BKS038.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bt_Help0002
        '
        Me.Bt_Help0002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0002.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0002.Name = "Bt_Help0002"
        Me.Bt_Help0002.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0002.TabIndex = 21
        Me.Bt_Help0002.Text = "ヘルプ"
        Me.Bt_Help0002.UseVisualStyleBackColor = True
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.Label139)
        Me.GroupBox62.Controls.Add(Me.Label140)
        Me.GroupBox62.Controls.Add(Me.Label141)
        Me.GroupBox62.Controls.Add(Me.Label144)
        Me.GroupBox62.Controls.Add(Me.Label145)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS028)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS027)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS029)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS030)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS031)
        Me.GroupBox62.Controls.Add(Me.Txt_BKS032)
        Me.GroupBox62.Location = New System.Drawing.Point(349, 279)
        Me.GroupBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox62.TabIndex = 3
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "タイ材"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(9, 39)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(52, 15)
        Me.Label139.TabIndex = 57
        Me.Label139.Text = "抵抗項"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(9, 64)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(52, 15)
        Me.Label140.TabIndex = 58
        Me.Label140.Text = "荷重項"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(9, 89)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(67, 15)
        Me.Label141.TabIndex = 59
        Me.Label141.Text = "調整係数"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(237, 16)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(67, 15)
        Me.Label144.TabIndex = 39
        Me.Label144.Text = "変動状態"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(165, 16)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(67, 15)
        Me.Label145.TabIndex = 38
        Me.Label145.Text = "永続状態"
        '
        'Txt_BKS028
        '
        Me.Txt_BKS028.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS028.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS028.Name = "Txt_BKS028"
        Me.Txt_BKS028.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS028.TabIndex = 1
        Me.Txt_BKS028.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS027
        '
        Me.Txt_BKS027.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS027.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS027.Name = "Txt_BKS027"
        Me.Txt_BKS027.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS027.TabIndex = 0
        Me.Txt_BKS027.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS029
        '
        Me.Txt_BKS029.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS029.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS029.Name = "Txt_BKS029"
        Me.Txt_BKS029.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS029.TabIndex = 2
        Me.Txt_BKS029.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS030
        '
        Me.Txt_BKS030.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS030.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS030.Name = "Txt_BKS030"
        Me.Txt_BKS030.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS030.TabIndex = 3
        Me.Txt_BKS030.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS031
        '
        Me.Txt_BKS031.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS031.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS031.Name = "Txt_BKS031"
        Me.Txt_BKS031.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS031.TabIndex = 4
        Me.Txt_BKS031.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS032
        '
        Me.Txt_BKS032.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS032.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS032.Name = "Txt_BKS032"
        Me.Txt_BKS032.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS032.TabIndex = 5
        Me.Txt_BKS032.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.GroupBox58)
        Me.GroupBox56.Controls.Add(Me.GroupBox57)
        Me.GroupBox56.Location = New System.Drawing.Point(344, 14)
        Me.GroupBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox56.Size = New System.Drawing.Size(327, 261)
        Me.GroupBox56.TabIndex = 1
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "矢板壁の応力度"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.Label129)
        Me.GroupBox58.Controls.Add(Me.Label130)
        Me.GroupBox58.Controls.Add(Me.Label131)
        Me.GroupBox58.Controls.Add(Me.Label132)
        Me.GroupBox58.Controls.Add(Me.Label133)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS022)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS021)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS023)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS024)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS025)
        Me.GroupBox58.Controls.Add(Me.Txt_BKS026)
        Me.GroupBox58.Location = New System.Drawing.Point(5, 141)
        Me.GroupBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox58.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox58.TabIndex = 1
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "たわみ曲線法"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(9, 39)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(52, 15)
        Me.Label129.TabIndex = 57
        Me.Label129.Text = "抵抗項"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(9, 64)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(52, 15)
        Me.Label130.TabIndex = 58
        Me.Label130.Text = "荷重項"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(9, 89)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(67, 15)
        Me.Label131.TabIndex = 59
        Me.Label131.Text = "調整係数"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(237, 16)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(67, 15)
        Me.Label132.TabIndex = 39
        Me.Label132.Text = "変動状態"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(165, 16)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(67, 15)
        Me.Label133.TabIndex = 38
        Me.Label133.Text = "永続状態"
        '
        'Txt_BKS022
        '
        Me.Txt_BKS022.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS022.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS022.Name = "Txt_BKS022"
        Me.Txt_BKS022.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS022.TabIndex = 1
        Me.Txt_BKS022.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS021
        '
        Me.Txt_BKS021.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS021.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS021.Name = "Txt_BKS021"
        Me.Txt_BKS021.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS021.TabIndex = 0
        Me.Txt_BKS021.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS023
        '
        Me.Txt_BKS023.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS023.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS023.Name = "Txt_BKS023"
        Me.Txt_BKS023.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS023.TabIndex = 2
        Me.Txt_BKS023.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS024
        '
        Me.Txt_BKS024.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS024.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS024.Name = "Txt_BKS024"
        Me.Txt_BKS024.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS024.TabIndex = 3
        Me.Txt_BKS024.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS025
        '
        Me.Txt_BKS025.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS025.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS025.Name = "Txt_BKS025"
        Me.Txt_BKS025.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS025.TabIndex = 4
        Me.Txt_BKS025.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS026
        '
        Me.Txt_BKS026.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS026.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS026.Name = "Txt_BKS026"
        Me.Txt_BKS026.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS026.TabIndex = 5
        Me.Txt_BKS026.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label124)
        Me.GroupBox57.Controls.Add(Me.Label125)
        Me.GroupBox57.Controls.Add(Me.Label126)
        Me.GroupBox57.Controls.Add(Me.Label127)
        Me.GroupBox57.Controls.Add(Me.Label128)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS016)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS015)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS017)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS018)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS019)
        Me.GroupBox57.Controls.Add(Me.Txt_BKS020)
        Me.GroupBox57.Location = New System.Drawing.Point(5, 21)
        Me.GroupBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox57.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox57.TabIndex = 0
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "フリーアースサポート法"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(9, 39)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(52, 15)
        Me.Label124.TabIndex = 57
        Me.Label124.Text = "抵抗項"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(9, 64)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(52, 15)
        Me.Label125.TabIndex = 58
        Me.Label125.Text = "荷重項"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(9, 89)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(67, 15)
        Me.Label126.TabIndex = 59
        Me.Label126.Text = "調整係数"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(237, 16)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(67, 15)
        Me.Label127.TabIndex = 39
        Me.Label127.Text = "変動状態"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(165, 16)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(67, 15)
        Me.Label128.TabIndex = 38
        Me.Label128.Text = "永続状態"
        '
        'Txt_BKS016
        '
        Me.Txt_BKS016.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS016.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS016.Name = "Txt_BKS016"
        Me.Txt_BKS016.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS016.TabIndex = 1
        Me.Txt_BKS016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS015
        '
        Me.Txt_BKS015.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS015.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS015.Name = "Txt_BKS015"
        Me.Txt_BKS015.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS015.TabIndex = 0
        Me.Txt_BKS015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS017
        '
        Me.Txt_BKS017.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS017.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS017.Name = "Txt_BKS017"
        Me.Txt_BKS017.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS017.TabIndex = 2
        Me.Txt_BKS017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS018
        '
        Me.Txt_BKS018.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS018.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS018.Name = "Txt_BKS018"
        Me.Txt_BKS018.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS018.TabIndex = 3
        Me.Txt_BKS018.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS019
        '
        Me.Txt_BKS019.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS019.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS019.Name = "Txt_BKS019"
        Me.Txt_BKS019.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS019.TabIndex = 4
        Me.Txt_BKS019.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS020
        '
        Me.Txt_BKS020.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS020.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS020.Name = "Txt_BKS020"
        Me.Txt_BKS020.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS020.TabIndex = 5
        Me.Txt_BKS020.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(920, 495)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 29)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "エクスポート"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(820, 495)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 29)
        Me.Button12.TabIndex = 6
        Me.Button12.Text = "インポート"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.GroupBox29)
        Me.GroupBox55.Controls.Add(Me.GroupBox19)
        Me.GroupBox55.Location = New System.Drawing.Point(11, 14)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox55.Size = New System.Drawing.Size(327, 326)
        Me.GroupBox55.TabIndex = 0
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "矢板壁の根入れ長"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label121)
        Me.GroupBox29.Controls.Add(Me.Label122)
        Me.GroupBox29.Controls.Add(Me.Label123)
        Me.GroupBox29.Controls.Add(Me.Label697)
        Me.GroupBox29.Controls.Add(Me.Label696)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS010)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS009)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS011)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS012)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS013)
        Me.GroupBox29.Controls.Add(Me.Txt_BKS014)
        Me.GroupBox29.Location = New System.Drawing.Point(7, 206)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox29.Size = New System.Drawing.Size(315, 115)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "たわみ曲線法"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(9, 39)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(52, 15)
        Me.Label121.TabIndex = 57
        Me.Label121.Text = "抵抗項"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(9, 64)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 15)
        Me.Label122.TabIndex = 58
        Me.Label122.Text = "荷重項"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(9, 89)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 15)
        Me.Label123.TabIndex = 59
        Me.Label123.Text = "調整係数"
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Location = New System.Drawing.Point(237, 16)
        Me.Label697.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(67, 15)
        Me.Label697.TabIndex = 39
        Me.Label697.Text = "変動状態"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Location = New System.Drawing.Point(165, 16)
        Me.Label696.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(67, 15)
        Me.Label696.TabIndex = 38
        Me.Label696.Text = "永続状態"
        '
        'Txt_BKS010
        '
        Me.Txt_BKS010.Location = New System.Drawing.Point(236, 35)
        Me.Txt_BKS010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS010.Name = "Txt_BKS010"
        Me.Txt_BKS010.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS010.TabIndex = 1
        Me.Txt_BKS010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS009
        '
        Me.Txt_BKS009.Location = New System.Drawing.Point(163, 35)
        Me.Txt_BKS009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS009.Name = "Txt_BKS009"
        Me.Txt_BKS009.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS009.TabIndex = 0
        Me.Txt_BKS009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS011
        '
        Me.Txt_BKS011.Location = New System.Drawing.Point(163, 60)
        Me.Txt_BKS011.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS011.Name = "Txt_BKS011"
        Me.Txt_BKS011.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS011.TabIndex = 2
        Me.Txt_BKS011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS012
        '
        Me.Txt_BKS012.Location = New System.Drawing.Point(236, 60)
        Me.Txt_BKS012.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS012.Name = "Txt_BKS012"
        Me.Txt_BKS012.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS012.TabIndex = 3
        Me.Txt_BKS012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS013
        '
        Me.Txt_BKS013.Location = New System.Drawing.Point(163, 85)
        Me.Txt_BKS013.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS013.Name = "Txt_BKS013"
        Me.Txt_BKS013.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS013.TabIndex = 4
        Me.Txt_BKS013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS014
        '
        Me.Txt_BKS014.Location = New System.Drawing.Point(236, 85)
        Me.Txt_BKS014.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS014.Name = "Txt_BKS014"
        Me.Txt_BKS014.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS014.TabIndex = 5
        Me.Txt_BKS014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label117)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS000)
        Me.GroupBox19.Controls.Add(Me.Label3)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS001)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS002)
        Me.GroupBox19.Controls.Add(Me.Label4)
        Me.GroupBox19.Controls.Add(Me.GroupBox54)
        Me.GroupBox19.Controls.Add(Me.Label116)
        Me.GroupBox19.Controls.Add(Me.Label118)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS003)
        Me.GroupBox19.Controls.Add(Me.Label119)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS004)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS005)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS006)
        Me.GroupBox19.Controls.Add(Me.Label120)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS007)
        Me.GroupBox19.Controls.Add(Me.Txt_BKS008)
        Me.GroupBox19.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(315, 179)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "フリーアースサポート法"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(237, 79)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(67, 15)
        Me.Label117.TabIndex = 36
        Me.Label117.Text = "変動状態"
        '
        'Txt_BKS000
        '
        Me.Txt_BKS000.Location = New System.Drawing.Point(89, 98)
        Me.Txt_BKS000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS000.Name = "Txt_BKS000"
        Me.Txt_BKS000.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS000.TabIndex = 1
        Me.Txt_BKS000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 102)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 15)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "抵抗項"
        '
        'Txt_BKS001
        '
        Me.Txt_BKS001.Location = New System.Drawing.Point(163, 98)
        Me.Txt_BKS001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS001.Name = "Txt_BKS001"
        Me.Txt_BKS001.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS001.TabIndex = 2
        Me.Txt_BKS001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS002
        '
        Me.Txt_BKS002.Location = New System.Drawing.Point(236, 98)
        Me.Txt_BKS002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS002.Name = "Txt_BKS002"
        Me.Txt_BKS002.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS002.TabIndex = 3
        Me.Txt_BKS002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(99, 79)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "砂質土"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Opt_BKS001)
        Me.GroupBox54.Controls.Add(Me.Opt_BKS000)
        Me.GroupBox54.Location = New System.Drawing.Point(7, 18)
        Me.GroupBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox54.Size = New System.Drawing.Size(301, 38)
        Me.GroupBox54.TabIndex = 0
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "支配土層"
        '
        'Opt_BKS001
        '
        Me.Opt_BKS001.AutoSize = True
        Me.Opt_BKS001.Location = New System.Drawing.Point(208, 12)
        Me.Opt_BKS001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_BKS001.Name = "Opt_BKS001"
        Me.Opt_BKS001.Size = New System.Drawing.Size(70, 19)
        Me.Opt_BKS001.TabIndex = 1
        Me.Opt_BKS001.TabStop = True
        Me.Opt_BKS001.Text = "粘性土"
        Me.Opt_BKS001.UseVisualStyleBackColor = True
        '
        'Opt_BKS000
        '
        Me.Opt_BKS000.AutoSize = True
        Me.Opt_BKS000.Location = New System.Drawing.Point(85, 12)
        Me.Opt_BKS000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_BKS000.Name = "Opt_BKS000"
        Me.Opt_BKS000.Size = New System.Drawing.Size(70, 19)
        Me.Opt_BKS000.TabIndex = 0
        Me.Opt_BKS000.TabStop = True
        Me.Opt_BKS000.Text = "砂質土"
        Me.Opt_BKS000.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(173, 79)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(52, 15)
        Me.Label116.TabIndex = 35
        Me.Label116.Text = "粘性土"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(127, 61)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(67, 15)
        Me.Label118.TabIndex = 37
        Me.Label118.Text = "永続状態"
        '
        'Txt_BKS003
        '
        Me.Txt_BKS003.Location = New System.Drawing.Point(89, 122)
        Me.Txt_BKS003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS003.Name = "Txt_BKS003"
        Me.Txt_BKS003.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS003.TabIndex = 4
        Me.Txt_BKS003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(9, 128)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(52, 15)
        Me.Label119.TabIndex = 39
        Me.Label119.Text = "荷重項"
        '
        'Txt_BKS004
        '
        Me.Txt_BKS004.Location = New System.Drawing.Point(163, 122)
        Me.Txt_BKS004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS004.Name = "Txt_BKS004"
        Me.Txt_BKS004.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS004.TabIndex = 5
        Me.Txt_BKS004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS005
        '
        Me.Txt_BKS005.Location = New System.Drawing.Point(236, 122)
        Me.Txt_BKS005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS005.Name = "Txt_BKS005"
        Me.Txt_BKS005.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS005.TabIndex = 6
        Me.Txt_BKS005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS006
        '
        Me.Txt_BKS006.Location = New System.Drawing.Point(89, 148)
        Me.Txt_BKS006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS006.Name = "Txt_BKS006"
        Me.Txt_BKS006.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS006.TabIndex = 7
        Me.Txt_BKS006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(9, 152)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(67, 15)
        Me.Label120.TabIndex = 43
        Me.Label120.Text = "調整係数"
        '
        'Txt_BKS007
        '
        Me.Txt_BKS007.Location = New System.Drawing.Point(163, 148)
        Me.Txt_BKS007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS007.Name = "Txt_BKS007"
        Me.Txt_BKS007.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS007.TabIndex = 8
        Me.Txt_BKS007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS008
        '
        Me.Txt_BKS008.Location = New System.Drawing.Point(236, 148)
        Me.Txt_BKS008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_BKS008.Name = "Txt_BKS008"
        Me.Txt_BKS008.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS008.TabIndex = 9
        Me.Txt_BKS008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tab_P003
        '
        Me.Tab_P003.Controls.Add(Me.Bt_Help0003)
        Me.Tab_P003.Controls.Add(Me.Label734)
        Me.Tab_P003.Controls.Add(Me.Label733)
        Me.Tab_P003.Controls.Add(Me.Label722)
        Me.Tab_P003.Controls.Add(Me.GroupBox73)
        Me.Tab_P003.Controls.Add(Me.GroupBox71)
        Me.Tab_P003.Controls.Add(Me.Gpb_gm0801)
        Me.Tab_P003.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P003.Name = "Tab_P003"
        Me.Tab_P003.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P003.TabIndex = 3
        Me.Tab_P003.Text = "安全率"
        Me.Tab_P003.UseVisualStyleBackColor = True
        '
        'Bt_Help0003
        '
        Me.Bt_Help0003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Bt_Help0003.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0003.Name = "Bt_Help0003"
        Me.Bt_Help0003.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0003.TabIndex = 25
        Me.Bt_Help0003.Text = "ヘルプ"
        Me.Bt_Help0003.UseVisualStyleBackColor = True
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.ForeColor = System.Drawing.Color.Red
        Me.Label734.Location = New System.Drawing.Point(29, 382)
        Me.Label734.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(287, 15)
        Me.Label734.TabIndex = 24
        Me.Label734.Text = "※3．「0.0」を設定した場合、1.0が設定されます"
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.ForeColor = System.Drawing.Color.Red
        Me.Label733.Location = New System.Drawing.Point(29, 360)
        Me.Label733.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(287, 15)
        Me.Label733.TabIndex = 23
        Me.Label733.Text = "※2．「0.0」を設定した場合、1.2が設定されます"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.ForeColor = System.Drawing.Color.Red
        Me.Label722.Location = New System.Drawing.Point(29, 338)
        Me.Label722.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(355, 15)
        Me.Label722.TabIndex = 22
        Me.Label722.Text = "※1．「0.0」を設定した場合、選択項目の値が設定されます"
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.Label729)
        Me.GroupBox73.Controls.Add(Me.Label719)
        Me.GroupBox73.Controls.Add(Me.Label720)
        Me.GroupBox73.Controls.Add(Me.Txt_SAF007)
        Me.GroupBox73.Controls.Add(Me.Label721)
        Me.GroupBox73.Controls.Add(Me.Txt_SAF006)
        Me.GroupBox73.Controls.Add(Me.Txt_SAF008)
        Me.GroupBox73.Location = New System.Drawing.Point(357, 155)
        Me.GroupBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox73.Size = New System.Drawing.Size(321, 46)
        Me.GroupBox73.TabIndex = 1
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "中詰のせん断抵抗"
        '
        'Label729
        '
        Me.Label729.AutoSize = True
        Me.Label729.ForeColor = System.Drawing.Color.Red
        Me.Label729.Location = New System.Drawing.Point(283, 22)
        Me.Label729.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(30, 15)
        Me.Label729.TabIndex = 24
        Me.Label729.Text = "※3"
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Location = New System.Drawing.Point(20, 72)
        Me.Label719.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(82, 15)
        Me.Label719.TabIndex = 34
        Me.Label719.Text = "津波作用時"
        Me.Label719.Visible = False
        '
        'Label720
        '
        Me.Label720.AutoSize = True
        Me.Label720.Location = New System.Drawing.Point(20, 46)
        Me.Label720.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(52, 15)
        Me.Label720.TabIndex = 33
        Me.Label720.Text = "地震時"
        Me.Label720.Visible = False
        '
        'Txt_SAF007
        '
        Me.Txt_SAF007.Location = New System.Drawing.Point(208, 44)
        Me.Txt_SAF007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF007.Name = "Txt_SAF007"
        Me.Txt_SAF007.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF007.TabIndex = 1
        Me.Txt_SAF007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SAF007.Visible = False
        '
        'Label721
        '
        Me.Label721.AutoSize = True
        Me.Label721.Location = New System.Drawing.Point(23, 21)
        Me.Label721.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(37, 15)
        Me.Label721.TabIndex = 30
        Me.Label721.Text = "常時"
        Me.Label721.Visible = False
        '
        'Txt_SAF006
        '
        Me.Txt_SAF006.Location = New System.Drawing.Point(208, 18)
        Me.Txt_SAF006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF006.Name = "Txt_SAF006"
        Me.Txt_SAF006.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF006.TabIndex = 0
        Me.Txt_SAF006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF008
        '
        Me.Txt_SAF008.Location = New System.Drawing.Point(208, 70)
        Me.Txt_SAF008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF008.Name = "Txt_SAF008"
        Me.Txt_SAF008.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF008.TabIndex = 2
        Me.Txt_SAF008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SAF008.Visible = False
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.Label732)
        Me.GroupBox71.Controls.Add(Me.Label731)
        Me.GroupBox71.Controls.Add(Me.Label730)
        Me.GroupBox71.Controls.Add(Me.Label716)
        Me.GroupBox71.Controls.Add(Me.Label717)
        Me.GroupBox71.Controls.Add(Me.Txt_SAF010)
        Me.GroupBox71.Controls.Add(Me.Label718)
        Me.GroupBox71.Controls.Add(Me.Txt_SAF009)
        Me.GroupBox71.Controls.Add(Me.Txt_SAF011)
        Me.GroupBox71.Location = New System.Drawing.Point(357, 210)
        Me.GroupBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox71.Size = New System.Drawing.Size(321, 101)
        Me.GroupBox71.TabIndex = 2
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "壁体の滑動"
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.ForeColor = System.Drawing.Color.Red
        Me.Label732.Location = New System.Drawing.Point(283, 74)
        Me.Label732.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(30, 15)
        Me.Label732.TabIndex = 36
        Me.Label732.Text = "※3"
        Me.Label732.Visible = False
        '
        'Label731
        '
        Me.Label731.AutoSize = True
        Me.Label731.ForeColor = System.Drawing.Color.Red
        Me.Label731.Location = New System.Drawing.Point(283, 49)
        Me.Label731.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(30, 15)
        Me.Label731.TabIndex = 35
        Me.Label731.Text = "※3"
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.ForeColor = System.Drawing.Color.Red
        Me.Label730.Location = New System.Drawing.Point(283, 21)
        Me.Label730.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(30, 15)
        Me.Label730.TabIndex = 25
        Me.Label730.Text = "※3"
        '
        'Label716
        '
        Me.Label716.AutoSize = True
        Me.Label716.Location = New System.Drawing.Point(20, 72)
        Me.Label716.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(82, 15)
        Me.Label716.TabIndex = 34
        Me.Label716.Text = "津波引波時"
        Me.Label716.Visible = False
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.Location = New System.Drawing.Point(20, 46)
        Me.Label717.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(52, 15)
        Me.Label717.TabIndex = 33
        Me.Label717.Text = "地震時"
        '
        'Txt_SAF010
        '
        Me.Txt_SAF010.Location = New System.Drawing.Point(208, 44)
        Me.Txt_SAF010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF010.Name = "Txt_SAF010"
        Me.Txt_SAF010.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF010.TabIndex = 1
        Me.Txt_SAF010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.Location = New System.Drawing.Point(23, 21)
        Me.Label718.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(37, 15)
        Me.Label718.TabIndex = 30
        Me.Label718.Text = "常時"
        '
        'Txt_SAF009
        '
        Me.Txt_SAF009.Location = New System.Drawing.Point(208, 18)
        Me.Txt_SAF009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF009.Name = "Txt_SAF009"
        Me.Txt_SAF009.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF009.TabIndex = 0
        Me.Txt_SAF009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF011
        '
        Me.Txt_SAF011.Location = New System.Drawing.Point(208, 70)
        Me.Txt_SAF011.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF011.Name = "Txt_SAF011"
        Me.Txt_SAF011.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF011.TabIndex = 2
        Me.Txt_SAF011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SAF011.Visible = False
        '
        'Gpb_gm0801
        '
        Me.Gpb_gm0801.Controls.Add(Me.Gpb_gm0811)
        Me.Gpb_gm0801.Controls.Add(Me.Gpb_gm0813)
        Me.Gpb_gm0801.Location = New System.Drawing.Point(7, 31)
        Me.Gpb_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Name = "Gpb_gm0801"
        Me.Gpb_gm0801.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Size = New System.Drawing.Size(343, 288)
        Me.Gpb_gm0801.TabIndex = 0
        Me.Gpb_gm0801.TabStop = False
        Me.Gpb_gm0801.Text = "根入れ安全率"
        '
        'Gpb_gm0811
        '
        Me.Gpb_gm0811.Controls.Add(Me.Label723)
        Me.Gpb_gm0811.Controls.Add(Me.Panel192)
        Me.Gpb_gm0811.Controls.Add(Me.GroupBox43)
        Me.Gpb_gm0811.Location = New System.Drawing.Point(9, 22)
        Me.Gpb_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Name = "Gpb_gm0811"
        Me.Gpb_gm0811.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Size = New System.Drawing.Size(325, 152)
        Me.Gpb_gm0811.TabIndex = 0
        Me.Gpb_gm0811.TabStop = False
        Me.Gpb_gm0811.Text = "フリーアースサポート法"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.ForeColor = System.Drawing.Color.Red
        Me.Label723.Location = New System.Drawing.Point(283, 68)
        Me.Label723.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(30, 15)
        Me.Label723.TabIndex = 23
        Me.Label723.Text = "※1"
        '
        'Panel192
        '
        Me.Panel192.Controls.Add(Me.Opt_SAF000)
        Me.Panel192.Controls.Add(Me.Opt_SAF001)
        Me.Panel192.Location = New System.Drawing.Point(8, 19)
        Me.Panel192.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(291, 26)
        Me.Panel192.TabIndex = 0
        '
        'Opt_SAF000
        '
        Me.Opt_SAF000.AutoSize = True
        Me.Opt_SAF000.Location = New System.Drawing.Point(4, 4)
        Me.Opt_SAF000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_SAF000.Name = "Opt_SAF000"
        Me.Opt_SAF000.Size = New System.Drawing.Size(110, 19)
        Me.Opt_SAF000.TabIndex = 0
        Me.Opt_SAF000.TabStop = True
        Me.Opt_SAF000.Text = "砂質土 F=1.5"
        Me.Opt_SAF000.UseVisualStyleBackColor = True
        '
        'Opt_SAF001
        '
        Me.Opt_SAF001.AutoSize = True
        Me.Opt_SAF001.Location = New System.Drawing.Point(167, 4)
        Me.Opt_SAF001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_SAF001.Name = "Opt_SAF001"
        Me.Opt_SAF001.Size = New System.Drawing.Size(110, 19)
        Me.Opt_SAF001.TabIndex = 1
        Me.Opt_SAF001.TabStop = True
        Me.Opt_SAF001.Text = "粘性土 F=1.2"
        Me.Opt_SAF001.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label725)
        Me.GroupBox43.Controls.Add(Me.Label724)
        Me.GroupBox43.Controls.Add(Me.Label628)
        Me.GroupBox43.Controls.Add(Me.Label95)
        Me.GroupBox43.Controls.Add(Me.Label96)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF002)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF000)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF001)
        Me.GroupBox43.Location = New System.Drawing.Point(8, 46)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Size = New System.Drawing.Size(309, 101)
        Me.GroupBox43.TabIndex = 1
        Me.GroupBox43.TabStop = False
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.ForeColor = System.Drawing.Color.Red
        Me.Label725.Location = New System.Drawing.Point(275, 49)
        Me.Label725.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(30, 15)
        Me.Label725.TabIndex = 25
        Me.Label725.Text = "※2"
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.ForeColor = System.Drawing.Color.Red
        Me.Label724.Location = New System.Drawing.Point(275, 75)
        Me.Label724.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(30, 15)
        Me.Label724.TabIndex = 24
        Me.Label724.Text = "※1"
        Me.Label724.Visible = False
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Location = New System.Drawing.Point(16, 69)
        Me.Label628.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(82, 15)
        Me.Label628.TabIndex = 35
        Me.Label628.Text = "津波引波時"
        Me.Label628.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(16, 42)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(52, 15)
        Me.Label95.TabIndex = 33
        Me.Label95.Text = "地震時"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(16, 19)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(37, 15)
        Me.Label96.TabIndex = 30
        Me.Label96.Text = "常時"
        '
        'Txt_SAF002
        '
        Me.Txt_SAF002.Location = New System.Drawing.Point(200, 70)
        Me.Txt_SAF002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF002.Name = "Txt_SAF002"
        Me.Txt_SAF002.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF002.TabIndex = 2
        Me.Txt_SAF002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SAF002.Visible = False
        '
        'Txt_SAF000
        '
        Me.Txt_SAF000.Location = New System.Drawing.Point(200, 18)
        Me.Txt_SAF000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF000.Name = "Txt_SAF000"
        Me.Txt_SAF000.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF000.TabIndex = 0
        Me.Txt_SAF000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF001
        '
        Me.Txt_SAF001.Location = New System.Drawing.Point(200, 44)
        Me.Txt_SAF001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF001.Name = "Txt_SAF001"
        Me.Txt_SAF001.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF001.TabIndex = 1
        Me.Txt_SAF001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0813
        '
        Me.Gpb_gm0813.Controls.Add(Me.Label728)
        Me.Gpb_gm0813.Controls.Add(Me.Label727)
        Me.Gpb_gm0813.Controls.Add(Me.Label726)
        Me.Gpb_gm0813.Controls.Add(Me.Label629)
        Me.Gpb_gm0813.Controls.Add(Me.Label93)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF004)
        Me.Gpb_gm0813.Controls.Add(Me.Label94)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF003)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF005)
        Me.Gpb_gm0813.Location = New System.Drawing.Point(9, 179)
        Me.Gpb_gm0813.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Name = "Gpb_gm0813"
        Me.Gpb_gm0813.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Size = New System.Drawing.Size(325, 101)
        Me.Gpb_gm0813.TabIndex = 1
        Me.Gpb_gm0813.TabStop = False
        Me.Gpb_gm0813.Text = "たわみ曲線法"
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.ForeColor = System.Drawing.Color.Red
        Me.Label728.Location = New System.Drawing.Point(283, 75)
        Me.Label728.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(30, 15)
        Me.Label728.TabIndex = 36
        Me.Label728.Text = "※2"
        Me.Label728.Visible = False
        '
        'Label727
        '
        Me.Label727.AutoSize = True
        Me.Label727.ForeColor = System.Drawing.Color.Red
        Me.Label727.Location = New System.Drawing.Point(283, 49)
        Me.Label727.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(30, 15)
        Me.Label727.TabIndex = 35
        Me.Label727.Text = "※2"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.ForeColor = System.Drawing.Color.Red
        Me.Label726.Location = New System.Drawing.Point(283, 22)
        Me.Label726.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(30, 15)
        Me.Label726.TabIndex = 26
        Me.Label726.Text = "※2"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Location = New System.Drawing.Point(20, 72)
        Me.Label629.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(82, 15)
        Me.Label629.TabIndex = 34
        Me.Label629.Text = "津波引波時"
        Me.Label629.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(20, 46)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(52, 15)
        Me.Label93.TabIndex = 33
        Me.Label93.Text = "地震時"
        '
        'Txt_SAF004
        '
        Me.Txt_SAF004.Location = New System.Drawing.Point(208, 44)
        Me.Txt_SAF004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF004.Name = "Txt_SAF004"
        Me.Txt_SAF004.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF004.TabIndex = 1
        Me.Txt_SAF004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(23, 21)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(37, 15)
        Me.Label94.TabIndex = 30
        Me.Label94.Text = "常時"
        '
        'Txt_SAF003
        '
        Me.Txt_SAF003.Location = New System.Drawing.Point(208, 18)
        Me.Txt_SAF003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF003.Name = "Txt_SAF003"
        Me.Txt_SAF003.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF003.TabIndex = 0
        Me.Txt_SAF003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF005
        '
        Me.Txt_SAF005.Location = New System.Drawing.Point(208, 70)
        Me.Txt_SAF005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF005.Name = "Txt_SAF005"
        Me.Txt_SAF005.Size = New System.Drawing.Size(71, 22)
        Me.Txt_SAF005.TabIndex = 2
        Me.Txt_SAF005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_SAF005.Visible = False
        '
        'Tab_C010
        '
        Me.Tab_C010.Controls.Add(Me.Tab_P100)
        Me.Tab_C010.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C010.Location = New System.Drawing.Point(1973, 943)
        Me.Tab_C010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C010.Name = "Tab_C010"
        Me.Tab_C010.SelectedIndex = 0
        Me.Tab_C010.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C010.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C010.TabIndex = 33
        '
        'Tab_P100
        '
        Me.Tab_P100.Controls.Add(Me.ComboBox1)
        Me.Tab_P100.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P100.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Name = "Tab_P100"
        Me.Tab_P100.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Size = New System.Drawing.Size(1033, 534)
        Me.Tab_P100.TabIndex = 0
        Me.Tab_P100.Text = "補強・補修"
        Me.Tab_P100.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SKK400", "SKK490", "SM490相当", "SM570相当"})
        Me.ComboBox1.Location = New System.Drawing.Point(159, 221)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(105, 23)
        Me.ComboBox1.TabIndex = 0
        '
        'Tab_C009
        '
        Me.Tab_C009.Controls.Add(Me.Tab_P090)
        Me.Tab_C009.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C009.Location = New System.Drawing.Point(1893, 1004)
        Me.Tab_C009.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C009.Name = "Tab_C009"
        Me.Tab_C009.SelectedIndex = 0
        Me.Tab_C009.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C009.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C009.TabIndex = 34
        '
        'Tab_P090
        '
        Me.Tab_P090.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P090.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P090.Name = "Tab_P090"
        Me.Tab_P090.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P090.Size = New System.Drawing.Size(1033, 534)
        Me.Tab_P090.TabIndex = 0
        Me.Tab_P090.Text = "限界状態"
        Me.Tab_P090.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'Tab_C005
        '
        Me.Tab_C005.Controls.Add(Me.TabPage1)
        Me.Tab_C005.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C005.Location = New System.Drawing.Point(1320, 261)
        Me.Tab_C005.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C005.Name = "Tab_C005"
        Me.Tab_C005.SelectedIndex = 0
        Me.Tab_C005.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C005.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C005.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1033, 534)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "限界状態"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2851, 1916)
        Me.Controls.Add(Me.Tab_C005)
        Me.Controls.Add(Me.Tab_C009)
        Me.Controls.Add(Me.Tab_C000)
        Me.Controls.Add(Me.Tab_C010)
        Me.Controls.Add(Me.Pnl_gm0001)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmMain"
        Me.Text = "Form1"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Tab_P000.ResumeLayout(False)
        Me.Gpb_gm0007.ResumeLayout(False)
        Me.Gpb_gm0007.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Gpb_gm0004.ResumeLayout(False)
        Me.Gpb_gm0004.PerformLayout()
        Me.Pnl_gm0006.ResumeLayout(False)
        Me.Pnl_gm0006.PerformLayout()
        Me.Gpb_gm0003.ResumeLayout(False)
        Me.Gpb_gm0003.PerformLayout()
        Me.Gpb_gm0015.ResumeLayout(False)
        Me.Gpb_gm0015.PerformLayout()
        Me.Gpb_gm0014.ResumeLayout(False)
        Me.Gpb_gm0014.PerformLayout()
        Me.Gpb_gm0013.ResumeLayout(False)
        Me.Gpb_gm0013.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.Gpb_gm0001.ResumeLayout(False)
        Me.Gpb_gm0001.PerformLayout()
        Me.Gpb_gm0012.ResumeLayout(False)
        Me.Pnl_gm0012.ResumeLayout(False)
        Me.Pnl_gm0012.PerformLayout()
        Me.Gpb_gm0008.ResumeLayout(False)
        Me.Gpb_gm0008.PerformLayout()
        Me.Gpb_gm0002.ResumeLayout(False)
        Me.Gpb_gm0002.PerformLayout()
        CType(Me.Pic_gm0000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0000.ResumeLayout(False)
        Me.Gpb_gm0000.PerformLayout()
        Me.Gpb_gm0005.ResumeLayout(False)
        Me.Pnl_gm0000.ResumeLayout(False)
        Me.Pnl_gm0000.PerformLayout()
        Me.Gpb_gm0009.ResumeLayout(False)
        Me.Pnl_gm0007.ResumeLayout(False)
        Me.Pnl_gm0007.PerformLayout()
        Me.Gpb_gm0006.ResumeLayout(False)
        Me.Gpb_gm0006.PerformLayout()
        Me.Pnl_gm0005.ResumeLayout(False)
        Me.Pnl_gm0005.PerformLayout()
        Me.Pnl_gm0001.ResumeLayout(False)
        Me.Pnl_gm0001.PerformLayout()
        Me.Tab_C000.ResumeLayout(False)
        Me.Tab_P004.ResumeLayout(False)
        CType(Me.Pic_gm0001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P002.ResumeLayout(False)
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.Tab_P003.ResumeLayout(False)
        Me.Tab_P003.PerformLayout()
        Me.GroupBox73.ResumeLayout(False)
        Me.GroupBox73.PerformLayout()
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.Gpb_gm0801.ResumeLayout(False)
        Me.Gpb_gm0811.ResumeLayout(False)
        Me.Gpb_gm0811.PerformLayout()
        Me.Panel192.ResumeLayout(False)
        Me.Panel192.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.Gpb_gm0813.ResumeLayout(False)
        Me.Gpb_gm0813.PerformLayout()
        Me.Tab_C010.ResumeLayout(False)
        Me.Tab_P100.ResumeLayout(False)
        Me.Tab_C009.ResumeLayout(False)
        Me.Tab_C005.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
