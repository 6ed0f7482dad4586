' Builds the main window. The constructor loads shared master data, reads two table files and
' deletes leftover work files from the startup directory. Set_Control then gathers the designer
' controls and the tab controls of the child forms into numbered arrays (Tab_gm, ToolBt, ToolBL,
' ToolSt, Pic_gm, RecentFile, Txt_gm000, Txt_gmBKS and others), so the rest of the program can
' reach them by index. FrmMain_Load switches to NORNELOR_PATH, reads account values from the
' registry, runs the protection check, opens a blank file and checks toolbar button 0. The twelve
' toolbar buttons act as one radio group: before a new tab is shown, the data of the tab in
' SelPtnB is read back and checked. Set_Control must run before any button event, because the
' handlers index these arrays.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Shapes
Imports VELRAVIA.ExtensionClass
Imports VELRAVIA.KnyMain
Imports VELRAVIA.Include.Edt
Imports VELRAVIA.Include_Hroks
Imports VELRAVIA.Include_KokanY

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''頭に"W"がないサブルーチン内容は下記の通り
    ''*変数初期化
    ''*コントロール表示処理
    ''*ファイルI/O
    ''*括弧内（）群を表示する関数
    ''*目地構成の図化
    ''*括弧内（）群の内容処理
    ''*入力データの整合性処理
    ''*計算関連処理

    Const SttTabNo As Integer = 0                           'SttTabNo--表示開始タブ番号

    Dim dmye As EventArgs = New EventArgs()
    Public AUTO_SW As Boolean = False

    ''' <summary>
    ''' InitializeComponent comes first so the designer controls exist. The brushes and master data
    ''' loaders run before Set_Control, which draws with Draw_Gmn and copies Include_NYaita.KNy and
    ''' KHS into Include.NORNELOR.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Draw_Dan.Set_Brush()
        Draw_Gmn.Set_Jbk_And_Dos_Brush()
        Include.NORNELOR.Init()
        Include.CDY.Init()
        Include_NYaita.Get_KoYaita_Data()
        Include_Hroks.Get_Hroks_Data()
        Include_TaiZai.Get_Taizai_Data()
        ReDim Include_KokanY.Ktg(1)
        ' These relative names are also read from the startup directory, before Load switches to
        ' NORNELOR_PATH. Ktg has two slots (0 and 1), so the ReDim above must come first.
        Include_KokanY.Read_KokanYit_Data("kky_s_jpn.kui", 0)
        Include_KokanY.Read_KokanYit_Data("kky_s_jfe.kui", 1)
        Set_Control()
        ' SelPtnB stays -1 until Set_Tool_Bt_Click first sets it. Because ChkNornelorData runs
        ' before that, the first toolbar check passes -1 to GetTabData and ChkTabData.
        Include.SelPtnB = -1
        ' Kill raises an error when no file matches, so Dir checks first. These wildcards are
        ' resolved in the startup directory, because ChDir to NORNELOR_PATH only runs later in
        ' FrmMain_Load.
        If Dir("*.csv", FileAttribute.Normal) <> "" Then
            Kill("*.csv")
        End If
        If Dir("*.pfm", FileAttribute.Normal) <> "" Then
            Kill("*.pfm")
        End If
        If Dir("*.pdt", FileAttribute.Normal) <> "" Then
            Kill("*.pdt")
        End If
        If Dir("*.pzk", FileAttribute.Normal) <> "" Then
            Kill("*.pzk")
        End If
        g_WebLicense = New AECLicense2.Class1()
        oSuperPro = New Superpro()
        ' The default browser executable is looked up once here and kept in
        ' BrowserExePath.browserPath for later use.
        BrowserExePath.browserPath = BrowserExePath.GetDefaultBrowserExePath()
    End Sub

    ''' <summary>
    ''' Sizes and places the form, then binds every tab control, toolbar button and menu item to a
    ''' shared index. Child forms are set up, and all tabs except tab 0 are left hidden and
    ''' disabled. Tab_gm(0) is made visible here, but its button is only checked in FrmMain_Load.
    ''' </summary>
    Private Sub Set_Control()

        Dim ii As Integer
        Dim SetPic_Size As New Size(960, 720)
        ' Pnt sits just below ToolStrip2. Every tab control is moved to this point in the loop
        ' below, so all tabs occupy the same area and only the visible one is seen.
        Pnt = New Point(1, ToolStrip2.Bottom)
        Size = SetPic_Size                                      'タイトルバーを含めたフォームサイズ
        ' Division yields a Double that is rounded into the Integer property. On a 1920x1080
        ' screen, Left = 960 - 400 = 560 and Top = 540 - 300 = 240.
        Left = Screen.GetBounds(Me).Width / 2 - 400
        Top = Screen.GetBounds(Me).Height / 2 - 300
        '*タイトル名------------------
        OS_Check.SW_OS = OS_Check.WindowsOS_Check()
        ' SttTabNo + 11 gives upper bound 11, so each array has 12 slots (0 to 11), one for each
        ' of Tool_Bt00 to Tool_Bt11.
        ReDim Tab_gm(SttTabNo + 11)                             '<---Tab_gm
        ReDim ToolBt(SttTabNo + 11)                             '<---ToolBt
        ReDim ToolBL(SttTabNo + 11)                             '<---ToolBL
        ReDim ToolSt(SttTabNo + 11)                             '<---ToolSt
        ' Moving these tab controls into Me.Controls makes them display inside the main window
        ' even though they are designed on other forms. FrmM_JbkSgn.Tab_C001 is not added here,
        ' and its button and menu item are hidden further down.
        Me.Controls.Add(My.Forms.FrmM_YitSgn.Tab_C002)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_TziSgn.Tab_C003)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_DosJkn.Tab_C004)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_NinDos.Tab_C005)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_FskSgn.Tab_C006)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_MskDat.Tab_C007)
        Me.Controls.Add(My.Forms.FrmM_CalJkn.Tab_C008)                   '一線状フォームに全面移動3
        Me.Controls.Add(My.Forms.FrmM_OthGyk.Tab_C011)                   '一線状フォームに全面移動3
        ' Each of these child forms receives the main form's status label, so its messages appear
        ' in one status bar.
        My.Forms.FrmM_YitSgn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_TziSgn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_DosJkn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_FskSgn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_CalJkn.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_OthGyk.ToolStripStatusLabel1 = ToolStripStatusLabel1
        My.Forms.FrmM_JbkSgn.ToolStripStatusLabel1 = ToolStripStatusLabel1

        '----------------------------------[ 矢板式岸壁 ]----------------------------------|
        ii = SttTabNo
        ' The slot number must equal the two-digit suffix of the button name.
        ' Tool_Bt_CheckedChanged parses that suffix to pick the slot: "Tool_Bt05" gives Mid from
        ' position 8 = "05", Val = 5, which selects Tab_gm(5) = FrmM_NinDos.Tab_C005.
        Tab_gm(ii) = Tab_C000 : ToolBt(ii) = Tool_Bt00 : ToolSt(ii) = MenuItem_Input000 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_JbkSgn.Tab_C001 : ToolBt(ii) = Tool_Bt01 : ToolSt(ii) = MenuItem_Input001 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_YitSgn.Tab_C002 : ToolBt(ii) = Tool_Bt02 : ToolSt(ii) = MenuItem_Input002 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_TziSgn.Tab_C003 : ToolBt(ii) = Tool_Bt03 : ToolSt(ii) = MenuItem_Input003 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_DosJkn.Tab_C004 : ToolBt(ii) = Tool_Bt04 : ToolSt(ii) = MenuItem_Input004 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_NinDos.Tab_C005 : ToolBt(ii) = Tool_Bt05 : ToolSt(ii) = MenuItem_Input005 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_FskSgn.Tab_C006 : ToolBt(ii) = Tool_Bt06 : ToolSt(ii) = MenuItem_Input006 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_MskDat.Tab_C007 : ToolBt(ii) = Tool_Bt07 : ToolSt(ii) = MenuItem_Input007 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_CalJkn.Tab_C008 : ToolBt(ii) = Tool_Bt08 : ToolSt(ii) = MenuItem_Input008 : ii += 1
        Tab_gm(ii) = Tab_C009 : ToolBt(ii) = Tool_Bt09 : ToolSt(ii) = MenuItem_Input009 : ii += 1
        Tab_gm(ii) = Tab_C010 : ToolBt(ii) = Tool_Bt10 : ToolSt(ii) = MenuItem_Input010 : ii += 1
        Tab_gm(ii) = My.Forms.FrmM_OthGyk.Tab_C011 : ToolBt(ii) = Tool_Bt11 : ToolSt(ii) = MenuItem_Input011 : ii += 1
        '----------------------------------[ ControlBox1---Tab_Control1 ]----------------------------------|
        Base_BackColor = Color.FromArgb(Tab_gm(0).TabPages(0).BackColor.A, Tab_gm(0).TabPages(0).BackColor.R,
                                        Tab_gm(0).TabPages(0).BackColor.G, Tab_gm(0).TabPages(0).BackColor.B)
        ' Buttons 01, 09 and 10 and their menu items are hidden, so the user cannot select them.
        ' Their tabs still stay in the arrays and go through the setup loop below.
        Tool_Bt01.Visible = False
        Tool_Bt09.Visible = False
        Tool_Bt10.Visible = False
        MenuItem_Input001.Visible = False
        MenuItem_Input009.Visible = False
        MenuItem_Input010.Visible = False

        ' Two picture boxes each get a Bitmap sized to their client area. Pic_bm keeps a Graphics
        ' object on that bitmap, so drawings made through Pic_bm persist in Pic_gm(ii).Image.
        ReDim Pic_gm(1)                                         '<---Pic_gm
        ReDim Pic_bm(1)                                         '<---Pic_bm
        Pic_gm(0) = Pic_gm0000
        Pic_gm(1) = Pic_gm0001

        For ii = 0 To Pic_gm.Length - 1
            Pic_gm(ii).Image = New Bitmap(Pic_gm(ii).ClientRectangle.Width, Pic_gm(ii).ClientRectangle.Height)  '<---Withイベントプロシジャ　負荷軽減のため cal 1207
            Pic_bm(ii) = Graphics.FromImage(Pic_gm(ii).Image)                                                   '<---Withイベントプロシジャ　負荷軽減のため cal 1207
        Next

        ' Five MRU menu items start hidden and blank. GetRecentFile in FrmMain_Load fills and
        ' shows them.
        ReDim RecentFile(4)                                     '最近使用したファイルの履歴 '最大5つ
        RecentFile(0) = MenuItem_RecentFile00
        RecentFile(1) = MenuItem_RecentFile01
        RecentFile(2) = MenuItem_RecentFile02
        RecentFile(3) = MenuItem_RecentFile03
        RecentFile(4) = MenuItem_RecentFile04
        For ii = 0 To RecentFile.Length - 1
            RecentFile(ii).Visible = False
            RecentFile(ii).Text = ""
        Next
        ' moFnt must exist before Set_Control_Khn, which assigns it to every text box in
        ' Txt_gm000, Txt_gmBKS and Txt_gmSAF.
        moFnt = New Font("ＭＳ ゴシック", 11)                       'フォント定義 20190109
        Open_NORNELOR_SW() '<---WDY表示（ON/OFF)データ読込20160201
        Set_Control_Khn()                                       '工種表示名
        My.Forms.FrmM_JbkSgn.Set_Control_Jbk()                           'デフォルト表示パターン差込 cal 1121
        My.Forms.FrmM_YitSgn.Set_Control_Yit()                           'デフォルト表示パターン差込 cal 1121
        My.Forms.FrmM_TziSgn.Set_Control_Tzi()                           'デフォルト表示パターン差込 cal 1121
        My.Forms.FrmM_FskSgn.Set_Control_Fsk()                           'デフォルト表示パターン差込 cal 1122
        My.Forms.FrmM_DosJkn.Set_Control_Dos()                           'デフォルト表示パターン差込 cal 1124
        ' Base_BackColor was copied from the first page of Tab_gm(0) before the loop further down
        ' repaints every tab page with Me.BackColor, so it still holds the page's designer color.
        My.Forms.FrmM_NinDos.Set_Control_NDs(Base_BackColor)             '１段控え杭データタブ
        My.Forms.FrmM_OthGyk.Set_Control_Gyk()                           'その他工種
        My.Forms.FrmM_MskDat.Set_Control_Msk()
        My.Forms.FrmM_CalJkn.Set_Control_Cal(OS_Check.SW_OS, Color.SkyBlue)           '検算(背景色スカイブルー) Os:20160420 cal_170706
        Set_Control_Gnk()                                       '現場設置費  cal_161007
        Bt_Help0000.Visible = True
        Bt_Help0001.Visible = True
        Bt_Help0002.Visible = True
        Bt_Help0003.Visible = True

        My.Forms.FrmM_JbkSgn.Bt_Help0100.Visible = True
        My.Forms.FrmM_YitSgn.Bt_Help0200.Visible = True
        My.Forms.FrmM_YitSgn.Bt_Help0201.Visible = True
        My.Forms.FrmM_YitSgn.Bt_Help0202.Visible = True
        My.Forms.FrmM_TziSgn.Bt_Help0300.Visible = True
        My.Forms.FrmM_TziSgn.Bt_Help0301.Visible = True
        My.Forms.FrmM_DosJkn.Bt_Help0400.Visible = True
        My.Forms.FrmM_DosJkn.Bt_Help0401.Visible = True
        My.Forms.FrmM_DosJkn.Bt_Help0402.Visible = True
        My.Forms.FrmM_CalJkn.Bt_Help0403.Visible = True
        My.Forms.FrmM_FskSgn.Bt_Help0600.Visible = True
        My.Forms.FrmM_FskSgn.Bt_Help0601.Visible = True
        My.Forms.FrmM_MskDat.Bt_Help0700.Visible = True
        My.Forms.FrmM_CalJkn.Bt_Help0800.Visible = True
        My.Forms.FrmM_CalJkn.Bt_Help0801.Visible = True
        My.Forms.FrmM_CalJkn.Bt_Help0802.Visible = True
        My.Forms.FrmM_OthGyk.Bt_Help1100.Visible = True
        ' The pattern table is sized for 100 entries before Copy fills it from Include_NYaita.KNy,
        ' which the constructor loaded before calling Set_Control.
        Include.NORNELOR.Nya.Init(100)                                       '２段張り控え矢板Pattern数
        Include.NORNELOR.Nya.Copy(Include_NYaita.KNy)                        '明示議案データ読込
        Include.NORNELOR.Hrs.Init()                                          '支承工他関連議案データ読込 下部工マスタ
        Include.NORNELOR.Hrs.Copy(KHS)                                       '支承工他関連議案データ読込 上部工マスタ

        ' Every tab starts hidden and disabled at Pnt with Tag 0. Set_Tool_Bt_Click later hides
        ' only tabs whose Tag is still 0. CheckOnClick lets a click toggle Checked and raise
        ' CheckedChanged. ToolBL(ii) = False marks no button as the active one.
        For ii = 0 To Tab_gm.Length - 1
            Tab_gm(ii).Location = Pnt                           '<---Withイベントプロシジャ　負荷軽減のため cal 1207
            Tab_gm(ii).Enabled = False                          '<---Withイベントプロシジャ　負荷軽減のため cal 1207
            Tab_gm(ii).Visible = False                          '<---Withイベントプロシジャ　負荷軽減のため cal 1207
            Tab_gm(ii).Anchor = AnchorStyles.Top Or
                                AnchorStyles.Bottom Or
                                AnchorStyles.Left Or
                                AnchorStyles.Right
            Tab_gm(ii).Tag = 0
            ToolBt(ii).CheckOnClick = True                      '<---Withイベントプロシジャ　負荷軽減のため cal 1207
            ToolBL(ii) = False

            ' Each page is given the form's own BackColor, with visual styles turned off so that
            ' color is used.
            For j As Integer = 0 To Tab_gm(ii).TabCount - 1
                '------透明タブ化2017/4/29 cal -----------------|
                Tab_gm(ii).TabPages(j).UseVisualStyleBackColor = False
                Tab_gm(ii).TabPages(j).BackColor = Me.BackColor
                '------透明タブ化2017/4/29 cal -----------------|
            Next
        Next
        Tab_gm(0).Enabled = True
        Tab_gm(0).Visible = True
        Hlp_Lst.Set_HelpName()                                  'ヘルプファイルIndex
        ' The program registered for index.html is looked up and stored in HlpEXE. The next call
        ' saves it together with NORNELOR_PATH.
        Hlp_Lst.HlpEXE = Hlp_Lst.FindExecutableFile("index.html")   'ヘルプ起動　index.html検索 cal 161210

        FILE_O_Calinfo.Save_HTML_EXEPATH_FILE(Hlp_Lst.HlpEXE, Include.NORNELOR_PATH)
    End Sub
    ''' <summary>
    ''' Draws into both picture boxes, then collects the cost-setting text boxes, radio buttons and
    ''' check boxes into arrays, gives them moFnt and disables or hides some of them.
    ''' </summary>
    Private Sub Set_Control_Khn()

        ' The same Opt_gm0009 state is passed for both pictures, and the last argument selects
        ' picture 0 or 1.
        Draw_Gmn.Draw_Khn(Pic_bm(0), Pic_gm(0), Opt_gm0009.Checked, 0)
        Draw_Gmn.Draw_Khn(Pic_bm(1), Pic_gm(1), Opt_gm0009.Checked, 1)
        ' Upper bounds 19, 12 and 2 give 20, 13 and 3 slots, matching the assignments below one
        ' for one.
        ReDim Txt_gm000(19)                                      '負荷軽減のため cal 1207
        ReDim Opt_gm000(12)      '負荷軽減のため cal 1207
        ReDim Chk_gm000(2)       '負荷軽減のため cal 1207
        Dim ii As Integer = 0
        ''Drag_To_Input ドラッグデータドロップ円滑化追加（フォントも利節している）cal_160317
        '''工費設定テキストボックス
        Txt_gm000(ii) = Txt_gm0000 : ii += 1
        Txt_gm000(ii) = Txt_gm0001 : ii += 1
        Txt_gm000(ii) = Txt_gm0002 : ii += 1
        Txt_gm000(ii) = Txt_gm0003 : ii += 1
        Txt_gm000(ii) = Txt_gm0004 : ii += 1
        Txt_gm000(ii) = Txt_gm0005 : ii += 1
        Txt_gm000(ii) = Txt_gm0006 : ii += 1
        Txt_gm000(ii) = Txt_gm0007 : ii += 1
        Txt_gm000(ii) = Txt_gm0008 : ii += 1
        Txt_gm000(ii) = Txt_gm0009 : ii += 1
        Txt_gm000(ii) = Txt_gm0010 : ii += 1
        Txt_gm000(ii) = Txt_gm0011 : ii += 1
        Txt_gm000(ii) = Txt_gm0012 : ii += 1
        Txt_gm000(ii) = Txt_gm0013 : ii += 1
        Txt_gm000(ii) = Txt_gm0014 : ii += 1
        Txt_gm000(ii) = Txt_gm0015 : ii += 1
        Txt_gm000(ii) = Txt_gm0016 : ii += 1
        Txt_gm000(ii) = Txt_gm0017 : ii += 1
        Txt_gm000(ii) = Txt_gm0018 : ii += 1
        Txt_gm000(ii) = Txt_gm0019 : ii += 1
        ii = 0
        ''Drag_To_Input ドラッグデータドロップ円滑化追加cal_160317
        '仕様選択ラジオボタン
        Opt_gm000(ii) = Opt_gm0000 : ii += 1
        Opt_gm000(ii) = Opt_gm0001 : ii += 1
        Opt_gm000(ii) = Opt_gm0002 : ii += 1
        Opt_gm000(ii) = Opt_gm0003 : ii += 1
        Opt_gm000(ii) = Opt_gm0004 : ii += 1
        Opt_gm000(ii) = Opt_gm0005 : ii += 1
        Opt_gm000(ii) = Opt_gm0006 : ii += 1
        Opt_gm000(ii) = Opt_gm0007 : ii += 1
        Opt_gm000(ii) = Opt_gm0008 : ii += 1
        Opt_gm000(ii) = Opt_gm0009 : ii += 1
        Opt_gm000(ii) = Opt_gm0010 : ii += 1
        Opt_gm000(ii) = Opt_gm0011 : ii += 1
        Opt_gm000(ii) = Opt_gm0012 : ii += 1
        ii = 0
        ''Drag_To_Input ドラッグデータドロップ円滑化追加cal_160317
        '''単位チェックボックス
        Chk_gm000(ii) = Chk_gm0000 : ii += 1
        Chk_gm000(ii) = Chk_gm0001 : ii += 1
        Chk_gm000(ii) = Chk_gm0002 : ii += 1

        '以下ドラッグデータドロップ円滑化追加cal_160317
        For ii = 0 To Txt_gm000.Length - 1                       'フォント定義
            Txt_gm000(ii).Font = moFnt                           'フォント定義
        Next

        ' Opt_gmBKS and Opt_gmSAF each hold two radio buttons at the same indexes 0 and 1.
        ReDim Opt_gmBKS(1)
        ReDim Opt_gmSAF(1)
        ii = 0
        '工費設定天端ラジオボタン
        Opt_gmBKS(ii) = Opt_BKS000 : Opt_gmSAF(ii) = Opt_SAF000 : ii += 1
        Opt_gmBKS(ii) = Opt_BKS001 : Opt_gmSAF(ii) = Opt_SAF001

        ' Upper bound 50 gives 51 slots, Txt_BKS000 to Txt_BKS050. The last assignment has no ii
        ' += 1 because the array is full.
        ReDim Txt_gmBKS(50)                                      '負荷軽減のため cal 1207
        ii = 0
        '======================[ G00 コントロールアレイ初期設定 ]======================|
        '施工内訳工費書　天端工
        Txt_gmBKS(ii) = Txt_BKS000 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS001 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS002 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS003 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS004 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS005 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS006 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS007 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS008 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS009 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS010 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS011 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS012 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS013 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS014 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS015 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS016 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS017 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS018 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS019 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS020 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS021 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS022 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS023 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS024 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS025 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS026 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS027 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS028 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS029 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS030 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS031 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS032 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS033 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS034 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS035 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS036 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS037 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS038 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS039 : ii += 1 '原地形 cal_160419
        Txt_gmBKS(ii) = Txt_BKS040 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS041 : ii += 1 'H.W.L cal_160419
        Txt_gmBKS(ii) = Txt_BKS042 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS043 : ii += 1 'L.W.L cal_160419
        Txt_gmBKS(ii) = Txt_BKS044 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS045 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS046 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS047 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS048 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS049 : ii += 1
        Txt_gmBKS(ii) = Txt_BKS050

        ' Upper bound 11 gives 12 slots, Txt_SAF000 to Txt_SAF011.
        ReDim Txt_gmSAF(11)                                      '負荷軽減のため cal 1207
        ii = 0
        '施工内訳工費書　法覆工
        Txt_gmSAF(ii) = Txt_SAF000 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF001 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF002 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF003 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF004 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF005 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF006 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF007 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF008 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF009 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF010 : ii += 1
        Txt_gmSAF(ii) = Txt_SAF011 : ii += 1


        For ii = 0 To Txt_gmBKS.Length - 1                       'フォント定義
            Txt_gmBKS(ii).Font = moFnt                           'フォント定義
        Next
        For ii = 0 To Txt_gmSAF.Length - 1                       'フォント定義
            Txt_gmSAF(ii).Font = moFnt                           'フォント定義
        Next
        ' ii is a base offset added to each index below, so the disabled slot is ii plus the
        ' constant. With ii = 0, slot 9 is Txt_BKS009. With ii = 1, ii + 9 = 10 is Txt_BKS010 and
        ' ii + 45 = 46 is Txt_BKS046. With ii = 2, the slots are 2 and 5.
        ii = 0
        '-------------施工内訳書・施工前 ----------|
        Txt_gmBKS(ii + 9).Enabled = False   't009について
        Txt_gmBKS(ii + 11).Enabled = False  't011について
        Txt_gmBKS(ii + 21).Enabled = False  't021について
        Txt_gmBKS(ii + 23).Enabled = False  't023について
        Txt_gmBKS(ii + 33).Enabled = False  't033について
        Txt_gmBKS(ii + 35).Enabled = False  't035について
        Txt_gmBKS(ii + 39).Enabled = False  '*3 't039について
        Txt_gmBKS(ii + 41).Enabled = False  '*3 't041について
        '-------------施工内訳書・施工後 ----------|
        ii = 1
        Txt_gmBKS(ii + 9).Enabled = False   '*4 't109について
        Txt_gmBKS(ii + 11).Enabled = False  '*4 't111について
        Txt_gmBKS(ii + 15).Enabled = False  'T115について  cal_150825
        Txt_gmBKS(ii + 17).Enabled = False  'T117について  cal_150825
        Txt_gmBKS(ii + 21).Enabled = False  't121について
        Txt_gmBKS(ii + 23).Enabled = False  't123について
        Txt_gmBKS(ii + 27).Enabled = False  't127について
        Txt_gmBKS(ii + 29).Enabled = False  't129について
        Txt_gmBKS(ii + 33).Enabled = False  't133について
        Txt_gmBKS(ii + 35).Enabled = False  't135について
        Txt_gmBKS(ii + 45).Enabled = False  '*走り杭のため 't145について  cal_150825
        Txt_gmBKS(ii + 47).Enabled = False  '*走り杭のため 't147について  cal_150825
        '-------------施工内訳書・法覆工 (SAF)※Exel転写時は移動要 ----------|
        ii = 2
        Txt_gmBKS(ii + 0).Enabled = False  't200について
        Txt_gmBKS(ii + 3).Enabled = False  't203について

        ' Txt_BKS040, Txt_BKS042 and Txt_BKS044 are hidden but still sit in Txt_gmBKS at slots 40,
        ' 42 and 44 and still received moFnt above.
        Label714.Visible = False
        Label715.Visible = False
        Txt_BKS040.Visible = False
        Txt_BKS042.Visible = False
        Txt_BKS044.Visible = False

        ' The group box stays visible for any Ds_Knin_sw value other than 0.
        If Ds_Knin_sw = 0 Then          '添付書類セレクト１段控え矢板杭データフォーム画面表示cal_160401
            Gpb_gm0015.Visible = False
        End If
    End Sub
    Private Sub Set_Control_Gnk()

    End Sub
    ''' <summary>
    ''' Resets the calculated and changed flags, moves to the data directory, loads registry values
    ''' and runs the check, then opens a new untitled file and activates tab 0.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        Dim Sp_name As String = ""
        FState.CAL = 0                                          '計算済みは連番号を代入する
        FState.Dirty = 0
        Dirty_state = 0

        ' After ChDrive and ChDir, relative file names resolve under NORNELOR_PATH, unlike the
        ' names the constructor used.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        Custom_DragEvent.AddHandlerToDragEvent(Me)

        'アカウント情報レジストリから読み込み
        g_UserName = GetRegValue("Software\AEC Applications\AECLicense2", "NAME")
        ' These registry values are stored in globals before Chk_Protect_Attest runs. PDC is read
        ' with GetRegWORD, and the others are read as strings.
        g_UserID = GetRegValue("Software\AEC Applications\AECLicense2\W2Y_KX", "UID")      '製品ライセンスIDの読込（元:GetRegWORD)
        g_PDC = GetRegWORD("Software\AEC Applications\AECLicense2\W2Y_KX", "PDC")
        g_UserPass = GetRegValue("Software\AEC Applications\AECLicense2\W2Y_KX", "PKEY")
        g_UserPcno = GetRegValue("Software\AEC Applications\AECLicense2", "PCNO")

        '認証チェック
        Chk_Protect_Attest(Me)

        ' Not flips the designer value, so MaximizeBox ends False only if the designer left it
        ' True.
        MaximizeBox = Not MaximizeBox                               '最大ボタン削除 cal_160223

        ' frmMainName is the title prefix. nornelor_newName adds "無題" as the title used for a file
        ' that has no name yet.
        frmMainName = "二重矢板式係船岸 Ver" & SYSTEM_VER & " - "
        nornelor_newName = frmMainName & "無題"
        MenuItem_NewVer.Checked = g_VerCheckFlag
        ' GetRecentFile runs both before and after File_Open_New, so the MRU items end up matching
        ' the state left after the new file is opened.
        GetRecentFile()

        File_Open_New()
        My.Forms.FrmM_TziSgn.Set_Lst_Tzi()
        GetRecentFile()                                         'MRU生成
        ' GetFilePath runs only when the second MRU slot holds a name. An empty slot leaves
        ' NORNELOR_FPath as it was.
        If RecentFile(1).Text <> "" Then
            GetFilePath(RecentFile(1).Text, NORNELOR_FPath, Sp_name)
        End If
        ' Setting Checked raises CheckedChanged, which runs ChkNornelorData and Set_Tool_Bt_Click(0).
        ' This shows tab 0 and sets SelPtnB to 0, after the file and lists above are loaded.
        ToolBt(0).Checked = True
    End Sub

    ''' <summary>
    ''' One handler serves the twelve buttons. When a button is unchecked, nothing happens, because
    ''' only the Checked = True branch does work. When a button is checked, the tab in SelPtnB,
    ''' which is the tab being left, is read back and checked before the switch.
    ''' </summary>
    Private Sub Tool_Bt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tool_Bt00.CheckedChanged, Tool_Bt11.CheckedChanged, Tool_Bt01.CheckedChanged, Tool_Bt02.CheckedChanged, Tool_Bt03.CheckedChanged, Tool_Bt06.CheckedChanged, Tool_Bt04.CheckedChanged, Tool_Bt05.CheckedChanged, Tool_Bt08.CheckedChanged, Tool_Bt09.CheckedChanged, Tool_Bt10.CheckedChanged, Tool_Bt07.CheckedChanged

        Dim Sw_name As ToolStripButton  'ToolStripButton型のオブジェクト
        Sw_name = DirectCast(sender, ToolStripButton)
        ' sender.name is a late-bound call on Object. Mid from position 8 takes the two digits
        ' after "Tool_Bt", so a renamed button would map to the wrong slot.
        Dim nnn As Integer = Val(Mid(sender.name, 8))
        ToolStripStatusLabel1.Text = ""             'cal 1202

        If Sw_name.Checked = True Then
            ChkNornelorData()

            ' When the slot was parsed correctly, ToolBt(nnn) is the sender itself, so this test
            ' holds whenever the outer branch runs.
            If ToolBt(nnn).Checked Or ToolBL(nnn) = True Then
                Set_Tool_Bt_Click(nnn)
            End If
        End If

    End Sub
    ''' <summary>
    ''' ToolBL(Index) marks the button whose tab is shown. The first branch switches tabs when a
    ''' button becomes checked but is not yet active. The second branch handles a click on the
    ''' active button: CheckOnClick has just unchecked it, so it is checked again to keep one button
    ''' pressed.
    ''' </summary>
    Private Sub Set_Tool_Bt_Click(ByVal Index As Integer)
        File_Moshiki_Flg = False
        ' Given Checked = True, the second test holds only when ToolBL(Index) is False, that is,
        ' when the button is not already active.
        If (ToolBt(Index).Checked = True) And (ToolBt(Index).Checked = Not ToolBL(Index)) Then '' IS True
            ToolBL(Index) = True

            Dim ii As Integer
            For ii = 0 To Tab_gm.Length - 1
                If Tab_gm(ii).Tag = 0 Then
                    Tab_gm(ii).Enabled = False
                    Tab_gm(ii).Visible = False
                End If
                ' Unchecking each other button raises CheckedChanged with Checked False, which
                ' does nothing, so no nested switch starts.
                If Index <> ii Then
                    ToolBL(ii) = False
                    ToolBt(ii).Checked = False
                End If
            Next
            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            ' SetTabData fills the newly shown tab. ChkNornelorData later reads it back through
            ' GetTabData with the same index.
            SetTabData(Index)
            Tab_gm(Index).Focus()
            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            ' SelPtnB is set last, so the next ChkNornelorData reads back and checks the tab now being
            ' shown.
            SelPtnB = Index
        ElseIf (ToolBt(Index).Checked = False) And (ToolBL(Index) = True) Then
            ' Re-checking raises CheckedChanged again. In that nested call, ChkNornelorData runs,
            ' and here Checked is True and ToolBL is True, so neither branch fires and the switch
            ' stops.
            ToolBt(Index).Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Public, so other code can also read back and check the tab selected in SelPtnB. GetTabData
    ''' must run before ChkTabData, because the check works on the data just read from the controls.
    ''' </summary>
    Public Sub ChkNornelorData()
        GetTabData(SelPtnB)
        ChkTabData(SelPtnB)
    End Sub


#Region " コントロールアレイ"


#End Region
End Class
