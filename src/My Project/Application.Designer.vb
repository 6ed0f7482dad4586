'------------------------------------------------------------------------------
' アプリケーションの開始（Visual Basic アプリケーション フレームワーク）
'------------------------------------------------------------------------------
Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Start_Setting(Global.System.IO.Path.GetDirectoryName(Global.System.Windows.Forms.Application.ExecutablePath))
            Me.MainForm = Global.VELRAVIA.FrmMain
        End Sub

        '==========================================================
        ' FrmMain を作る前の準備
        '==========================================================
        Friend Shared Sub Start_Setting(ByVal programPath As String)
            NORNELOR_PATH = programPath
            NORNELOR_CPATH = Global.System.IO.Path.Combine(NORNELOR_PATH, "WORK") & Global.System.IO.Path.DirectorySeparatorChar
            Global.System.IO.Directory.CreateDirectory(NORNELOR_CPATH)
            Global.System.IO.Directory.SetCurrentDirectory(NORNELOR_PATH)
            SysVer.Get_SystemVer()
            SysVer.Get_SysVerNum()
            g_VerCheckFlag = CBool(GetSetting("W2Y_KX", "Settings", "VerCheckFlag", "False"))
            Global.VELRAVIA.frmSplash.Show()
            Global.VELRAVIA.frmSplash.Refresh()
        End Sub

    End Class

End Namespace
