' Loads and saves the design data held in NORNELOR, and keeps the window caption, the working
' folder and the recent-file list in step with it. A .dmz document is a packed folder.
' File_SaveData writes three data files into NORNELOR_CPATH and packs them. File_Open_SetFMenu
' unpacks a .dmz and reads the three files back, or reads a .wdm file directly together with side
' files beside it. The main text file is fixed-width with 11-character fields: SaveFileAs writes
' it, and OpenFileAs reads it and uses the version number on its first line to handle older
' layouts. Shared state includes FState.Dirty, ZIP_SW, NORNELOR_FPath, NORNELOR_FTITL,
' NORNELOR_TKTL and the caption, and the recent-file list is kept through GetSetting and
' SaveSetting under ThisApp and ThisKey.
Imports System.IO
Imports AS_MSGBOX
Imports VELRAVIA.Include

Module FILE_IO
    '-------------------------------------------------------------------------------
    '   最近使用したファイル の設定
    '-------------------------------------------------------------------------------
    Public RecentFile() As System.Windows.Forms.ToolStripMenuItem ' 最近使ったファイルのメニュー
    '-------------------------------------------------------------------------------
    '   フォームの状態保存定数
    '-------------------------------------------------------------------------------
    Public FState As FormState

    ''' <summary>
    ''' FState is the shared instance of this structure; in this module only its Dirty field is read
    ''' or written.
    ''' </summary>
    Public Structure FormState
        Dim CAL As Integer
        ''' <summary>
        ''' SaveCheck treats -1 as unsaved changes. In this module it is only ever cleared to 0: by
        ''' OpenFileAs after a complete read, and by SaveFileAs when called with sw = 0.
        ''' </summary>
        Dim Dirty As Integer
    End Structure

    Public Dirty_state As Integer      ' データ保存　-1:データは更新されている

    '-------------------------------------------------------------------------------
    '   レジストリキーの定数設定
    '-------------------------------------------------------------------------------
    Public Const ThisApp As String = "W2Y_KX"          ' アプリケーション名に変更
    Public Const ThisApp_Web As String = "W2Y_KX"      ' アプリケーション名に変更
    ''' <summary>
    ''' Registry section under ThisApp that holds the keys RecentFile1, RecentFile2 and so on.
    ''' WriteRecentFile writes these keys, and GetRecentFile reads them all back with GetAllSettings
    ''' to fill the menu.
    ''' </summary>
    Public Const ThisKey As String = "Recent Files"
    Public CAL_SYS_VER As Integer           ' 計算ソフト・システムバージョン
    ''' <summary>
    ''' Set from the first line of every file OpenFileAs reads, including the NewFile.ndy template.
    ''' It is compared against 10000, 12000, 13000, 13001, 13002, 15000, 15006 and 16000 to decide
    ''' which lines to expect, and it keeps the version of the last file read.
    ''' </summary>
    Public CHK_SYS_VER As Integer           ' 現在開いているファイルの　システムバージョン

    '-------------------------------------------------------------------------------
    '   テキストファイル 1行出力
    '-------------------------------------------------------------------------------
    '--- TEXT FILE F_WriteLine ---
    Public Sub F_WriteLine(Sr As System.IO.StreamWriter, wk As String, ByRef p As Integer)
        ' Every line SaveFileAs writes goes through here, so the caller's counter p grows by
        ' exactly one per written line.
        Sr.WriteLine(wk)
        p += 1
    End Sub

    '-------------------------------------------------------------------------------
    '   名前を付けて保存
    '-------------------------------------------------------------------------------
    Public Function File_SaveAs()
        ' Returns True when the data was written, and False when the user cancelled the dialog or
        ' the overwrite question, or when a data file could not be written. The function has no
        ' declared type, so the result is an Object. File_Save turns it into an Integer, with True
        ' becoming -1 and False 0.
        Dim StrFileName As String
        ' chkans starts at 0 and drives the loop below: 0 means ask for a file name again, and 1
        ' means the target name is settled.
        Dim chkans As Integer
        Dim PathFileName As String
        '
        If FrmMain.Text = nornelor_newName Then
            ' A document that was never saved is offered in the dialog as Untitled.dmz.
            StrFileName = "Untitled.dmz"
        Else
            ' Otherwise the current title is the caption with the frmMainName prefix removed. For
            ' example, a caption of frmMainName & "Pier1" gives Pier1.
            StrFileName = Right$(FrmMain.Text, Len(FrmMain.Text) - Len(frmMainName))
        End If

        '保存及び保存キャンセル確認
        Do While chkans = 0
            ' GetFileName shows the save dialog starting in NORNELOR_FPath. It returns the chosen
            ' full path, or an empty string when the user cancels, and the empty string ends the
            ' function here with False.
            PathFileName = GetFileName(StrFileName)
            '
            If PathFileName = "" Then
                File_SaveAs = False
                Exit Function
            End If

            '既存のファイルが存在しているとき上書き確認
            If Dir$(PathFileName) <> "" Then
                ' Dir$ returns a non-empty name only when the file exists, so only existing
                ' targets are questioned. The message shows the chosen path with its last four
                ' characters, the .dmz extension, removed.
                chkans = AS_MSG("既存の［" & Left(FrmMain.SaveFileDialog1.FileName, Len(FrmMain.SaveFileDialog1.FileName) - 4) & "］に上書きしますか？", vbYesNoCancel + vbExclamation, "CHECK", Nothing)

                ' 6 and 7 are the MsgBoxResult values for Yes and No. Yes settles the name. No
                ' puts the chosen path, without its extension, back as the dialog's starting name
                ' and loops to ask again. Cancel or any other answer leaves without saving.
                If chkans = 6 Then
                    chkans = 1
                ElseIf chkans = 7 Then
                    StrFileName = Left(FrmMain.SaveFileDialog1.FileName, Len(FrmMain.SaveFileDialog1.FileName) - 4)
                    chkans = 0
                Else
                    File_SaveAs = False
                    Exit Function
                End If
            Else
                ' A target that does not exist yet needs no question, so the loop ends.
                chkans = 1
            End If
        Loop
        '
        If PathFileName <> "" Then
            ' FSW = 1 because PathFileName is already a full path, and sw = 1 so the recent-file
            ' list gains the new name. Any nonzero result means a data file could not be written,
            ' and the function reports False.
            If File_SaveData(PathFileName, 1, 1) <> 0 Then File_SaveAs = False : Exit Function
        Else
            File_SaveAs = False
            Exit Function
        End If
        File_SaveAs = True
    End Function
    '-------------------------------------------------------------------------------
    '   上書き保存
    '-------------------------------------------------------------------------------
    Public Function File_Save() As Integer
        Dim StrFileName As String
        Dim sw As Integer
        '
        If FrmMain.Text = nornelor_newName Then
            ' A caption equal to nornelor_newName marks a document that was never saved, so the
            ' user must pick a name through the dialog first.
            File_Save = File_SaveAs()
        Else
            ' Only the title is recovered here, without folder or extension. File_SaveData
            ' rebuilds the full path from NORNELOR_FPath because FSW is 0.
            StrFileName = Right$(FrmMain.Text, Len(FrmMain.Text) - Len(frmMainName))
            ' Passing 0 as FSW makes File_SaveData build NORNELOR_FPath & title & ".dmz". A
            ' document opened from C:\Data\Pier1.wdm is therefore saved as C:\Data\Pier1.dmz, and
            ' not back into the .wdm file.
            sw = 0
            If StrFileName <> "" Then
                ' ZIP_SW becomes File_SaveData's sw, so the recent-file list is updated only while
                ' ZIP_SW is nonzero, which is after opening a .wdm file or starting a new
                ' document. A failed write returns 0 and leaves ZIP_SW unchanged, so the next save
                ' tries the list update again.
                If File_SaveData(StrFileName, sw, ZIP_SW) <> 0 Then Return 0
                ' Cleared after the first successful save, so later plain saves of the same
                ' document leave the recent-file list alone.
                ZIP_SW = 0
                File_Save = -1
            Else
                ' An empty title, as when the caption is just frmMainName, counts as not saved.
                File_Save = 0
            End If
        End If
    End Function
    '-------------------------------------------------------------------------------
    '   ファイル・フォーマット・ファイル保存　NORNELOR_FPath,NORNELOR_FTITL,NORNELOR_TKTLを
    '                                                                   更新する
    '-------------------------------------------------------------------------------
    Public Function File_SaveData(StrFileName As String, ByVal FSW As Integer, ByVal sw As Integer) As Integer
        ' Writes the three data files into the working folder NORNELOR_CPATH, packs that folder into
        ' StrFileName, then updates the names and the caption. FSW = 0 means StrFileName is a bare
        ' title to be joined with NORNELOR_FPath and .dmz; any other value means a full path. A nonzero
        ' sw updates the recent-file list. Here, sw = 0 makes SaveFileAs clear the dirty flag.
        ' Returns -1, and packs nothing, when a data file could not be written; else 0.
        If SaveFileAs(NORNELOR_CPATH & "WDM_Data.txt", 0) <> 0 Then Return -1                 ' 共通部　データ出力
        ' The working-folder files are written in this order. If a later one fails, the earlier
        ' ones have already been rewritten in NORNELOR_CPATH, while the packed document on disk is
        ' left as it was.
        If Save_Add_KoYit_Data(NORNELOR_CPATH & "ApYkData.KYT") <> 0 Then Return -1           ' 任意矢板データ出力
        If Save_Add_Hroks_Data(NORNELOR_CPATH & "ApHsData.hos") <> 0 Then Return -1           ' 腹起しデータ出力
        ' Must come before GetFilePath below, which replaces NORNELOR_FPath. For example, title Pier1
        ' with NORNELOR_FPath C:\Data\ gives C:\Data\Pier1.dmz.
        If FSW = 0 Then StrFileName = NORNELOR_FPath & StrFileName & ".dmz"
        '
        Call File_to_Zip(NORNELOR_PATH, NORNELOR_CPATH, StrFileName)
        ' sw is tested as a Boolean, so any nonzero value, 1 or -1, records the full path. That is
        ' the same form File_Open_SetFMenu stores.
        If sw Then Call UpdateFileMenu(StrFileName)
        '
        Call GetFilePath(StrFileName, NORNELOR_FPath, NORNELOR_FTITL)             ' パス及びファイル名取得　保存用
        ' Drops the last four characters, so Pier1.dmz becomes Pier1; this assumes a dot and a
        ' three-letter extension. The same title names the .ifmd file written beside the document
        ' just below.
        NORNELOR_TKTL = Left$(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4)
        '
        FrmMain.Text = frmMainName & NORNELOR_TKTL
        '
        Call Set_Write_XML(NORNELOR_FPath & NORNELOR_TKTL & ".ifmd")
        Return 0
    End Function
    '-------------------------------------------------------------------------------
    '   データー更新チェック
    '-------------------------------------------------------------------------------
    Public Function SaveCheck()
        ' The question is asked only when FState.Dirty is -1. The result is 0 when nothing needs
        ' saving or the save succeeded, 1 when the user chose No or the save did not complete, and
        ' 2 on Cancel. Callers stop on 2 and carry on for 0 and 1.
        If FState.Dirty = -1 Then
            Select Case AS_MSG("データは更新されています。保存しますか？", vbYesNoCancel + vbExclamation, "保存確認", Nothing)
                Case 6
                    ' File_Save returns 0 when the save dialog was cancelled or a write failed.
                    ' That is reported as 1, so the caller goes ahead as if No had been chosen.
                    If File_Save() = 0 Then
                        Return (1)
                    Else
                        Return (0)
                    End If
                Case 7
                    Return (1)
                Case Else
                    ' Cancel, closing the box, or any other answer.
                    Return (2)
            End Select
        End If
        Return (0)
    End Function
    '-------------------------------------------------------------------------------
    '   ファイルを開く
    '-------------------------------------------------------------------------------
    Public Function File_Open(ByVal SW As Integer, ByVal FileName As String)
        Dim StrOpenFileName As String

        '
        If SP_MODE <> -1 Then
            ' With SP_MODE = -1 the unsaved-changes question is skipped altogether. Otherwise a
            ' Cancel there (2) stops the open with -1 before any state changes.
            If SaveCheck() = 2 Then Return -1
        End If
        '
        StrOpenFileName = ""
        ' SW = 0 asks the user for a file. Any other value opens FileName exactly as given.
        If SW = 0 Then
            With FrmMain.OpenFileDialog1
                .FileName = ""
                ' Both extensions are offered. The last three characters of the chosen name later
                ' decide how File_Open_SetFMenu reads the file.
                .Filter = "二重矢板式係船岸(*.dmz)|*.dmz|二重矢板式係船岸(*.wdm)|*.wdm"
                .InitialDirectory = NORNELOR_FPath
                '
                If FrmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                    StrOpenFileName = FrmMain.OpenFileDialog1.FileName
                    '
                Else
                    StrOpenFileName = ""
                    ' Cancelling the dialog returns -1 and leaves the current document loaded and
                    ' unchanged.
                    Return -1
                End If
            End With
        Else
            StrOpenFileName = FileName
        End If

        ' ファイル・オープン　モジュール
        Return File_Open_SetFMenu(StrOpenFileName)
        '
    End Function
    '-------------------------------------------------------------------------------
    '   ファイルを開く　チェック
    '-------------------------------------------------------------------------------
    Public Function File_Open_Check(StrOpenFileName As String)
        'StrOpenFileName = "" なら　何もしない
        Dim sw As Integer
        sw = 0
        '
        If StrConv(Right$(StrOpenFileName, 3), vbLowerCase) = "dmz" Then sw = 1
        If StrConv(Right$(StrOpenFileName, 3), vbLowerCase) = "wdm" Then sw = 1
        If sw = 0 Then
            Return -1
        Else
            Return (0)
        End If
    End Function
    '-------------------------------------------------------------------------------
    '   ファイルを開く　モジュール
    '-------------------------------------------------------------------------------
    Public Function File_Open_SetFMenu(StrOpenFileName As String)
        '
        SelPtnB = -1
        'ファイル名のセット
        Call GetFilePath(StrOpenFileName, NORNELOR_FPath, NORNELOR_FTITL)
        ' Loads StrOpenFileName into NORNELOR and always returns 0, even when OpenFileAs met an error.
        ' NORNELOR_TKTL is the title minus its 4-character extension. It is used for the caption and to
        ' find the side files of a .wdm file.
        NORNELOR_TKTL = Left$(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4)
        'データSET
        Call NORNELOR.Init() 'WDYを初期化
        Call CDY.Init() 'CDYを初期化
        ' The pile and wale sets are prepared with Init and with Copy using KNy and KHS before the
        ' file is read. Nya is sized with 100 entries. OpenFileAs relies on the Hrs.count that
        ' results from this step.
        Call NORNELOR.Nya.Init(100) '任意矢板データを初期化（個数：100）
        Call NORNELOR.Nya.Copy(KNy)
        Call NORNELOR.Hrs.Init() '腹起こしデータを初期化
        Call NORNELOR.Hrs.Copy(KHS)
        '
        'ファイルオープン
        If StrConv(Right$(StrOpenFileName, 3), vbLowerCase) = "dmz" Then
            '
            Call DeleteFolder(NORNELOR_CPATH)
            ' The working folder is cleared before unpacking, and the three fixed file names below
            ' are then read from it.
            Call Zip_to_File(NORNELOR_PATH, NORNELOR_CPATH, StrOpenFileName)
            Call OpenFileAs(NORNELOR_CPATH & "WDM_Data.txt")                     ' 共通データー 入力
            Call Read_Add_KoYit_Data(NORNELOR_CPATH & "ApYkData.KYT", NORNELOR.Nya)   ' 任意矢板データー 入力
            Call Read_Add_Hroks_Data(NORNELOR_CPATH & "ApHsData.hos", NORNELOR.Hrs)   ' 腹起しデーター 入力
            ' ZIP_SW = 0 marks a document that came from a .dmz, so a later plain save does not
            ' touch the recent-file list again.
            ZIP_SW = 0
            '
        Else
            ' Any name not ending in dmz is read directly, and its side files share its folder and
            ' title. For example, C:\Data\Pier1.wdm brings in C:\Data\Pier1.NKY and
            ' C:\Data\Pier1.hos.
            Call OpenFileAs(StrOpenFileName)   ' システムファイル入力
            Call Read_Add_KoYit_Data(NORNELOR_FPath & NORNELOR_TKTL & ".NKY", NORNELOR.Nya)
            Call Read_Add_Hroks_Data(NORNELOR_FPath & NORNELOR_TKTL & ".hos", NORNELOR.Hrs)
            ' ZIP_SW = 1 makes the first File_Save add the resulting .dmz to the recent-file list.
            ZIP_SW = 1
            '
        End If

        ' The caption built here is what File_Save later strips back to the title, so the prefix
        ' must stay frmMainName.
        FrmMain.Text = frmMainName + NORNELOR_TKTL
        ' CDY is refreshed from NORNELOR after loading, the same step SaveFileAs takes after
        ' writing.
        Call CDY.Copy(NORNELOR)
        ' The full path moves to the top of the recent-file list, or is added there.
        Call UpdateFileMenu(StrOpenFileName)

        Return (0)
    End Function
    '
    '-------------------------------------------------------------------------------
    '   新規ファイル
    '-------------------------------------------------------------------------------
    Public Function File_Open_New()
        '

        File_Open_New = 0
        ' The current drive and folder are set to NORNELOR_PATH first. Returns 2 when the user
        ' cancelled at the save question, and nothing changes. Otherwise returns SaveCheck's 0 or
        ' 1, or 0 when SP_MODE is -1.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        If SP_MODE <> -1 Then
            File_Open_New = SaveCheck()
            If File_Open_New = 2 Then
                Exit Function
            End If
        End If

        '   無題　を作成する
        SelPtnB = -1
        ' The new document is built in order: NORNELOR and CDY are cleared, the pile and wale sets
        ' are prepared, the NewFile.ndy template in NORNELOR_PATH is read with OpenFileAs, and the
        ' sets are prepared again afterwards.
        Call NORNELOR.Init() 'WDYを初期化
        Call CDY.Init() 'CDYを初期化
        ' NORNELOR_FTITL only gets a placeholder name. The caption set below is what marks the
        ' document as untitled.
        NORNELOR_FTITL = "無題.nornelor"
        Call NORNELOR.Nya.Init(100) '任意矢板データを初期化（個数：100）
        Call NORNELOR.Nya.Copy(KNy)
        Call NORNELOR.Hrs.Init() '腹起こしデータを初期化
        Call NORNELOR.Hrs.Copy(KHS)
        '新規ファイル　読み込み
        Call OpenFileAs(NORNELOR_PATH & "\NewFile.ndy")
        '
        Call NORNELOR.Nya.Init(100)
        ' After the template read, Nya and Hrs are initialised and copied again, so the new
        ' document starts from the same sets as before the read.
        Call NORNELOR.Nya.Copy(KNy)
        Call NORNELOR.Hrs.Init() '腹起こしデータを初期化
        Call NORNELOR.Hrs.Copy(KHS)
        Call CDY.Copy(NORNELOR)
        ' File_Save and File_SaveAs recognise a never-saved document by a caption equal to
        ' nornelor_newName.
        FrmMain.Text = nornelor_newName '無題
        ' Stored without a trailing separator. It serves as the save dialog's starting folder,
        ' because an untitled caption sends every save through File_SaveAs.
        NORNELOR_FPath = NORNELOR_PATH & "\DATA" ' パス名更新
        ' ZIP_SW = 1 so that the first save adds the chosen file to the recent-file list.
        ZIP_SW = 1
        '
    End Function
    '-------------------------------------------------------------------------------
    '   Open MDM OPEN
    '-------------------------------------------------------------------------------
    Public Function OpenFileAs(ByVal OpenFileName As String)
        ' Reads the fixed-width text layout written by SaveFileAs into NORNELOR. Numeric fields are 11
        ' characters wide, taken with Mid at columns 1, 12, 23 and so on, and converted with Val,
        ' which gives 0 for a blank field. Lines starting with $ are headers that are read and
        ' discarded. Any exception is caught and shown in a message: fields read so far stay set,
        ' Dirty is left as it was, and the result is still 0.
        Dim i, j, k, m, n As Integer
        Dim s_wk As String
        Dim i_wk As Integer
        '
        Dim Sr As System.IO.StreamReader
        Try
            ' Read as Shift-JIS, the encoding SaveFileAs writes. A missing or locked file throws
            ' here and goes straight to the Catch below.
            Sr = New System.IO.StreamReader(OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Using (Sr)
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 計算ソフトのシステムバージョン
                s_wk = Sr.ReadLine()
                ' The version line decides which optional lines follow. Val takes the leading
                ' number, so a blank line gives 0 and selects the oldest branches everywhere
                ' below.
                CHK_SYS_VER = Val(s_wk)
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 構造名称
                s_wk = Sr.ReadLine()
                ' The structure name is the whole line, not an 11-character field, so it may be
                ' longer and may contain spaces.
                NORNELOR.khn.gname = s_wk

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 1 基準　sw_kjn,sw_BKS,sw_jbk
                s_wk = Sr.ReadLine()
                ' Several fields on one line sit at columns 1, 12 and 23. Each field is 11
                ' characters wide, the width SaveFileAs passes to ValToStr.
                NORNELOR.khn.sw_kjn = Val(Mid(s_wk, 1, 11))
                NORNELOR.khn.sw_BKS = Val(Mid(s_wk, 12, 11))
                NORNELOR.khn.sw_jbk = Val(Mid(s_wk, 23, 11))


                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 2 地震時・津波時荷重載荷方法・sw_Twd  種別掲載 2010/6/11
                s_wk = Sr.ReadLine()
                NORNELOR.khn.sw_Twd = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 3 タイ材取付位置
                s_wk = Sr.ReadLine()
                NORNELOR.khn.ti_tnb = Val(Mid(s_wk, 1, 11))
                '''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 3   v13:002
                If CHK_SYS_VER > 13002 Then
                    ' Only files above 13002 have a separate line for the pile top and its switch.
                    ' For older files the pile top copies ti_tnb, the switch is 0, and no line is
                    ' read.
                    s_wk = Sr.ReadLine()
                    NORNELOR.khn.yt_tnb = Val(Mid(s_wk, 1, 11))
                    NORNELOR.khn.sw_ytb = Val(Mid(s_wk, 12, 11))
                Else
                    NORNELOR.khn.yt_tnb = NORNELOR.khn.ti_tnb
                    NORNELOR.khn.sw_ytb = 0
                End If

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 4 タイ材設置位置
                s_wk = Sr.ReadLine()
                NORNELOR.khn.tz_tnb = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 5 上部工底面高 ･追加
                s_wk = Sr.ReadLine()
                NORNELOR.khn.tn_tei = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 6 海底面基準高
                s_wk = Sr.ReadLine()
                NORNELOR.khn.kt_lvl = Val(Mid(s_wk, 1, 11))
                NORNELOR.khn.kt_bet = Val(Mid(s_wk, 12, 11))

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 7 矢板底幅
                s_wk = Sr.ReadLine()
                NORNELOR.khn.tn_hba = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 8 土圧　矢板根入れ下限
                s_wk = Sr.ReadLine()
                NORNELOR.khn.kgn_ps = Val(Mid(s_wk, 1, 11))

                '''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 4 上部工底面高 ･追加
                If CHK_SYS_VER <= 13002 Then
                    ' For files at 13002 or below, the slab-bottom level read a few lines earlier
                    ' is replaced by ti_tnb.
                    NORNELOR.khn.tn_tei = NORNELOR.khn.ti_tnb
                End If

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 9 根固めブロック高
                s_wk = Sr.ReadLine()
                NORNELOR.khn.ngbk_h(0) = Val(Mid(s_wk, 1, 11))
                NORNELOR.khn.ngbk_h(1) = Val(Mid(s_wk, 12, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 10 検討条件
                s_wk = Sr.ReadLine()
                ' The $検討条件 header has just been read and dropped. Each of the three lines that
                ' follow holds five fields for one case, at columns 1, 12, 23, 34 and 45.
                For n = 0 To 2
                    i_wk = 1
                    s_wk = Sr.ReadLine()

                    NORNELOR.khn.c_case(n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.khn.n_choi(n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.khn.hwl(n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.khn.lwl(n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.khn.rwl(n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                Next
                ' Whatever the file holds for case 0 is discarded here and replaced by 1.
                NORNELOR.khn.c_case(0) = 1 '常時はチェックしない  100616

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' t_case=0:L1地震動による照査をしない, 1:L1地震動による照査
                If CHK_SYS_VER > 16000 Then
                    ' The t_case line exists only in files above 16000. Older files get 0 for all
                    ' three values, and no line is read for them.
                    i_wk = 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.khn.t_case = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.Gyk.Kenin = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    NORNELOR.Gyk.Tz_hn = Val(Mid(s_wk, i_wk, 11))

                Else
                    NORNELOR.khn.t_case = 0
                    NORNELOR.Gyk.Kenin = 0
                    NORNELOR.Gyk.Tz_hn = 0
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 11 R.W.L.の計算方法
                s_wk = Sr.ReadLine()
                NORNELOR.khn.rwl_sw = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 12 コンクリート基準強度
                s_wk = Sr.ReadLine()
                NORNELOR.khn.sig_s = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 13 水の単位体積重量
                s_wk = Sr.ReadLine()
                NORNELOR.khn.gnm_w = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 14 設計震度・見かけの震度
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.snd = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 15 見かけの震度
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.mkk_snd = Val(Mid(s_wk, 1, 11))
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 15-1 見かけの震度設定モード
                s_wk = Sr.ReadLine()
                ' Four fields on one line, at columns 1, 12, 23 and 34.
                NORNELOR.Cal.mkk_snd_sw = Val(Mid(s_wk, 1, 11))
                NORNELOR.Cal.pdw_sw = Val(Mid(s_wk, 12, 11))
                NORNELOR.khn.pdw_sayo_sw = Val(Mid(s_wk, 23, 11))
                NORNELOR.Cal.sw_Marume = Val(Mid(s_wk, 34, 11))

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 見かけの震度の計算手法追加
                If CHK_SYS_VER <= 15006 Then
                    ' For files up to 15006, sw_Marume is reset to 0 whatever column 34 held.
                    NORNELOR.Cal.sw_Marume = 0
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 16 矢板
                s_wk = Sr.ReadLine()
                ' 16-1 矢板形式
                s_wk = Sr.ReadLine()
                ' The $矢板 header line was read and dropped just above.
                NORNELOR.Kzi.yit_sw = Val(Mid(s_wk, 1, 11))
                ' 16-2 Ｕ形矢板種類
                s_wk = Sr.ReadLine()
                NORNELOR.Kzi.ugt_sw = Val(Mid(s_wk, 1, 11))
                ' 16-3-1 矢板材質
                For i = 0 To 2
                    s_wk = Sr.ReadLine()
                    NORNELOR.Kzi.sgm_sw(i) = Val(Mid(s_wk, 1, 11))
                Next
                ' 16-3-2 許容応力度（常時・地震時）
                For i = 0 To 2
                    s_wk = Sr.ReadLine()
                    NORNELOR.Kzi.sgm(i) = Val(Mid(s_wk, 1, 11))
                Next
                ' 16-3-3 ヤング係数
                s_wk = Sr.ReadLine()
                NORNELOR.Kzi.Es = Val(Mid(s_wk, 1, 11))
                ' 17 任意矢板
                s_wk = Sr.ReadLine()
                ' 17-3 既定の矢板データ数
                s_wk = Sr.ReadLine()
                ' The stored count decides how many single-field lines follow, and a count of 0 or
                ' less reads none. kyno must have room for kycc entries.
                NORNELOR.Kzi.ny.kycc = Val(Mid(s_wk, 1, 11))
                For j = 0 To NORNELOR.Kzi.ny.kycc - 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.Kzi.ny.kyno(j) = Val(Mid(s_wk, 1, 11))
                Next j
                ' 17-4 追加矢板データ数
                s_wk = Sr.ReadLine()
                NORNELOR.Kzi.ny.aycc = Val(Mid(s_wk, 1, 11))
                ' Same count-then-lines scheme for the added piles; ayno must have room for aycc
                ' entries.
                For j = 0 To NORNELOR.Kzi.ny.aycc - 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.Kzi.ny.ayno(j) = Val(Mid(s_wk, 1, 11))
                Next j
                ' 17-5 鋼管矢板
                s_wk = Sr.ReadLine()
                ' 17-5-1 鋼管矢板径圧別ログ
                s_wk = Sr.ReadLine()
                NORNELOR.Kzi.Ktlog = Val(Mid(s_wk, 1, 11))
                ' 17-5-2 計算用鋼管矢板データ

                For j = 0 To 2
                    ' Three groups, each made of a count line followed by that many rows of seven
                    ' fields, at columns 1, 12, 23, 34, 45, 56 and 67.
                    s_wk = Sr.ReadLine()
                    NORNELOR.Kzi.kky(j).count = Val(Mid(s_wk, 1, 11))
                    For i = 0 To NORNELOR.Kzi.kky(j).count - 1
                        i_wk = 1
                        s_wk = Sr.ReadLine()
                        NORNELOR.Kzi.kky(j).gk(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).at(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).tg(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).ty(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).m_I(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).m_Z(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                        NORNELOR.Kzi.kky(j).m_A(i) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    Next i
                Next j
                ' 18-1 タイ材
                s_wk = Sr.ReadLine()
                ' 18-1-1 タイ材取付間隔
                s_wk = Sr.ReadLine()
                NORNELOR.Tai.tdist = Val(Mid(s_wk, 1, 11))
                '18-1-2 矢板枚数
                s_wk = Sr.ReadLine()
                NORNELOR.Tai.tymsu = Val(Mid(s_wk, 1, 11))
                '18-1-3 タイ材選択
                s_wk = Sr.ReadLine()
                NORNELOR.Tai.tai_sw = Val(Mid(s_wk, 1, 11))
                '18-1-4 タイ材種類及びタイ材・腹起し材応力度選択・タイ材のＨ形鋼規格の有無(Ver:10001追加)
                s_wk = Sr.ReadLine()
                ' One long line holds tirdd_sw at column 1, sgmT(0..2) at 12, 23 and 34,
                ' sgmH(0..2) at 45, 56 and 67, and sgsT(0..5) from 78 to 133. For example, sgmH(2)
                ' starts at 1 + 11 * 6 = 67.
                NORNELOR.Tai.tirdd_sw = Val(Mid(s_wk, 1, 11))
                For n = 0 To 2
                    NORNELOR.Tai.sgmT(n) = Val(Mid(s_wk, 1 + 11 * (n + 1), 11))
                    NORNELOR.Tai.sgmH(n) = Val(Mid(s_wk, 1 + 11 * (n + 4), 11))
                Next n
                For n = 0 To 5
                    NORNELOR.Tai.sgsT(n) = Val(Mid(s_wk, 1 + 11 * (n + 7), 11))
                Next n
                '18-1-5 タイ材取付間隔設定方法 :13001
                s_wk = Sr.ReadLine()
                NORNELOR.Tai.tdist_sw = Val(Mid(s_wk, 1, 11))
                '13001
                If CHK_SYS_VER > 13000 Then
                    ' Files above 13000 have a line with swTr(0) and swTr(1) at columns 1 and 12
                    ' and sw_TysTyk at 23. Files below 15000 that have this line still get
                    ' sw_TysTyk = 1. Files at 13000 or below get 0, 1 and 1 without a line being
                    ' read.
                    s_wk = Sr.ReadLine()
                    For n = 0 To 1
                        NORNELOR.Tai.swTr(n) = Val(Mid(s_wk, 1 + 11 * (n + 0), 11))
                    Next n
                    NORNELOR.Tai.sw_TysTyk = Val(Mid(s_wk, 23, 11))
                    If CHK_SYS_VER < 15000 Then
                        NORNELOR.Tai.sw_TysTyk = 1
                    End If
                Else
                    NORNELOR.Tai.swTr(0) = 0
                    NORNELOR.Tai.swTr(1) = 1
                    NORNELOR.Tai.sw_TysTyk = 1
                End If

                ' 130220 開閉データ allidx -1 対応
                For j = 0 To 3
                    ' Four tie kinds follow. A first field below 0 selects every member, so sw(0)
                    ' and sw(1..count) are set to 1. Otherwise the field is a count k, and k lines
                    ' follow, each naming one selected index.
                    s_wk = Sr.ReadLine()
                    k = Val(Mid(s_wk, 1, 11))                           '【-1】 = 全て

                    If k < 0 Then
                        NORNELOR.Tai.Tz(j).sw(0) = 1
                        ' The count comes from NORNELOR.Tzi(j), not from this file, so it must already
                        ' be valid when OpenFileAs runs.
                        For k = 1 To NORNELOR.Tzi(j).count
                            NORNELOR.Tai.Tz(j).sw(k) = 1
                        Next
                    Else
                        NORNELOR.Tai.Tz(j).sw(0) = 0
                        For k = 0 To k - 1
                            s_wk = Sr.ReadLine()
                            n = Val(Mid(s_wk, 1, 11))                   '【 k 】=ﾙｰﾌﾟ回数, 【n】 =タイロットNO
                            NORNELOR.Tai.Tz(j).sw(n) = 1
                        Next k
                    End If
                Next j


                ' 18-2-1 腹起こし
                s_wk = Sr.ReadLine()
                ' 130220 開閉データ allidx -1 対応
                k = Val(Mid(s_wk, 1, 11))                               '【-1】 = 全て
                ' Same -1-or-count scheme as the tie kinds, applied to the single wale selection
                ' line.
                If k < 0 Then
                    NORNELOR.Tai.Hrs.sw(0) = 1
                    ' NORNELOR.Hrs.count is the value set before OpenFileAs was called.
                    ' File_Open_SetFMenu reads the .hos data only after this function returns.
                    For k = 1 To NORNELOR.Hrs.count
                        NORNELOR.Tai.Hrs.sw(k) = 1
                    Next
                Else
                    NORNELOR.Tai.Hrs.sw(0) = 0
                    For k = 0 To k - 1
                        s_wk = Sr.ReadLine()
                        n = Val(Mid(s_wk, 1, 11))                       '【 n 】=腹起しNO
                        NORNELOR.Tai.Hrs.sw(n) = 1
                    Next
                End If
                '
                '
                ' 19-1 腐食
                s_wk = Sr.ReadLine()
                ' 19-1-1 電気防食率
                s_wk = Sr.ReadLine()
                NORNELOR.Fsk.Denki_Ritsu = Val(Mid(s_wk, 1, 11))
                ' 19-1-2 電気防食有効年数
                s_wk = Sr.ReadLine()
                NORNELOR.Fsk.Denki_Nensu = Val(Mid(s_wk, 1, 11))
                ' 19-1-3 耐用年数
                s_wk = Sr.ReadLine()
                NORNELOR.Fsk.Taiyo_Nensu = Val(Mid(s_wk, 1, 11))
                ' 19-1-4 追加矢板の低減率
                s_wk = Sr.ReadLine()
                NORNELOR.Fsk.Teigen = Val(Mid(s_wk, 1, 11))
                ' 19-1-5-1 腐食後の断面性能計算ＳＷ
                s_wk = Sr.ReadLine()
                NORNELOR.Fsk.Danmen_sw = Val(Mid(s_wk, 1, 11))
                ' 19-1-5-2 腐食後の断面性能有効桁数
                s_wk = Sr.ReadLine()
                ' yketa and sktsw share one line, at columns 1 and 12.
                NORNELOR.Fsk.yketa = Val(Mid(s_wk, 1, 11))
                NORNELOR.Fsk.sktsw = Val(Mid(s_wk, 12, 11))


                '' 19-2 鋼材の腐食測定結果及び腐食速度
                ' ver:10000
                If CHK_SYS_VER = 10000 Then
                    ' Only files of exactly version 10000 use this layout: four groups, where
                    ' groups 0 and 1 go to row 0 and groups 2 and 3 to row 1. n picks column 0 or
                    ' 1, so group 3, for example, gives j = 1 and n = 1.
                    For i = 0 To 3
                        If i = 0 Or i = 1 Then
                            j = 0
                            n = i
                        Else
                            j = 1
                            n = i - 2
                        End If
                        ' Each group starts with a header line. Each of its two blocks starts with
                        ' another header line before the count line, which is why two reads come
                        ' back to back.
                        s_wk = Sr.ReadLine()

                        For k = 0 To 1
                            s_wk = Sr.ReadLine()
                            s_wk = Sr.ReadLine()
                            NORNELOR.Fsk.KYT(j, k).Np = Val(Mid(s_wk, 1, 11))
                            For m = 0 To NORNELOR.Fsk.KYT(j, k).Np - 1
                                i_wk = 1
                                s_wk = Sr.ReadLine()
                                ' Each row carries one column's thickness and flag. LvHe is
                                ' written again when the second group of the same row is read, and
                                ' Tegn is not read in this layout.
                                NORNELOR.Fsk.KYT(j, k).LvHe(m) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 標高
                                NORNELOR.Fsk.KYT(j, k).DVal(m, n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 板厚
                                NORNELOR.Fsk.KYT(j, k).Bosk(m, n) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 腐食考慮区分
                            Next m
                        Next k
                    Next i
                Else
                    '1001
                    For i = 0 To 1
                        ' All other versions: two groups, each with two blocks of Np rows. A row
                        ' holds LvHe at column 1, DVal and Bosk for column 0 at 12 and 23, the
                        ' same for column 1 at 34 and 45, and Tegn at 56, the order SaveFileAs
                        ' writes.
                        s_wk = Sr.ReadLine()
                        For k = 0 To 1
                            s_wk = Sr.ReadLine()
                            s_wk = Sr.ReadLine()
                            NORNELOR.Fsk.KYT(i, k).Np = Val(Mid(s_wk, 1, 11))
                            For m = 0 To NORNELOR.Fsk.KYT(i, k).Np - 1
                                i_wk = 1
                                s_wk = Sr.ReadLine()
                                NORNELOR.Fsk.KYT(i, k).LvHe(m) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 標高
                                For j = 0 To 1
                                    NORNELOR.Fsk.KYT(i, k).DVal(m, j) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 板厚
                                    NORNELOR.Fsk.KYT(i, k).Bosk(m, j) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '' 腐食考慮区分
                                Next j
                                NORNELOR.Fsk.KYT(i, k).Tegn(m) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11 '--追加  板厚低減率 2014/04/13
                            Next m
                        Next k
                    Next i
                End If
                '腹起こし・タイ材腐食データ
                For n = 0 To 1
                    ' Two records, wale then tie. Each is a header followed by three single-field
                    ' lines: FkSr, DVal and Taiyo_Nensu.
                    s_wk = Sr.ReadLine()
                    s_wk = Sr.ReadLine()
                    NORNELOR.Fsk.HTz(n).FkSr = Val(Mid(s_wk, 1, 11))
                    s_wk = Sr.ReadLine()
                    NORNELOR.Fsk.HTz(n).DVal = Val(Mid(s_wk, 1, 11))
                    s_wk = Sr.ReadLine()
                    NORNELOR.Fsk.HTz(n).Taiyo_Nensu = Val(Mid(s_wk, 1, 11))
                Next n
                ' 20 土質条件
                s_wk = Sr.ReadLine()
                ' 同 - 1 土層等データー数
                If CHK_SYS_VER >= 12000 Then
                    ' Files from 12000 on hold three soil sides. Each side has a header, a count
                    ' line with ckjn at column 12, and then eleven single-field lines per layer in
                    ' the order lv, mdsFlag, sgnm, hgnm, mfai, c0, ck, ksw, Nt, Kh, E0.
                    For n = 0 To 2
                        s_wk = Sr.ReadLine()
                        s_wk = Sr.ReadLine()
                        NORNELOR.Dos.Ds(n).count = Val(Mid(s_wk, 1, 11))
                        NORNELOR.Dos.Ds(n).ckjn = Val(Mid(s_wk, 12, 11))
                        For j = 0 To NORNELOR.Dos.Ds(n).count - 1
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).lv(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).mdsFlag(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).sgnm(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).hgnm(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).mfai(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).c0(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).ck(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).ksw(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).Nt(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).Kh(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            'Ver:17005 R7.10 追加 弾性係数
                            NORNELOR.Dos.Ds(n).E0(j) = Val(Mid(s_wk, 1, 11))
                        Next j
                    Next n
                Else
                    ' Older files hold a fourth group after the three sides, read with the same
                    ' eleven-line layout.
                    For n = 0 To 3
                        s_wk = Sr.ReadLine()
                        s_wk = Sr.ReadLine()
                        NORNELOR.Dos.Ds(n).count = Val(Mid(s_wk, 1, 11))
                        NORNELOR.Dos.Ds(n).ckjn = Val(Mid(s_wk, 12, 11))
                        For j = 0 To NORNELOR.Dos.Ds(n).count - 1
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).lv(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).mdsFlag(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).sgnm(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).hgnm(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).mfai(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).c0(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).ck(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).ksw(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).Nt(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).Kh(j) = Val(Mid(s_wk, 1, 11))
                            s_wk = Sr.ReadLine()
                            NORNELOR.Dos.Ds(n).E0(j) = Val(Mid(s_wk, 1, 11))
                        Next j
                    Next n

                    j = 3
                    '----------------------------------------------------------------------------
                    ' 13-3-4 地盤面が陸側の場合に追加する中詰め土層の土層
                    ' 9001
                    If NORNELOR.Dos.Ds(j).count > 0 Then
                        ' When the fourth group has layers, its first layer is put at the top of
                        ' side 1. Layers shift down one slot starting from the last, so none is
                        ' overwritten, then count grows by one and slot 0 takes the fourth group's
                        ' first layer. With 2 layers on side 1, the result is 3 layers: that
                        ' layer, then old 0, then old 1.
                        n = 1
                        For i = NORNELOR.Dos.Ds(n).count - 1 To 0 Step -1
                            NORNELOR.Dos.Ds(n).lv(i + 1) = NORNELOR.Dos.Ds(n).lv(i)
                            NORNELOR.Dos.Ds(n).mdsFlag(i + 1) = NORNELOR.Dos.Ds(n).mdsFlag(i)
                            NORNELOR.Dos.Ds(n).sgnm(i + 1) = NORNELOR.Dos.Ds(n).sgnm(i)
                            NORNELOR.Dos.Ds(n).hgnm(i + 1) = NORNELOR.Dos.Ds(n).hgnm(i)
                            NORNELOR.Dos.Ds(n).mfai(i + 1) = NORNELOR.Dos.Ds(n).mfai(i)
                            NORNELOR.Dos.Ds(n).c0(i + 1) = NORNELOR.Dos.Ds(n).c0(i)
                            NORNELOR.Dos.Ds(n).ck(i + 1) = NORNELOR.Dos.Ds(n).ck(i)
                            NORNELOR.Dos.Ds(n).ksw(i + 1) = NORNELOR.Dos.Ds(n).ksw(i)
                            NORNELOR.Dos.Ds(n).Nt(i + 1) = NORNELOR.Dos.Ds(n).Nt(i)
                            NORNELOR.Dos.Ds(n).Kh(i + 1) = NORNELOR.Dos.Ds(n).Kh(i)
                            NORNELOR.Dos.Ds(n).E0(i + 1) = NORNELOR.Dos.Ds(n).E0(i) 'Ver:17005 R7.10 追加 弾性係数
                        Next i
                        NORNELOR.Dos.Ds(n).count += 1
                        For i = 0 To 0
                            NORNELOR.Dos.Ds(n).lv(i) = NORNELOR.Dos.Ds(j).lv(i)
                            NORNELOR.Dos.Ds(n).mdsFlag(i) = NORNELOR.Dos.Ds(j).mdsFlag(i)
                            NORNELOR.Dos.Ds(n).sgnm(i) = NORNELOR.Dos.Ds(j).sgnm(i)
                            NORNELOR.Dos.Ds(n).hgnm(i) = NORNELOR.Dos.Ds(j).hgnm(i)
                            NORNELOR.Dos.Ds(n).mfai(i) = NORNELOR.Dos.Ds(j).mfai(i)
                            NORNELOR.Dos.Ds(n).c0(i) = NORNELOR.Dos.Ds(j).c0(i)
                            NORNELOR.Dos.Ds(n).ck(i) = NORNELOR.Dos.Ds(j).ck(i)
                            NORNELOR.Dos.Ds(n).ksw(i) = NORNELOR.Dos.Ds(j).ksw(i)
                            NORNELOR.Dos.Ds(n).Nt(i) = NORNELOR.Dos.Ds(j).Nt(i)
                            NORNELOR.Dos.Ds(n).Kh(i) = NORNELOR.Dos.Ds(j).Kh(i)
                            NORNELOR.Dos.Ds(n).E0(i) = NORNELOR.Dos.Ds(j).E0(i)  'Ver:17005 R7.10 追加 弾性係数
                        Next i
                    End If
                    '----------------------------------------------------------------------------

                End If

                ' One line: CBunbo at column 1, BH_doj at 12, nks_f(0..2) at 23, 34 and 45, and
                ' sw_nf at 56.
                s_wk = Sr.ReadLine()
                NORNELOR.Dos.CBunbo = Val(Mid(s_wk, 1, 11))
                NORNELOR.Dos.BH_doj = Val(Mid(s_wk, 12, 11))
                For i = 0 To 2
                    NORNELOR.Dos.nks_f(i) = Val(Mid(s_wk, 23 + 11 * i, 11))
                Next i
                NORNELOR.Dos.sw_nf = Val(Mid(s_wk, 56, 11))
                ' 20-2 土圧の計算方法
                s_wk = Sr.ReadLine()
                NORNELOR.Dos.joj_ndt_sw = Val(Mid(s_wk, 1, 11))
                ' 20-3 地盤反力係数の推定に用いる係数α
                s_wk = Sr.ReadLine()
                For i = 0 To 1
                    NORNELOR.Dos.KhAlpha(i) = Val(Mid(s_wk, 1 + 11 * i, 11))
                Next i
                ' Sa生成時の角度γ     Ss生成時の角度γ　追加
                s_wk = Sr.ReadLine()
                ' This line holds six fields: SdhKaku at 1 and 12, SshKaku at 23 and 34, and
                ' sw_cnkd at 45 and 56. sw_cnkd is taken below from the same s_wk without a new
                ' ReadLine.
                For i = 0 To 1
                    NORNELOR.Dos.SdhKaku(i) = Val(Mid(s_wk, 1 + 11 * (i + 0), 11))
                    NORNELOR.Dos.SshKaku(i) = Val(Mid(s_wk, 1 + 11 * (i + 2), 11))
                Next i


                ' 20-4 地盤条件
                ' 20-4-1 粘土規定値
                'sw_cnkd

                For i = 0 To 1
                    ' Columns 45 and 56 of the angle line; for i = 1 the start is 1 + 11 * 5 = 56.
                    NORNELOR.Gyk.sw_cnkd(i) = Val(Mid(s_wk, 1 + 11 * (i + 4), 11))
                Next i

                ' 20-4-1 上載荷重
                s_wk = Sr.ReadLine()
                ' The $他外力 header was just dropped. Three lines of three loads follow, indexed by
                ' case i and column k.
                For i = 0 To 2
                    i_wk = 1
                    s_wk = Sr.ReadLine()
                    For k = 0 To 2
                        NORNELOR.Gyk.J_kju(i, k) = Val(Mid(s_wk, i_wk, 11)) : i_wk += 11
                    Next k
                Next i


                ' 20-4-2　条件確定手法
                If CHK_SYS_VER > 13001 Then
                    ' Files above 13001 store, for each of three groups, a count followed by a
                    ' name line and a two-field line per entry. Older files hold two lines per
                    ' group, the second with a count n, then n lines. These are read only to move
                    ' past them, so Gk keeps the values it had before the read.
                    For i = 0 To 2
                        ' 20-4-2-1
                        s_wk = Sr.ReadLine()
                        NORNELOR.Gyk.Gk.gcnt(i) = Val(Mid(s_wk, 1, 11))
                        For k = 0 To NORNELOR.Gyk.Gk.gcnt(i) - 1
                            s_wk = Sr.ReadLine()
                            NORNELOR.Gyk.Gk.gname(i, k) = s_wk
                            ' 20-4-2-2
                            s_wk = Sr.ReadLine()
                            NORNELOR.Gyk.Gk.gh(i, k) = Val(Mid(s_wk, 1, 11))
                            NORNELOR.Gyk.Gk.gy(i, k) = Val(Mid(s_wk, 12, 11))
                        Next k
                    Next i
                Else
                    '13001でMSWの削除
                    For i = 0 To 2
                        s_wk = Sr.ReadLine()
                        s_wk = Sr.ReadLine()
                        n = Val(Mid(s_wk, 1, 11))
                        For k = 0 To n - 1
                            s_wk = Sr.ReadLine()
                        Next k
                    Next i
                End If

                ' Drops the $計算条件 header line.
                s_wk = Sr.ReadLine()
                ' 21 計算条件
                For i = 0 To 4
                    ' Five lines, one per method. Only column 0 of Cal_sw is filled from the file.
                    s_wk = Sr.ReadLine()
                    NORNELOR.Cal.Cal_sw(i, 0) = Val(Mid(s_wk, 1, 11))
                Next i
                ' Eight fields on one line, at columns 1, 12, 23, 34, 45, 56, 67 and 78.
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.Fre_sw_ktn = Val(Mid(s_wk, 1, 11))
                NORNELOR.Cal.Cal_kgn = Val(Mid(s_wk, 12, 11))
                NORNELOR.Cal.Alph = Val(Mid(s_wk, 23, 11))
                NORNELOR.Cal.Cal_yt_Ork = Val(Mid(s_wk, 34, 11))
                NORNELOR.Cal.row_mtsw = Val(Mid(s_wk, 45, 11))
                NORNELOR.Cal.row_lh = Val(Mid(s_wk, 56, 11))
                NORNELOR.Cal.sw_Nkd_sd = Val(Mid(s_wk, 67, 11))
                NORNELOR.Cal.sw_Cel_Ds = Val(Mid(s_wk, 78, 11))
                '
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.Fre_Ks_Cal_sw = Val(Mid(s_wk, 1, 11))
                '' 5
                s_wk = Sr.ReadLine()
                ' f_sw comes first. Then three groups of three lines: two levels at 1 and 12, one
                ' factor, and three factors at 1, 12 and 23.
                NORNELOR.SFE.f_sw = Val(Mid(s_wk, 1, 11))
                For i = 0 To 2
                    s_wk = Sr.ReadLine()
                    NORNELOR.Cal.Fre_Ks_Level(i) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.Cal.Cell_Kyy_hni(i) = Val(Mid(s_wk, 12, 11))
                    s_wk = Sr.ReadLine()
                    NORNELOR.SFE.Free_Nir_K(i) = Val(Mid(s_wk, 1, 11))
                    s_wk = Sr.ReadLine()
                    NORNELOR.SFE.Twam_Nir_K(i) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.SFE.NKD_Sndn_K(i) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.SFE.Blck_KTD_K(i) = Val(Mid(s_wk, 23, 11))
                Next i


                ' 22 タイ材の検討
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.Tzi_sw_ktn = Val(Mid(s_wk, 1, 11))

                NORNELOR.Cal.Tzi_DS_Cal_sw = Val(Mid(s_wk, 12, 11))
                NORNELOR.Cal.Tzi_Ks_Cal_sw = Val(Mid(s_wk, 23, 11))

                ' Six levels on one line: Tzi_DS_level at 1, 12 and 23, then Tzi_Ks_level at 34,
                ' 45 and 56. i_wk carries on from the first loop into the second.
                s_wk = Sr.ReadLine()
                i_wk = 1
                For i = 0 To 2
                    NORNELOR.Cal.Tzi_DS_level(i) = Val(Mid(s_wk, i_wk, 11))
                    i_wk += 11
                Next i
                For i = 0 To 2
                    NORNELOR.Cal.Tzi_Ks_level(i) = Val(Mid(s_wk, i_wk, 11))
                    i_wk += 11
                Next i

                ' 23 タイ材取付間隔方法選択スイッチ
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.lnsw = Val(Mid(s_wk, 1, 11))
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.mrm_nir = Val(Mid(s_wk, 1, 11))
                '24 根入長
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.dlen = Val(Mid(s_wk, 1, 11))
                ' 25-1 震度の取扱いー常時R.W.L.
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.rwl_sw = Val(Mid(s_wk, 1, 11))
                ' 25-2 震度の取扱いー常時L.W.L.
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.lwl_sw = Val(Mid(s_wk, 1, 11))
                ' 25-3 粘性土の取り扱い
                s_wk = Sr.ReadLine()
                NORNELOR.Dos.jsn_ndt_sw = Val(Mid(s_wk, 1, 11))
                NORNELOR.Dos.jsn_ndfusw = Val(Mid(s_wk, 12, 11))
                ' 25-4 粘性土に対する補完方法　追加
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.hokan_sw = Val(Mid(s_wk, 1, 11))

                '  粘性土と矢板　除外追加 10-D-L1-005,10-D-L1-042 2014.03.19
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.mComp_SW_DL10 = Val(Mid(s_wk, 1, 11))
                s_wk = Sr.ReadLine()
                NORNELOR.Cal.mComp_SW_10Dp = Val(Mid(s_wk, 1, 11))

                ' 部分係数
                s_wk = Sr.ReadLine()
                ''1
                s_wk = Sr.ReadLine()
                ' The $部分係数 header was just dropped. d_Sh comes first, then YNF with three lines
                ' and every later group with two, each line holding GR, GS and mG at 1, 12 and 23.
                NORNELOR.BKS.d_Sh = Val(Mid(s_wk, 1, 11))
                ''2
                For k = 0 To 2
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.YNF.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.YNF.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.YNF.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''3
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.YNT.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.YNT.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.YNT.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''4
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.YOF.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.YOF.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.YOF.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''5
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.YOT.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.YOT.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.YOT.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''6
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.TOK.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.TOK.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.TOK.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''7
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.HOS.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.HOS.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.HOS.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''8
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.NKS.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.NKS.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.NKS.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                ''9
                For k = 0 To 1
                    s_wk = Sr.ReadLine()
                    NORNELOR.BKS.KTD.GR(k) = Val(Mid(s_wk, 1, 11))
                    NORNELOR.BKS.KTD.GS(k) = Val(Mid(s_wk, 12, 11))
                    NORNELOR.BKS.KTD.mG(k) = Val(Mid(s_wk, 23, 11))
                Next k
                '' 5 2010/06/11 追加
                s_wk = Sr.ReadLine()
                ' After the $任意土圧 header, each of three sides starts with a header line. Each of a
                ' side's three cases has its own header line, then a count line with NDsw at
                ' column 12, then count rows of six fields at 1 to 56.
                For n = 0 To 2
                    s_wk = Sr.ReadLine()
                    For i = 0 To 2
                        s_wk = Sr.ReadLine()
                        s_wk = Sr.ReadLine()
                        NORNELOR.NDs.NLt(n).Dkt(i).count = Val(Mid(s_wk, 1, 11))
                        NORNELOR.NDs.NLt(n).Dkt(i).NDsw = Val(Mid(s_wk, 12, 11))
                        For j = 0 To NORNELOR.NDs.NLt(n).Dkt(i).count - 1
                            s_wk = Sr.ReadLine()
                            NORNELOR.NDs.NLt(n).Dkt(i).lvu(j) = Val(Mid(s_wk, 1, 11))
                            NORNELOR.NDs.NLt(n).Dkt(i).lvd(j) = Val(Mid(s_wk, 12, 11))
                            NORNELOR.NDs.NLt(n).Dkt(i).Psu(j) = Val(Mid(s_wk, 23, 11))
                            NORNELOR.NDs.NLt(n).Dkt(i).Psd(j) = Val(Mid(s_wk, 34, 11))
                            NORNELOR.NDs.NLt(n).Dkt(i).kda(j) = Val(Mid(s_wk, 45, 11))
                            NORNELOR.NDs.NLt(n).Dkt(i).kdp(j) = Val(Mid(s_wk, 56, 11))
                        Next j
                    Next i
                Next n

            End Using 'using Sr
            ' Set only after the Using block finished, so a freshly read document counts as
            ' unchanged.
            FState.Dirty = 0
        Catch e As Exception
            Call AS_MSG("データを読み込めません。" & e.Message, MsgBoxStyle.Critical, "読み込みエラー", Nothing)
        End Try

        Return 0
    End Function
    '-------------------------------------------------------------------------------
    '   名前を付けて保存　- Write MDM File
    '-------------------------------------------------------------------------------
    Public Function SaveFileAs(ByVal SaveFileName As String, ByVal sw As Integer)
        ' Writes NORNELOR in the layout OpenFileAs reads, always in the newest form. The first line
        ' carries SYS_VER_NUM. OpenFileAs takes the branches matching this layout only when that
        ' number is above 16000, and so also above 13002, 15006 and 12000. sw = 0 clears the dirty
        ' flag after a successful write. A failed write is shown to the user and returns -1.
        Dim i, j, k, n As Integer
        Dim s_wk As String
        Dim nc As Integer
        Dim i_wk As Integer
        SaveFileAs = 0
        '
        nc = 0
        Dim Sr As System.IO.StreamWriter
        Try
            ' False replaces any existing file of that name rather than appending to it.
            Sr = New System.IO.StreamWriter(SaveFileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Using (Sr)
                '  0 システムバージョン
                s_wk = SYS_VER_NUM
                ' The version written is this program's SYS_VER_NUM, not the CHK_SYS_VER of the
                ' loaded file, so an older file is saved in the current layout from here on.
                Call F_WriteLine(Sr, s_wk, nc)

                '  1 件名
                s_wk = NORNELOR.khn.gname
                Call F_WriteLine(Sr, s_wk, nc)
                '  2 基準
                s_wk = ValToStr(NORNELOR.khn.sw_kjn, "0", 11) & ValToStr(NORNELOR.khn.sw_BKS, "0", 11) & _
                                ValToStr(NORNELOR.khn.sw_jbk, "0", 11) & _
                                "     $設計基準     0:港湾基準   1:漁港基準"
                ' The label after the fields starts with spaces and $. OpenFileAs reads only fixed
                ' columns, so the label is ignored as long as it comes after the last field.
                Call F_WriteLine(Sr, s_wk, nc)
                '  2008/9/29 地震時・津波時荷重載荷方法・sw_Twd
                s_wk = ValToStr(NORNELOR.khn.sw_Twd, "0", 11) & _
                       "     $地震時・津波時の荷重　0：一方向　1：二方向"
                Call F_WriteLine(Sr, s_wk, nc)
                '  3 上部工天端
                s_wk = ValToStr(NORNELOR.khn.ti_tnb, "#0.000", 11) & _
                                "     $上部工天端高"
                Call F_WriteLine(Sr, s_wk, nc)
                '  3 矢板天端
                s_wk = ValToStr(NORNELOR.khn.yt_tnb, "#0.000", 11) & _
                       ValToStr(NORNELOR.khn.sw_ytb, "0", 11) & _
                                "     $矢板天端高"
                ' This line is always written, because OpenFileAs expects it in every file above
                ' 13002.
                Call F_WriteLine(Sr, s_wk, nc)
                '  4 タイ材取付位置
                s_wk = ValToStr(NORNELOR.khn.tz_tnb, "#0.000", 11) & _
                                "     $タイ材取付点位置"
                Call F_WriteLine(Sr, s_wk, nc)
                '  5 上部工底面
                s_wk = ValToStr(NORNELOR.khn.tn_tei, "#0.000", 11) & _
                                "     $上部工底版高"
                Call F_WriteLine(Sr, s_wk, nc)
                '  6 海底面基準
                s_wk = ValToStr(NORNELOR.khn.kt_lvl, "#0.000", 11) & _
                       ValToStr(NORNELOR.khn.kt_bet, "#0.000", 11) & _
                                "     $設計海底面高さ及び海底面傾斜角"
                Call F_WriteLine(Sr, s_wk, nc)
                '  7 矢板底幅
                s_wk = ValToStr(NORNELOR.khn.tn_hba, "#0.000", 11) & _
                                "     $矢板底版幅"
                Call F_WriteLine(Sr, s_wk, nc)
                '  8 土圧　矢板根入れ下限
                s_wk = ValToStr(NORNELOR.khn.kgn_ps, "#0.000", 11) & _
                                "     $土圧計算範囲下限高さ"
                Call F_WriteLine(Sr, s_wk, nc)
                '  9 根固めブロック高
                s_wk = ValToStr(NORNELOR.khn.ngbk_h(0), "#0.000", 11) & _
                       ValToStr(NORNELOR.khn.ngbk_h(1), "#0.000", 11) & _
                                "     $根固めブロック高さ"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 10 検討条件
                s_wk = "$検討条件"
                ' Each $ header takes a line of its own, and OpenFileAs reads and drops exactly
                ' one line for it. A header can only be added or removed on both sides together.
                Call F_WriteLine(Sr, s_wk, nc)
                For k = 0 To 2
                    ' Five fields per case: the flag with format 0, then four levels with three
                    ' decimals, matching the five columns OpenFileAs reads.
                    s_wk = ValToStr(NORNELOR.khn.c_case(k), "0", 11) & _
                           ValToStr(NORNELOR.khn.n_choi(k), "#0.000", 11) & _
                           ValToStr(NORNELOR.khn.hwl(k), "#0.000", 11) & _
                           ValToStr(NORNELOR.khn.lwl(k), "#0.000", 11) & _
                           ValToStr(NORNELOR.khn.rwl(k), "#0.000", 11)
                    Select Case k
                        Case 0
                            s_wk = s_wk & "     $常時"
                        Case 1
                            s_wk = s_wk & "     $地震時"
                        Case 2
                            s_wk = s_wk & "     $引き波時（津波作用時）"
                    End Select
                    Call F_WriteLine(Sr, s_wk, nc)
                Next

                ' 11 -1
                s_wk = ValToStr(NORNELOR.khn.t_case, "0", 11) & _
                        ValToStr(NORNELOR.Gyk.Kenin, "#0.000", 11) & _
                        ValToStr(NORNELOR.Gyk.Tz_hn, "#0", 11)
                ' Written without a label; OpenFileAs reads these three fields at columns 1, 12
                ' and 23.
                Call F_WriteLine(Sr, s_wk, nc)

                ' 11 R.W.L.の計算方法
                s_wk = ValToStr(NORNELOR.khn.rwl_sw, "0", 11) & _
                       "     $R.W.L.の計算方法"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 12　コンクリート基準強度
                s_wk = ValToStr(NORNELOR.khn.sig_s, "#0.0", 11) & _
                       "     $コンクリート基準強度"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 13　水の単位体積重量
                s_wk = ValToStr(NORNELOR.khn.gnm_w, "#0.0", 11) & _
                       "     $水の単位体積重量"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 14　設計震度・見かけの震度
                s_wk = ValToStr(NORNELOR.Cal.snd, "0.00", 11) & _
                       "     $設計震度"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 15　見かけの震度
                s_wk = ValToStr(NORNELOR.Cal.mkk_snd, "0.00", 11) & _
                       "     $見かけの震度"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 15-1  見かけの震度設定モード
                s_wk = ValToStr(NORNELOR.Cal.mkk_snd_sw, "0", 11) & _
                       ValToStr(NORNELOR.Cal.pdw_sw, "0", 11) & _
                       ValToStr(NORNELOR.khn.pdw_sayo_sw, "0", 11) & _
                       ValToStr(NORNELOR.Cal.sw_Marume, "0", 11) & _
                       "     $見かけの震度の計算手法"
                Call F_WriteLine(Sr, s_wk, nc)

                ' 14 矢板
                s_wk = "$矢板"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-1 矢板形式
                s_wk = ValToStr(NORNELOR.Kzi.yit_sw, "0", 11) & _
                       "     $矢板形式　　　　0：Ｕ形　　1：Ｚ形　　2：任意　　3：鋼管矢板　　4：ハット形"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-2 Ｕ形矢板種類
                s_wk = ValToStr(NORNELOR.Kzi.ugt_sw, "0", 11) & _
                       "     $Ｕ形矢板種類　　0：改良型　1：一般型　2：広幅型"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-3-1 矢板材質
                s_wk = ValToStr(NORNELOR.Kzi.sgm_sw(0), "0", 11) & _
                       "     $矢板材質（Ｕ形・Ｚ形・任意）"
                Call F_WriteLine(Sr, s_wk, nc)
                s_wk = ValToStr(NORNELOR.Kzi.sgm_sw(1), "0", 11) & _
                       "     $矢板材質（鋼管矢板）"
                Call F_WriteLine(Sr, s_wk, nc)
                s_wk = ValToStr(NORNELOR.Kzi.sgm_sw(2), "0", 11) & _
                       "     $矢板材質（ハット形）"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-3-2 許容応力度（常時・地震時）
                s_wk = ValToStr(NORNELOR.Kzi.sgm(0), "#0.000", 11) & _
                       "     $許容応力度（常時）"
                Call F_WriteLine(Sr, s_wk, nc)
                s_wk = ValToStr(NORNELOR.Kzi.sgm(1), "#0.000", 11) & _
                       "     $許容応力度（地震時）"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-3-2-1
                s_wk = ValToStr(NORNELOR.Kzi.sgm(2), "#0.000", 11) & _
                       "     $降伏応力度"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 16-3-3 ヤング係数
                s_wk = ValToStr(NORNELOR.Kzi.Es, "#0.000", 11) & _
                       "     $ヤング係数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 17 任意矢板
                s_wk = "$任意矢板"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 17-3 既定の矢板データ

                s_wk = ValToStr(NORNELOR.Kzi.ny.kycc, "#0", 11) & _
                       "     $既定矢板データ数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' One line per standard pile number. The count line just above tells OpenFileAs
                ' how many to read, so the two must stay in step.
                For j = 0 To NORNELOR.Kzi.ny.kycc - 1
                    s_wk = ValToStr(NORNELOR.Kzi.ny.kyno(j), "#0", 11)
                    Call F_WriteLine(Sr, s_wk, nc)
                Next j
                ' 17-4 追加矢板データ
                s_wk = ValToStr(NORNELOR.Kzi.ny.aycc, "#0", 11) & _
                       "     $追加矢板データ数"
                Call F_WriteLine(Sr, s_wk, nc)
                For j = 0 To NORNELOR.Kzi.ny.aycc - 1
                    s_wk = ValToStr(NORNELOR.Kzi.ny.ayno(j), "#0", 11)
                    Call F_WriteLine(Sr, s_wk, nc)
                Next j

                ' 17-5 鋼管矢板
                '
                s_wk = "$鋼管矢板"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 17-5-1 鋼管矢板径圧別ログ
                s_wk = ValToStr(NORNELOR.Kzi.Ktlog, "#0", 11)
                Call F_WriteLine(Sr, s_wk, nc)
                ' 17-5-2 計算用鋼管矢板データ
                For i = 0 To 2
                    ' Count line then rows, mirroring the three groups OpenFileAs reads.
                    s_wk = ValToStr(NORNELOR.Kzi.kky(i).count, "#0", 11)
                    Call F_WriteLine(Sr, s_wk, nc)
                    For j = 0 To NORNELOR.Kzi.kky(i).count - 1
                        s_wk = ValToStr(NORNELOR.Kzi.kky(i).gk(j), "##0.0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).at(j), "##0.0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).tg(j), "0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).ty(j), "##0.0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).m_I(j), "##0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).m_Z(j), "##0", 11) & _
                               ValToStr(NORNELOR.Kzi.kky(i).m_A(j), "##0.0", 11)
                        Call F_WriteLine(Sr, s_wk, nc)
                    Next j
                Next i
                ' 18-1 タイ材
                s_wk = "$タイ材"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 18-1-1 タイ材取付間隔
                s_wk = ValToStr(NORNELOR.Tai.tdist, "#0.000", 11) & _
                       "     $タイ材取付間隔（直接入力）"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 18-1-2 矢板枚数
                s_wk = ValToStr(NORNELOR.Tai.tymsu, "#0", 11) & _
                       "     $矢板枚数"
                Call F_WriteLine(Sr, s_wk, nc)
                '  18-1-3 タイ材選択
                s_wk = ValToStr(NORNELOR.Tai.tai_sw, "0", 11) & _
                       "     $タイ材種類"
                Call F_WriteLine(Sr, s_wk, nc)
                '  18-1-4 
                s_wk = ValToStr(NORNELOR.Tai.tirdd_sw, "0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmT(0), "##0.0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmT(1), "##0.0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmT(2), "##0.0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmH(0), "##0.0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmH(1), "##0.0", 11) & _
                        ValToStr(NORNELOR.Tai.sgmH(2), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(0), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(1), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(2), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(3), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(4), "##0.0", 11) & _
                       ValToStr(NORNELOR.Tai.sgsT(5), "##0.0", 11) & _
                       "     $タイロッド種類及びタイロッド＆腹起し材応力度"
                ' Thirteen fields on one line. The order must match the column offsets OpenFileAs
                ' uses for tirdd_sw, sgmT, sgmH and sgsT.
                Call F_WriteLine(Sr, s_wk, nc)
                ' 18-1-5 タイ材間隔設定方法
                s_wk = ValToStr(NORNELOR.Tai.tdist_sw, "0", 11) & _
                       "     $タイ材取付間隔設定方法"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 18-1-6 タイ材間隔設定方法
                s_wk = ValToStr(NORNELOR.Tai.swTr(0), "0", 11) & _
                       ValToStr(NORNELOR.Tai.swTr(1), "0", 11) & _
                       ValToStr(NORNELOR.Tai.sw_TysTyk, "0", 11) & _
                       "     $タイブル系の許容荷重の取り扱い及び照査用特性値"
                Call F_WriteLine(Sr, s_wk, nc)

                ' For each tie kind, sw(0) = 1 is saved as -1, meaning all. Otherwise the selected
                ' indices from 1 to NORNELOR.Tzi(n).count are counted and then listed. With count
                ' 4 and sw(2) and sw(4) set, the lines are 2, then 2 and 4.
                For n = 0 To 3
                    i = NORNELOR.Tai.Tz(n).sw(0)
                    If i = 1 Then
                        s_wk = ValToStr(-1, "0", 11)
                        Select Case n
                            Case 0  ' タイロッド
                                s_wk = s_wk & "     $タイロッド"
                            Case 1  ' タイブル
                                s_wk = s_wk & "     $タイブル"
                            Case 2  ' タイケーブル
                                s_wk = s_wk & "     $タイケーブル"
                            Case 3  ' タイロープ
                                s_wk = s_wk & "     $タイロープ"
                        End Select
                        Call F_WriteLine(Sr, s_wk, nc)
                    Else
                        i_wk = 0
                        ' Counting comes first because OpenFileAs reads the count before the
                        ' indices.
                        For i = 1 To NORNELOR.Tzi(n).count
                            If NORNELOR.Tai.Tz(n).sw(i) = 1 Then
                                i_wk += 1
                            End If
                        Next i
                        s_wk = ValToStr(i_wk, "#0", 11)
                        Select Case n
                            Case 0  ' タイロッド
                                s_wk = s_wk & "     $タイロッド"
                            Case 1  ' タイブル
                                s_wk = s_wk & "     $タイブル"
                            Case 2  ' タイケーブル
                                s_wk = s_wk & "     $タイケーブル"
                            Case 3  ' タイロープ
                                s_wk = s_wk & "     $タイロープ"
                        End Select
                        Call F_WriteLine(Sr, s_wk, nc)
                        For i = 1 To NORNELOR.Tzi(n).count
                            If NORNELOR.Tai.Tz(n).sw(i) = 1 Then
                                s_wk = ValToStr(i, "0", 11)
                                Call F_WriteLine(Sr, s_wk, nc)
                            End If
                        Next i
                    End If
                Next n
                ' Same scheme for the wales, bounded by NORNELOR.Hrs.count.
                i = NORNELOR.Tai.Hrs.sw(0)
                If i = 1 Then
                    s_wk = ValToStr(-1, "0", 11) & "     $腹起こし"
                    Call F_WriteLine(Sr, s_wk, nc)
                Else
                    i_wk = 0
                    For i = 1 To NORNELOR.Hrs.count
                        If NORNELOR.Tai.Hrs.sw(i) = 1 Then
                            i_wk += 1
                        End If
                    Next i
                    s_wk = ValToStr(i_wk, "#0", 11) & "     $腹起こし"
                    Call F_WriteLine(Sr, s_wk, nc)
                    For i = 1 To NORNELOR.Hrs.count
                        If NORNELOR.Tai.Hrs.sw(i) = 1 Then
                            s_wk = ValToStr(i, "0", 11)
                            Call F_WriteLine(Sr, s_wk, nc)
                        End If
                    Next i
                End If
                ' 19-1 腐食
                s_wk = "$腐食"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-1 電気防食率
                s_wk = ValToStr(NORNELOR.Fsk.Denki_Ritsu, "0.00", 11) & _
                       "     $電気防食率"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-2 電気防食有効年数
                s_wk = ValToStr(NORNELOR.Fsk.Denki_Nensu, "#0", 11) & _
                       "     $電気防食有効年数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-3 耐用年数
                s_wk = ValToStr(NORNELOR.Fsk.Taiyo_Nensu, "#0", 11) & _
                       "     $耐用年数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-4 追加矢板の低減率
                s_wk = ValToStr(NORNELOR.Fsk.Teigen, "#0", 11) & _
                       "     $追加矢板の低減率"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-5-1 腐食後の断面性能計算ＳＷ
                s_wk = ValToStr(NORNELOR.Fsk.Danmen_sw, "0", 11) & _
                       "     $腐食後の断面性能計算ＳＷ"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-1-5-2 腐食後の断面性能有効桁数
                s_wk = ValToStr(NORNELOR.Fsk.yketa, "0", 11) & _
                       ValToStr(NORNELOR.Fsk.sktsw, "0", 11) & _
                       "     $腐食後の断面性能有効桁数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 19-2 鋼材の腐食測定結果及び腐食速度
                For i = 0 To 1
                    ' Two rows, each with two blocks. A row header and a block header come before
                    ' each count, matching the two reads OpenFileAs makes before it.
                    Select Case i
                        Case 0
                            s_wk = "$前列"
                            Call F_WriteLine(Sr, s_wk, nc)
                        Case 1
                            s_wk = "$後列"
                            Call F_WriteLine(Sr, s_wk, nc)
                    End Select
                    For j = 0 To 1
                        Select Case j
                            Case 0
                                s_wk = "$現況"
                                Call F_WriteLine(Sr, s_wk, nc)
                            Case 1
                                s_wk = "$耐用期間"
                                Call F_WriteLine(Sr, s_wk, nc)
                        End Select
                        ' 19-2-1
                        s_wk = ValToStr(NORNELOR.Fsk.KYT(i, j).Np, "#0", 11)
                        Call F_WriteLine(Sr, s_wk, nc)
                        For k = 0 To NORNELOR.Fsk.KYT(i, j).Np - 1
                            ' Six fields per row, from column 1 to 56, in the order the newer
                            ' branch of OpenFileAs reads. The exact-10000 layout is never written.
                            s_wk = ValToStr(NORNELOR.Fsk.KYT(i, j).LvHe(k), "#0.000", 11) & _
                                   ValToStr(NORNELOR.Fsk.KYT(i, j).DVal(k, 0), "#0.000", 11) & _
                                   ValToStr(NORNELOR.Fsk.KYT(i, j).Bosk(k, 0), "0", 11) & _
                                   ValToStr(NORNELOR.Fsk.KYT(i, j).DVal(k, 1), "#0.000", 11) & _
                                   ValToStr(NORNELOR.Fsk.KYT(i, j).Bosk(k, 1), "0", 11) & _
                                   ValToStr(NORNELOR.Fsk.KYT(i, j).Tegn(k), "0", 11) '  板厚低減率 2014/04/14 追加
                            Call F_WriteLine(Sr, s_wk, nc)
                        Next k
                    Next j
                Next i

                '腹起こし・タイ材腐食データ
                For n = 0 To 1
                    Select Case n
                        Case 0
                            s_wk = "$腹起こし"
                            Call F_WriteLine(Sr, s_wk, nc)
                        Case 1
                            s_wk = "$タイ材"
                            Call F_WriteLine(Sr, s_wk, nc)
                    End Select

                    ' 腐食しろ
                    s_wk = ValToStr(NORNELOR.Fsk.HTz(n).FkSr, "0.000", 11) & _
                           "     $腐食しろ"
                    Call F_WriteLine(Sr, s_wk, nc)
                    ' 腐食速度
                    s_wk = ValToStr(NORNELOR.Fsk.HTz(n).DVal, "0.000", 11) & _
                           "     $腐食速度"
                    Call F_WriteLine(Sr, s_wk, nc)
                    ' 耐用年数
                    s_wk = ValToStr(NORNELOR.Fsk.HTz(n).Taiyo_Nensu, "0", 11) & _
                           "     $耐用年数"
                    Call F_WriteLine(Sr, s_wk, nc)
                Next n

                ' 20 土層条件
                s_wk = "$土質条件"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 20-1 土層等データー数
                For n = 0 To 2
                    ' Only three sides are written. On reading, the fourth group of pre-12000
                    ' files has already been merged into side 1.
                    Select Case n
                        Case 0
                            s_wk = "$海側"
                            Call F_WriteLine(Sr, s_wk, nc)
                        Case 1
                            s_wk = "$中詰"
                            Call F_WriteLine(Sr, s_wk, nc)
                        Case 2
                            s_wk = "$陸側"
                            Call F_WriteLine(Sr, s_wk, nc)
                    End Select
                    s_wk = ValToStr(NORNELOR.Dos.Ds(n).count, "#0", 11) & _
                           ValToStr(NORNELOR.Dos.Ds(n).ckjn, "#0.000", 11) & _
                           "     $土層数・粘着力基準高"
                    Call F_WriteLine(Sr, s_wk, nc)
                    ' 20-1-2,20-1-3,20-1-4,20-1-5,20-1-6,20-1-7,20-1-8,20-1-9
                    For i = 0 To NORNELOR.Dos.Ds(n).count - 1
                        ' Eleven lines per layer in a fixed order. A new layer property needs a
                        ' new line placed at the same point here and in OpenFileAs.
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).lv(i), "#0.000", 11) & _
                               "     $土層標高"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).mdsFlag(i), "0", 11) & _
                               "     $土層種類　0：砂質土　1：粘性土"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).sgnm(i), "#0.000", 11) & _
                               "     $単位体積重量（湿潤）"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).hgnm(i), "#0.000", 11) & _
                               "     $単位体積重量（飽和）"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).mfai(i), "#0.0", 11) & _
                               "     $内部摩擦角"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).c0(i), "#0.000", 11) & _
                               "     $粘着力"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).ck(i), "#0.000", 11) & _
                               "     $粘着勾配"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).ksw(i), "0", 11) & _
                               "     $Kh値の計算方法"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).Nt(i), "#0.0", 11) & _
                               "     $Ｎ値"
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).Kh(i), "#0.0", 11) & _
                               "     $地盤反力係数 Kh"
                        Call F_WriteLine(Sr, s_wk, nc)
                        'Ver:17005 R7.10 追加
                        s_wk = ValToStr(NORNELOR.Dos.Ds(n).E0(i), "#0", 11) & _
                               "     $弾性係数"
                        Call F_WriteLine(Sr, s_wk, nc)
                    Next i
                Next n

                ' 20-2
                s_wk = ValToStr(NORNELOR.Dos.CBunbo, "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.BH_doj, "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.nks_f(0), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.nks_f(1), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.nks_f(2), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.sw_nf, "0", 11)
                Call F_WriteLine(Sr, s_wk, nc)
                ' 20-2-1
                s_wk = ValToStr(NORNELOR.Dos.joj_ndt_sw, "0", 11) & _
                       "     $土圧の計算方法"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 20-2-2
                s_wk = ValToStr(NORNELOR.Dos.KhAlpha(0), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.KhAlpha(1), "#0.0", 11) & _
                       "     $地盤反力係数の推定に用いる係数α"
                Call F_WriteLine(Sr, s_wk, nc)
                '
                ' 20-2-3
                s_wk = ValToStr(NORNELOR.Dos.SdhKaku(0), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.SdhKaku(1), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.SshKaku(0), "#0.0", 11) & _
                       ValToStr(NORNELOR.Dos.SshKaku(1), "#0.0", 11) & _
                       ValToStr(NORNELOR.Gyk.sw_cnkd(0), "#0.0", 11) & _
                       ValToStr(NORNELOR.Gyk.sw_cnkd(1), "#0.0", 11) & _
                        "     $粘性土－主働側崩壊角規定値＆主働側自然崩壊角規定値"
                ' sw_cnkd shares the angle line at columns 45 and 56, where OpenFileAs reads it
                ' without taking a new line.
                Call F_WriteLine(Sr, s_wk, nc)
                ' 20-4 地盤条件
                ' 20-4-9
                s_wk = "$他外力"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 20-4-9-1 上載荷重
                For i = 0 To 2
                    s_wk = ""
                    For j = 0 To 2
                        s_wk = s_wk & ValToStr(NORNELOR.Gyk.J_kju(i, j), "#0.000", 11)
                    Next j
                    s_wk = s_wk & "     $上載荷重－"
                    Select Case i
                        Case 0
                            s_wk = s_wk & "常時"
                        Case 1
                            s_wk = s_wk & "地震時"
                        Case 2
                            s_wk = s_wk & "津波時"
                    End Select
                    Call F_WriteLine(Sr, s_wk, nc)
                Next i

                ' 20-4-2
                For i = 0 To 2
                    ' Each group is a count line, then per entry a whole-line name and a two-field
                    ' line. A name containing a line break would shift every later read.
                    s_wk = ValToStr(NORNELOR.Gyk.Gk.gcnt(i), "#0", 11)
                    Call F_WriteLine(Sr, s_wk, nc)
                    For j = 0 To NORNELOR.Gyk.Gk.gcnt(i) - 1
                        s_wk = NORNELOR.Gyk.Gk.gname(i, j)
                        Call F_WriteLine(Sr, s_wk, nc)
                        ' 20-4-2-1
                        s_wk = ValToStr(NORNELOR.Gyk.Gk.gh(i, j), "#0.000", 11) & _
                               ValToStr(NORNELOR.Gyk.Gk.gy(i, j), "#0.000", 11)
                        Call F_WriteLine(Sr, s_wk, nc)
                    Next j
                Next i

                ' 21 計算条件
                s_wk = "$計算条件"
                Call F_WriteLine(Sr, s_wk, nc)
                ' Only column 0 of Cal_sw is saved, the same column OpenFileAs fills.
                For i = 0 To 4
                    s_wk = ValToStr(NORNELOR.Cal.Cal_sw(i, 0), "0", 11)
                    Select Case i
                        Case 0
                            s_wk = s_wk & "     $フリーアースサポート法(仮想ばり法)"
                        Case 1
                            s_wk = s_wk & "     $たわみ曲線法"
                        Case 2
                            s_wk = s_wk & "     $ロウの方法"
                        Case 3
                            s_wk = s_wk & "     $セルの計算法"
                        Case 4
                            s_wk = s_wk & "     $大堀らの方法"
                    End Select
                    Call F_WriteLine(Sr, s_wk, nc)
                Next i
                s_wk = ValToStr(NORNELOR.Cal.Fre_sw_ktn, "0", 11) & _
                        ValToStr(NORNELOR.Cal.Cal_kgn, "0", 11) & _
                        ValToStr(NORNELOR.Cal.Alph, "0.00", 11) & _
                        ValToStr(NORNELOR.Cal.Cal_yt_Ork, "0", 11) & _
                        ValToStr(NORNELOR.Cal.row_mtsw, "0", 11) & _
                        ValToStr(NORNELOR.Cal.row_lh, "#0.0", 11) & _
                        ValToStr(NORNELOR.Cal.sw_Nkd_sd, "0", 11) & _
                        ValToStr(NORNELOR.Cal.sw_Cel_Ds, "0", 11) & _
                       "     $仮想ばり法　モーメントの計算範囲"
                Call F_WriteLine(Sr, s_wk, nc)

                s_wk = ValToStr(NORNELOR.Cal.Fre_Ks_Cal_sw, "0", 11) & _
                       "     $仮想ばり法　仮想海底面の設定"
                Call F_WriteLine(Sr, s_wk, nc)

                s_wk = ValToStr(NORNELOR.SFE.f_sw, "0", 11) & _
                       "     $フリーアースサポート法　根入れ　安全率"
                Call F_WriteLine(Sr, s_wk, nc)

                ' Three lines per group in the order levels, factor, factors, matching the reads
                ' in OpenFileAs.
                For i = 0 To 2
                    s_wk = ValToStr(NORNELOR.Cal.Fre_Ks_Level(i), "#0.000", 11) & _
                            ValToStr(NORNELOR.Cal.Cell_Kyy_hni(i), "#0.000", 11) & _
                       "     $仮想ばり法　仮想海底面および矢板頭部の許容水平変位量"
                    Call F_WriteLine(Sr, s_wk, nc)

                    s_wk = ValToStr(NORNELOR.SFE.Free_Nir_K(i), "#0.000", 11) & _
                       "     $フリーアースサポート法　根入れ長係数"
                    Call F_WriteLine(Sr, s_wk, nc)

                    s_wk = ValToStr(NORNELOR.SFE.Twam_Nir_K(i), "#0.000", 11) & _
                            ValToStr(NORNELOR.SFE.NKD_Sndn_K(i), "#0.000", 11) & _
                            ValToStr(NORNELOR.SFE.Blck_KTD_K(i), "#0.000", 11) & _
                           "     $安全率（たわみ曲線法　根入れ長・中詰せん断・壁体滑動）"
                    Call F_WriteLine(Sr, s_wk, nc)
                Next i

                s_wk = ValToStr(NORNELOR.Cal.Tzi_sw_ktn, "0", 11) & _
                       ValToStr(NORNELOR.Cal.Tzi_DS_Cal_sw, "0", 11) & _
                       ValToStr(NORNELOR.Cal.Tzi_Ks_Cal_sw, "0", 11) & _
                       "     $タイ材・腹起こしの検討"
                Call F_WriteLine(Sr, s_wk, nc)
                ' Six levels on one line: the three Tzi_DS_level values, then the three
                ' Tzi_Ks_level values.
                s_wk = ValToStr(NORNELOR.Cal.Tzi_DS_level(0), "#0.000", 11) & _
                      ValToStr(NORNELOR.Cal.Tzi_DS_level(1), "#0.000", 11) & _
                      ValToStr(NORNELOR.Cal.Tzi_DS_level(2), "#0.000", 11) & _
                      ValToStr(NORNELOR.Cal.Tzi_Ks_level(0), "#0.000", 11) & _
                      ValToStr(NORNELOR.Cal.Tzi_Ks_level(1), "#0.000", 11) & _
                      ValToStr(NORNELOR.Cal.Tzi_Ks_level(2), "#0.000", 11) & _
                       "     $タイ材・腹起こしの検討　海底面・仮想海底面任意指定"
                Call F_WriteLine(Sr, s_wk, nc)

                s_wk = ValToStr(NORNELOR.Cal.lnsw, "0", 11) & _
                       "     $根入れ深度の有効・無効"
                Call F_WriteLine(Sr, s_wk, nc)
                s_wk = ValToStr(NORNELOR.Cal.mrm_nir, "#0.000", 11) & _
                       "     $根入れ長丸め単位"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 22 根入れ長
                s_wk = ValToStr(NORNELOR.Cal.dlen, "#0.000", 11) & _
                       "     $根入れ深度"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 23-1 震度の取扱いー常時R.W.L.
                s_wk = ValToStr(NORNELOR.Cal.rwl_sw, "0", 11) & _
                       "     $震度の取り扱い－R.W.L."
                Call F_WriteLine(Sr, s_wk, nc)
                ' 23-2 震度の取扱いー常時L.W.L.
                s_wk = ValToStr(NORNELOR.Cal.lwl_sw, "0", 11) & _
                       "     $震度の取り扱い－L.W.L."
                Call F_WriteLine(Sr, s_wk, nc)
                ' 23-3 粘性土の取り扱い
                s_wk = ValToStr(NORNELOR.Dos.jsn_ndt_sw, "0", 11) & _
                       ValToStr(NORNELOR.Dos.jsn_ndfusw, "0", 11) & _
                       "     $粘性土の取り扱い"
                Call F_WriteLine(Sr, s_wk, nc)
                ' 23-3-追加 Ver.10000 補完追加
                s_wk = ValToStr(NORNELOR.Cal.hokan_sw, "0", 11) & _
                       "     $粘性土－土圧の計算方法－L.W.L."
                Call F_WriteLine(Sr, s_wk, nc)
                '  粘性土と矢板　除外追加　2014.03.19
                s_wk = ValToStr(NORNELOR.Cal.mComp_SW_DL10, "0", 11) & _
                       "     $海底面～海底面-10mにある粘性土層の土圧強度と比較"
                Call F_WriteLine(Sr, s_wk, nc)
                s_wk = ValToStr(NORNELOR.Cal.mComp_SW_10Dp, "0", 11) & _
                       "     $(海底面-10m以深)土層上限の土圧強度と比較"
                Call F_WriteLine(Sr, s_wk, nc)

                ' ver V.10000 部分係数等の設定
                s_wk = "$部分係数"
                Call F_WriteLine(Sr, s_wk, nc)
                ' - 1
                s_wk = ValToStr(NORNELOR.BKS.d_Sh, "#0", 11) & _
                       "     $矢板根入れ－フリーアースサポート法　支配土層"
                Call F_WriteLine(Sr, s_wk, nc)
                ' - 2
                For k = 0 To 2
                    ' YNF has three lines, and every later factor group has two, matching the loop
                    ' bounds in OpenFileAs.
                    s_wk = ValToStr(NORNELOR.BKS.YNF.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YNF.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YNF.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $矢板根入れ－フリーアースサポート法　永続（砂質土）"
                    ElseIf k = 1 Then
                        s_wk = s_wk & "     $矢板根入れ－フリーアースサポート法　永続（粘性土）"
                    Else
                        s_wk = s_wk & "     $矢板根入れ－フリーアースサポート法　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 3
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.YNT.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YNT.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YNT.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $矢板根入れ－たわみ曲線法　永続状態"
                    Else
                        s_wk = s_wk & "     $矢板根入れ－たわみ曲線法　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 4
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.YOF.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YOF.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YOF.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $矢板壁応力－フリーアースサポート法　永続状態"
                    Else
                        s_wk = s_wk & "     $矢板壁応力－フリーアースサポート法　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 5
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.YOT.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YOT.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.YOT.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $矢板壁応力－たわみ曲線法　永続状態"
                    Else
                        s_wk = s_wk & "     $矢板壁応力－たわみ曲線法　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 6
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.TOK.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.TOK.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.TOK.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $タイ材　永続状態"
                    Else
                        s_wk = s_wk & "     $タイ材　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 7
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.HOS.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.HOS.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.HOS.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $腹起し　永続状態"
                    Else
                        s_wk = s_wk & "     $腹起し　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 8
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.NKS.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.NKS.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.NKS.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $中詰のせん断抵抗　永続状態"
                    Else
                        s_wk = s_wk & "     $中詰のせん断抵抗　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k
                ' - 9
                For k = 0 To 1
                    s_wk = ValToStr(NORNELOR.BKS.KTD.GR(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.KTD.GS(k), "#0.00", 11) & _
                            ValToStr(NORNELOR.BKS.KTD.mG(k), "#0.00", 11)
                    If k = 0 Then
                        s_wk = s_wk & "     $壁体の滑動　永続状態"
                    Else
                        s_wk = s_wk & "     $壁体の滑動　L1地震動"
                    End If
                    Call F_WriteLine(Sr, s_wk, nc)
                Next k

                ' 任意土圧 12/2
                s_wk = "$任意土圧"
                Call F_WriteLine(Sr, s_wk, nc)
                ' Three sides, each with a header, three cases with their own headers, a count and
                ' NDsw line, and the rows.
                For i = 0 To 2
                    Select Case i
                        Case 0
                            s_wk = "$海側"
                        Case 1
                            s_wk = "$中詰"
                        Case 2
                            s_wk = "$陸側"
                    End Select
                    Call F_WriteLine(Sr, s_wk, nc)
                    For k = 0 To 2
                        Select Case k
                            Case 0
                                s_wk = "$常時"
                            Case 1
                                s_wk = "$地震時"
                            Case 2
                                s_wk = "$津波引波時"
                        End Select
                        Call F_WriteLine(Sr, s_wk, nc)
                        s_wk = ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).count, "#0", 11) & _
                                ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).NDsw, "#0", 11) & _
                                     "     $データ数"
                        Call F_WriteLine(Sr, s_wk, nc)
                        '
                        For j = 0 To NORNELOR.NDs.NLt(i).Dkt(k).count - 1
                            s_wk = ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).lvu(j), "#0.000", 11) & _
                                   ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).lvd(j), "#0.000", 11) & _
                                   ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).Psu(j), "#0.000", 11) & _
                                   ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).Psd(j), "#0.000", 11) & _
                                   ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).kda(j), "#0.000", 11) & _
                                   ValToStr(NORNELOR.NDs.NLt(i).Dkt(k).kdp(j), "#0.000", 11)
                            Call F_WriteLine(Sr, s_wk, nc)
                        Next j
                    Next k
                Next i

            End Using ' Using Sr
            ' CDY is refreshed after every successful write, whatever sw is.
            Call CDY.Copy(NORNELOR)
            ' File_SaveData passes 0, so a successful save of a document clears the
            ' unsaved-changes flag.
            If sw = 0 Then FState.Dirty = 0
        Catch e As Exception
            Call AS_MSG("データを保存できません。" & e.Message, MsgBoxStyle.Critical, "保存エラー", Nothing)
            ' The Catch also skips the CDY refresh and leaves Dirty as it was.
            Return (-1)
        End Try
        Return 0
    End Function
    '
    '-------------------------------------------------------------------------------
    '   保存ファイル名の取得
    '-------------------------------------------------------------------------------
    Public Function GetFileName(ByVal FileName As String)
        Dim exten As String
        exten = FrmMain.SaveFileDialog1.DefaultExt
        With FrmMain.SaveFileDialog1 ' ファイル保存ダイアログボックスの
            ' With AddExtension and DefaultExt set to .dmz, a name typed without an extension
            ' comes back with .dmz added.
            .AddExtension = True ' 拡張子を自動設定する
            .FileName = FileName ' ダイアログボックスに　初期ファイル名を表示する
            .Filter = "二重矢板式係船岸(*.dmz)|*.dmz" ' フィルタ設定を行う場合には入力
            .InitialDirectory = NORNELOR_FPath ' ファイル・パス
            ' The dialog's own overwrite prompt is off because File_SaveAs asks its own
            ' Yes/No/Cancel question.
            .OverwritePrompt = False ' 同名が存在しても警告しない
            .DefaultExt = ".dmz"
            exten = FrmMain.SaveFileDialog1.DefaultExt
            If FrmMain.SaveFileDialog1.ShowDialog = DialogResult.OK Then ' 保存ボタン ダイアログ表示
                GetFileName = FrmMain.SaveFileDialog1.FileName
            Else
                ' The empty string is the signal File_SaveAs checks for to detect a cancel.
                GetFileName = "" ' キャンセルボタン
            End If
        End With
    End Function
    '-------------------------------------------------------------------------------
    '   パスからファイル名に分割セットする
    '-------------------------------------------------------------------------------
    Public Sub GetFilePath(ByVal Moji As String, ByRef FPath As String, ByRef FName As String)
        ' Splits at the last backslash or system separator. The folder keeps the separator so a
        ' title can be appended directly: C:\Data\Pier1.dmz gives FPath C:\Data\ and FName Pier1.dmz.
        ' With no separator the loop ends with i = 0, so FPath is empty and FName is the whole
        ' string. An empty input yields two empty strings.
        Dim i As Integer
        '
        If Len(Moji) > 0 Then
            For i = Len(Moji) To 1 Step -1
                ' The search runs from the end, so the last backslash or system separator wins.
                If Mid(Moji, i, 1) = "\" Or Mid(Moji, i, 1) = IO.Path.DirectorySeparatorChar Then
                    Exit For
                End If
            Next i
            FPath = Mid(Moji, 1, i)
            FName = Mid(Moji, i + 1)
        Else
            FPath = ""
            FName = ""
        End If
    End Sub
    '-------------------------------------------------------------------------------
    '   リストを更新する
    '-------------------------------------------------------------------------------
    Public Sub UpdateFileMenu(ByVal FileName As String)
        ' Three steps in order: find where FileName already sits, or take slot 4 when it is
        ' absent; shift the stored names down to that slot and store FileName first; then rebuild
        ' the menu. With A, B, C, D listed, opening C gives C, A, B, D; opening a new E gives E,
        ' A, B, C, and D drops out.
        Dim lPos As Integer
        '
        Call OnRecentFileList(FileName, lPos)   ' 渡されたリストをセットする
        Call WriteRecentFile(FileName, lPos)    ' レジストリ内の値を更新する
        Call GetRecentFile()                    ' ファイル枝行の後にメニューを更新する
    End Sub
    '
    '-------------------------------------------------------------------------------
    '   リストを渡される
    '-------------------------------------------------------------------------------
    Public Function OnRecentFileList(ByVal FileName As String, ByRef nPos As Integer) As Integer
        Dim i As Integer
        ' Compares against the menu texts of items 1 to 4, so the menu must reflect the stored
        ' list. The comparison is exact, including case and path form.
        For i = 1 To 4
            If RecentFile(i).Text = FileName Then
                OnRecentFileList = -1
                nPos = i
                Exit Function
            End If
        Next i
        OnRecentFileList = 0
        ' Not found: slot 4 is used, so the shift overwrites the oldest entry.
        nPos = 4
    End Function
    '-------------------------------------------------------------------------------
    '   レジストリ内の値を更新する
    '-------------------------------------------------------------------------------
    Public Sub WriteRecentFile(ByVal FileName As String, ByVal nPos As Integer)
        ' The loop walks from slot nPos - 1 down to 1, copying each non-empty RecentFile(i) into
        ' RecentFile(i+1). Going from the lower end up means each value is copied before it is
        ' overwritten. Empty keys are skipped, and nPos = 1 shifts nothing.
        Dim i As Integer
        Dim strSection As String
        Dim wFile2 As String
        ' レジストリ内の値を更新する
        For i = nPos - 1 To 1 Step -1
            strSection = "RecentFile" + CStr(i)     ' セクション名を作成
            wFile2 = GetSetting(ThisApp, ThisKey, strSection, "")  ' レジストリを読み込む
            If wFile2 <> "" Then                   ' セットされている場合
                strSection = "RecentFile" + CStr(i + 1) ' ひとつ下のセクションへ保存する
                SaveSetting(ThisApp, ThisKey, strSection, wFile2)
            End If
        Next i
        ' The newest name always goes into RecentFile1, replacing whatever the shift left there.
        SaveSetting(ThisApp, ThisKey, "RecentFile1", FileName)  ' 一番上に最新のファイル名を保存する
    End Sub
    '-------------------------------------------------------------------------------
    '   ファイル枝行の後にメニューを更新する
    '-------------------------------------------------------------------------------
    Public Sub GetRecentFile()
        Dim aRecentFile
        Dim i, j As Integer
        Dim Ret As String
        Const c As String = "RecentFile1"
        Ret = GetSetting(ThisApp, ThisKey, c) ' （レジストリから最新のファイル名を読み込む）
        ' When nothing was ever stored, the menu items are left as they are.
        If Ret = vbNullString Then Exit Sub ' 一度も開いていない場合は処理
        ' レジストリの全ファイル名を読み込む
        aRecentFile = GetAllSettings(ThisApp, ThisKey)
        '
        For j = 0 To 3
            ' All four items are cleared and hidden first, so any items without a stored name stay
            ' hidden.
            RecentFile(j + 1).Text = "" ' メニュー用コントロールのキャプションにセットする
            RecentFile(j + 1).Visible = False
        Next j
        ' GetAllSettings gives a two-dimensional array of key and value pairs, and column 1 is the
        ' stored path. Items are filled in array order, one per stored key.
        For i = 0 To UBound(aRecentFile)
            RecentFile(i + 1).Text = aRecentFile(i, 1) ' メニュー用コントロールのキャプションにセットする
            RecentFile(i + 1).Visible = True
        Next i
    End Sub
    '-------------------------------------------------------------------------------
    '   CAL TIME 及び CALファイルセーブ
    '-------------------------------------------------------------------------------
    Public Sub Save_TIME_AND_CAL_DATA()
        ' The document-name file is written first, then the time stamp.
        Call Save_CAL_DATA()
        Call Save_CAL_TIME()
    End Sub
    '-------------------------------------------------------------------------------
    '   TIME Data write B_debug B for Batch
    '-------------------------------------------------------------------------------
    Public Sub Save_CAL_TIME()
        ' The file name is relative, so the drive and folder are switched to NORNELOR_PATH first and
        ' the file is written there. Errors are ignored.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        '
        Try
            Using Sr As New System.IO.StreamWriter("CAL_TM_DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Two lines: the date as yy/MM/dd and the time as HH:mm:ss, taken at the moment of
                ' the call.
                Sr.WriteLine(Format(Now, "yy/MM/dd"))
                Sr.WriteLine(Format(Now, "HH:mm:ss"))
            End Using ' Using Sr
        Catch e As Exception
        End Try

    End Sub

    '-------------------------------------------------------------------------------
    '   CALファイルSet システム Break 解析用　Batch
    '-------------------------------------------------------------------------------
    Public Sub Save_CAL_DATA()
        ' The relative name CAL_FL_DAT needs the current drive and folder set to NORNELOR_PATH.
        ' Errors are ignored.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        Try
            Using Sr As New System.IO.StreamWriter("CAL_FL_DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The first line is the title without its four-character extension, and the second
                ' the folder with its trailing separator. For C:\Data\Pier1.dmz these are Pier1
                ' and C:\Data\.
                Sr.WriteLine(Left(NORNELOR_FTITL, Len(NORNELOR_FTITL) - 4))
                Sr.WriteLine(NORNELOR_FPath)
            End Using ' Using Sr
        Catch e As Exception
        End Try
    End Sub
    '-------------------------------------------------------------------------------
    '   CAL-FLG.TXTファイルOpen
    '-------------------------------------------------------------------------------
    Public Sub Open_Cal_Flg()
        ' Reads DYM_FLG from NORNELOR_PATH. If the file is missing or unreadable, Cal_Flg keeps its
        ' previous value.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        Try
            Using Sr As New System.IO.StreamReader("DYM_FLG", System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Only the first line is used. Val takes its leading number, which is 0 for an
                ' empty line.
                Cal_Flg = Val(Sr.ReadLine())
            End Using ' Using Sr
        Catch e As Exception
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '   ERR-FLGファイルOpen
    '-------------------------------------------------------------------------------
    Public Sub Open_Err_Flg()
        ' Reads DYM_Err_FLG from NORNELOR_PATH. If the file is missing or unreadable, Err_Flg keeps its
        ' previous value.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        Try
            Using Sr As New System.IO.StreamReader("DYM_Err_FLG", System.Text.Encoding.GetEncoding("Shift-JIS"))
                Err_Flg = Val(Sr.ReadLine())
            End Using ' Using Sr
        Catch e As Exception
        End Try
    End Sub


    '-------------------------------------------------------------------------------
    '   check.txt テスト用データ出力
    '-------------------------------------------------------------------------------
    Public Sub Save_Data_TEST(ByVal mj1 As String, ByVal mj2 As String)
        ' Replaces check.txt in NORNELOR_PATH with the two strings, one per line. Failures are ignored.
        Dim fn As String
        ' The path is built as an absolute name, so unlike the readers above no change of folder
        ' is needed.
        fn = NORNELOR_PATH & "\check.txt"
        Try
            Using Sr As New System.IO.StreamWriter(fn, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Sr.WriteLine(mj1)
                Sr.WriteLine(mj2)
            End Using ' Using Sr
        Catch e As Exception
        End Try
    End Sub
    '-------------------------------------------------------------------------------
    '   NORNELOR_SW.TXT　SW ファイル OPEN　常時水位　Knin_NLを設定する
    '-------------------------------------------------------------------------------
    Public Sub Open_NORNELOR_SW()
        ' Reads two flags from NORNELOR_SW in NORNELOR_PATH, one from columns 1 to 11 of each of
        ' the first two lines.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        Try
            Using Sr As New System.IO.StreamReader("NORNELOR_SW", System.Text.Encoding.GetEncoding("Shift-JIS"))
                Ds_SKj0_sw = Val(Mid(Sr.ReadLine(), 1, 11))         '基準水位設定SW
                Ds_Knin_sw = Val(Mid(Sr.ReadLine(), 1, 11))         '  2011.6.16 追加  Knin_NL 常時水位 33-03
            End Using ' Using Sr
        Catch e As Exception
            ' Unlike the flag readers above, any failure sets both values to 0, even when the
            ' first value had already been read.
            Ds_SKj0_sw = 0
            Ds_Knin_sw = 0
        End Try
    End Sub
End Module
