Imports System.IO
Imports System.Threading

''' <summary>
''' Runs the program as its start does, on one UI thread: the forms' default instances (My.Forms)
''' belong to the thread that made them, so every test's work goes through RunOnUi.
''' Modal dialogs that the jobs open (message boxes, frmError, frmRslt, ...) are recorded in Shown
''' and closed, clicking the button named in Answers when one is queued.
''' </summary>
Public Module ProgramHost

    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    ' Called with each modal dialog before it is closed (e.g. to read or click on frmRslt).
    Public OnDialog As Action(Of Form)
    Public ProgramDir As String
    Public StartShown As String()
    Public OpenerDir As String

    Private ui As Control
    Private ReadOnly ready As New ManualResetEvent(False)

    ' Starts the program once, in a copy of the program folder, up to the main window.
    Public Function Main() As VELRAVIA.FrmMain
        If ui Is Nothing Then
            Dim t As New Thread(AddressOf UiLoop)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
            ' At the end of the run the UI thread leaves its loop itself: aborted at the unload in the middle of a
            ' paint, it left the finalization of the domain to time out, and the runner lost its summary.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                 ui.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                                 t.Join(10000)
                                                             End Sub
            ProgramDir = Path.Combine(Path.GetTempPath(), "velravia-" & Guid.NewGuid().ToString("N"))
            CopyDir(AppDomain.CurrentDomain.BaseDirectory, ProgramDir)
            ' A program on PATH standing in for the desktop's opener: it writes down what it is asked to open.
            OpenerDir = Path.Combine(ProgramDir, "opener")
            Directory.CreateDirectory(OpenerDir)
            File.WriteAllText(Path.Combine(OpenerDir, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$1"" >> """ & Path.Combine(OpenerDir, "opened.txt") & """" & vbLf)
            Process.Start("chmod", "+x " & Path.Combine(OpenerDir, "xdg-open")).WaitForExit()
            Environment.SetEnvironmentVariable("PATH", OpenerDir & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
            RunOnUi(Sub()
                        VELRAVIA.My.MyApplication.Start_Setting(ProgramDir)
                        VELRAVIA.My.MyProject.Forms.FrmMain.Show()
                        Application.DoEvents()
                    End Sub)
            StartShown = Shown.ToArray()
        End If
        Dim f As VELRAVIA.FrmMain = Nothing
        RunOnUi(Sub() f = VELRAVIA.My.MyProject.Forms.FrmMain)
        Return f
    End Function

    ' What the desktop's opener was asked to open since the last call (it runs apart, so wait a little).
    Public Function Opened() As String()
        Dim log As String = Path.Combine(OpenerDir, "opened.txt")
        For i As Integer = 1 To 50
            If File.Exists(log) Then Exit For
            Thread.Sleep(100)
        Next
        If Not File.Exists(log) Then Return New String() {}
        Thread.Sleep(100)
        Dim lines() As String = File.ReadAllLines(log)
        File.Delete(log)
        Return lines
    End Function

    ' Types text into a grid cell and ends the edit, as a user does.
    Public Sub Edit(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    ' Saves the design, starts a New one, opens the saved file again and shows tab n.
    Public Sub SaveAndReopen(ByVal f As FrmMain, ByVal name As String, ByVal n As Integer)
        Dim dmz As String = Path.Combine(ProgramHost.ProgramDir, name & ".dmz")
        f.ChkNornelorData()
        FILE_IO.File_SaveData(dmz, 1, 0)
        f.MenuItem_New.PerformClick()
        f.Set_FileOpen_Form(FILE_IO.File_Open(1, dmz))
        f.ToolBt(n).PerformClick()
        Application.DoEvents()
    End Sub

    Public Function Box(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Public Sub RunOnUi(ByVal work As Action)
        Dim err As Exception = Nothing
        ui.Invoke(New MethodInvoker(Sub()
                                        Try
                                            work()
                                        Catch ex As Exception
                                            err = ex
                                        End Try
                                    End Sub))
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub UiLoop()
        ui = New Control()
        ui.CreateControl()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick, AddressOf CloseDialogs
        timer.Start()
        ready.Set()
        Application.Run()
    End Sub

    Private Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse TypeOf f Is VELRAVIA.ProgressDialog Then Continue For
            Shown.Add(f.GetType().Name & ": " & f.Text & ": " & AllText(f))
            If OnDialog IsNot Nothing Then OnDialog(f)
            If f.IsDisposed OrElse Not f.Visible Then Continue For
            Dim btn As Button = Nothing
            If Answers.Count > 0 Then
                Dim want As String = Answers.Dequeue()
                btn = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = want)
            End If
            If btn IsNot Nothing Then btn.PerformClick() Else f.Close()
        Next
    End Sub

    Public Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' The texts a dialog shows: its controls' texts, and the strings it paints itself (Mono's message box).
    Private Function AllText(ByVal f As Form) As String
        Dim own = f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).
            Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
        Return String.Join(" | ", AllControls(f).Where(Function(c) c.Text <> "").Select(Function(c) c.Text).Concat(own))
    End Function

    Private Sub CopyDir(ByVal src As String, ByVal dst As String)
        Directory.CreateDirectory(dst)
        For Each f As String In Directory.GetFiles(src)
            File.Copy(f, Path.Combine(dst, Path.GetFileName(f)), True)
        Next
    End Sub

End Module
