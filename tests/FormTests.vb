Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test runs the real Form1 in a working folder of its own, with stubs/cmd.exe on PATH and
' the client PCs' shares under ./network (stubs/cmd.exe). Paths are the program's own: under Mono
' C:\NWAutoSyncServer\ini.txt is one file name in the working folder.
Public Class FormTests
    Implements IDisposable

    Const Server As String = "C:\NWAutoSyncServer"
    ''' <summary>
    ''' The tests expect steps 52 and 55 to name the locked snapshot folder exactly this, SNAPSHOT
    ''' followed by MyPWreName.
    ''' </summary>
    Const Locked As String = "SNAPSHOT.{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
    ReadOnly Home As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' A fresh folder per test instance; tests run one at a time because each one changes the
    ''' current directory and PATH, which the whole process shares.
    ''' </summary>
    ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "nwautosync-" & Guid.NewGuid().ToString("N"))
    ReadOnly Today As String = Date.Today.ToString("yyyyMMdd")
    ReadOnly Forms As New List(Of NWAutoSync.Form1)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with its own empty server
    ''' folder as the current directory.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Work)
        Directory.SetCurrentDirectory(Work)
        Directory.CreateDirectory(Server & "\Client")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Forms
            form.Dispose()
        Next
        Directory.SetCurrentDirectory(Home)
        ' Snapshots are made read-only by attrib +r /S /D, which would stop the recursive delete,
        ' so write permission is restored first; forms are disposed beforehand so their timers
        ' stop.
        Process.Start("chmod", "-R u+w " & Work).WaitForExit()
        Directory.Delete(Work, True)
    End Sub

    ' ini.txt as Label_save_box2 writes it: code, save folders 1-3, their count, then the detailed settings (MOT, MAXLAD or MAXAGE, wait).
    Private Sub Ini(Optional count As Integer = 1)
        ' The MAXLAD line keeps its leading space because step 60 appends it directly after the
        ' MOT value; the empty fourth line leaves save folder 3 blank.
        File.WriteAllLines(Server & "\ini.txt", New String() {"1234", "save1", "save2", "", count, "10", " /MAXLAD:", "1"})
    End Sub

    ' A client file for a plain share "data"; with files, the share itself.
    Private Function Client(pc As String, ParamArray files() As String) As String
        ' Ten lines in the client layout: "1" first means a plain share without "$", "1" in field
        ' 6 picks save folder 1, "True" includes the client, and blank credentials fall back to
        ' the defaults.
        File.WriteAllLines(Path.Combine(Server & "\Client", pc & ".txt"), {"1", pc, "", "", "data", "", "1", "True", "", ""})
        Dim share As String = Path.Combine("network", pc, "data")
        For Each name In files
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(share, name)))
            File.WriteAllText(Path.Combine(share, name), name)
        Next
        Return share
    End Function

    Private Function Start() As NWAutoSync.Form1
        Dim form As New NWAutoSync.Form1()
        Forms.Add(form)
        ' Showing the form raises Load, so the program's start-up logic runs as on a real launch;
        ' keeping the form in Forms lets Dispose clean it up.
        form.Show()
        Return form
    End Function

    Private Shared Function Field(form As NWAutoSync.Form1, name As String) As FieldInfo
        Return GetType(NWAutoSync.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    Private Shared Sub Raise(target As Object, onEvent As String)
        ' Calls the protected On* method by reflection so the attached handlers run without a
        ' message loop, exactly as if the event had fired.
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(control As Control)
        Raise(control, "OnClick")
    End Sub

    ' One tick of LoopTimer1: the step that PG_RUN_Level names.
    Private Shared Function Tick(form As NWAutoSync.Form1) As Integer
        Raise(form.LoopTimer1, "OnTick")
        Return Field(form, "PG_RUN_Level").GetValue(form)
    End Function

    Private Shared Sub Cycle(form As NWAutoSync.Form1)
        ' From step 10, five ticks reach 70 (10, 50, 52, 55, 60); the sixth is spare, and the
        ' assert fails a cycle that stalls.
        For steps = 1 To 6
            If Tick(form) = 70 Then Exit For
        Next
        Assert.Equal(70, Field(form, "PG_RUN_Level").GetValue(form))
    End Sub

    ' Step 60 starts robocopy and goes on: wait for the file it copies.
    Private Shared Sub WaitFor(file As String)
        ' Up to 100 checks 100 ms apart, about ten seconds; the extra half second lets robocopy
        ' finish writing before assertions such as Assert.Single count the folder.
        For tries = 1 To 100
            If IO.File.Exists(file) Then Exit For
            Thread.Sleep(100)
        Next
        Thread.Sleep(500)
        Assert.True(IO.File.Exists(file), file)
    End Sub

    ' Runs the given steps with a cmd.exe before stubs/ on PATH that notes each command line in cmd.log, then hands it on.
    Private Shared Sub Spy(run As Action)
        Directory.CreateDirectory("spy")
        ' The script logs its arguments, drops the first PATH entry (its own folder) with
        ' ${PATH#*:}, and execs the next cmd.exe, so the stub still does the real work.
        File.WriteAllText("spy/cmd.exe", "#!/bin/sh" & vbLf & "echo ""$*"" >> cmd.log" & vbLf & "PATH=${PATH#*:} exec cmd.exe ""$@""" & vbLf)
        Process.Start("chmod", "+x spy/cmd.exe").WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetFullPath("spy") & ":" & path)
        Try
            run()
        Finally
            ' Restored in Finally so a failing step cannot leave the spy on PATH for later tests.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub Start_opens_server_settings_without_ini_and_the_status_screen_with_it()
        ' Without ini.txt the settings screen opens and the timer stays off; the second form,
        ' started after Ini, shows the status screen and runs the timer.
        Dim first = Start()
        Assert.True(first.GroupBox2.Visible)
        Assert.False(first.GroupBox1.Visible)
        Assert.False(first.LoopTimer1.Enabled)
        Assert.True(Directory.Exists(Server & "\Log") And Directory.Exists(Server & "\File"))

        Ini()
        Dim form = Start()
        Assert.True(form.GroupBox1.Visible)
        Assert.False(form.GroupBox2.Visible)
        Assert.Equal(form.GroupBox1.Size, form.ClientSize)
        Assert.Contains("1.6.0.0", form.Label_PG_VER.Text)
        Assert.True(form.LoopTimer1.Enabled)
    End Sub

    <Fact>
    Public Sub A_cycle_locks_a_snapshot_and_copies_todays_files()
        Ini()
        Dim share = Client("PC1", "new.txt", "sub/old.txt")
        File.SetLastWriteTime(Path.Combine(share, "sub/old.txt"), New Date(2020, 1, 1))
        File.SetLastAccessTime(Path.Combine(share, "sub/old.txt"), New Date(2020, 1, 1))
        File.WriteAllLines(Path.Combine(Server & "\Client", "PC2.txt"), {"1", "PC2", "", "", "data", "", "1", "True", "kim", "pw2"})
        Dim form = Start()
        Spy(Sub() Cycle(form))

        Dim netUse = File.ReadAllLines("cmd.log").Where(Function(line) line.Contains("net use")).ToArray()
        Assert.Contains("NWAutoSync /user:NWAutoSync", netUse(0))
        Assert.Contains("pw2 /user:kim", netUse(1))
        Assert.Equal("Warning", form.Label_NetWorkState_info.Text)
        Assert.Contains("정상 1 / 에러 1", form.Label_NetWorkState.Text)
        Dim snapshot = "save1\PC1\" & Locked
        Assert.Equal("sub/old.txt", File.ReadAllText(Path.Combine(snapshot, "sub/old.txt")))
        Assert.True(New FileInfo(Path.Combine(snapshot, "new.txt")).IsReadOnly)
        Assert.Equal({Today}, File.ReadAllLines(Server & "\PC1_SNAP.TXT"))
        Dim update = "save1\PC1\UPDATE\" & Today
        WaitFor(Path.Combine(update, "new.txt"))
        Assert.Single(Directory.GetFileSystemEntries(update))
        Assert.Empty(Directory.GetFileSystemEntries(".", "save1\PC2*"))
    End Sub

    <Fact>
    Public Sub Every_share_missing_gives_Error()
        Ini()
        Client("PC2")
        Dim form = Start()
        Tick(form)
        Tick(form)
        Assert.Equal("Error", form.Label_NetWorkState_info.Text)
        Assert.Equal("False", CType(Field(form, "array").GetValue(form), String())(7))
    End Sub

    <Fact>
    Public Sub A_snapshot_is_taken_once_until_Button5_asks_for_a_new_one()
        Ini()
        Dim share = Client("PC1", "a.txt")
        Dim form = Start()
        Cycle(form)
        File.WriteAllText(Path.Combine(share, "b.txt"), "b")
        Field(form, "PG_RUN_Level").SetValue(form, 10)
        Cycle(form)
        Dim snapshot = "save1\PC1\" & Locked
        Assert.False(File.Exists(Path.Combine(snapshot, "b.txt")))

        Click(form.Button5)
        Field(form, "PG_RUN_Level").SetValue(form, 10)
        Cycle(form)
        Assert.True(File.Exists(Path.Combine(snapshot, "b.txt")))
        WaitFor("save1\PC1\UPDATE\" & Today & "/b.txt")
    End Sub

    <Fact>
    Public Sub Step_52_locks_an_unlocked_snapshot_or_removes_it_beside_a_locked_one()
        Ini()
        Client("PC1", "a.txt")
        Dim form = Start()
        Tick(form)
        Directory.CreateDirectory("save1\PC1\SNAPSHOT")
        File.WriteAllText("save1\PC1\SNAPSHOT/x.txt", "x")
        Field(form, "PG_RUN_Level").SetValue(form, 52)
        Assert.Equal(55, Tick(form))
        Assert.True(File.Exists("save1\PC1\" & Locked & "/x.txt"))
        Assert.False(Directory.Exists("save1\PC1\SNAPSHOT"))

        Directory.CreateDirectory("save1\PC1\SNAPSHOT")
        Field(form, "PG_RUN_Level").SetValue(form, 52)
        Tick(form)
        Assert.False(Directory.Exists("save1\PC1\SNAPSHOT"))
        Assert.True(File.Exists("save1\PC1\" & Locked & "/x.txt"))
    End Sub

    <Fact>
    Public Sub MAXLAD_copies_files_used_today_and_MAXAGE_files_changed_today()
        Ini()
        Dim share = Client("PC1", "used.txt", "changed.txt")
        File.SetLastWriteTime(Path.Combine(share, "used.txt"), New Date(2020, 1, 1))
        File.SetLastAccessTime(Path.Combine(share, "changed.txt"), New Date(2020, 1, 1))
        Dim form = Start()
        Tick(form)
        Dim update = "save1\PC1\UPDATE\" & Today
        Field(form, "Robocopy_MAXAGE").SetValue(form, Today)
        For Each copied In {"used.txt", "changed.txt"}
            Field(form, "PG_RUN_Level").SetValue(form, 60)
            Tick(form)
            WaitFor(Path.Combine(update, copied))
            Assert.Single(Directory.GetFiles(update))
            Directory.Delete(update, True)
            Field(form, "Robocopy_MAXLAD_MAXAGE").SetValue(form, " /MAXAGE:")
        Next
    End Sub

    <Fact>
    Public Sub Step_70_counts_down_and_goes_back_to_10()
        Ini()
        Dim form = Start()
        Field(form, "PG_RUN_Level").SetValue(form, 70)
        Assert.Equal(70, Tick(form))
        Assert.Equal("10", form.Label_mySpanTimeCount.Text)
        Field(form, "StartTime").SetValue(form, Date.Now.AddMinutes(-10))
        Assert.Equal(10, Tick(form))
    End Sub

    <Fact>
    Public Sub Server_settings_refuse_an_empty_folder_and_on_first_install_start_the_cycle()
        Dim form = Start()
        form.TextBox_Code.Text = "1234"
        Click(form.Label_save_box2)
        Assert.False(File.Exists(Server & "\ini.txt"))
        Assert.NotEqual("_", form.Label_ini_info.Text)

        Click(form.Label_Plus1)
        Assert.True(form.TextBox2.Visible)
        form.TextBox1.Text = "saveA"
        form.TextBox2.Text = "saveB"
        Click(form.Label_save_box2)
        Assert.True(form.GroupBox1.Visible)
        Assert.True(form.LoopTimer1.Enabled)
        Field(form, "MySaveFolderTarGet").SetValue(form, New String(3) {})
        Assert.Equal(50, Tick(form))
        Assert.Equal({Nothing, "saveA", "saveB", ""}, Field(form, "MySaveFolderTarGet").GetValue(form))
        Assert.Equal(2, Field(form, "MySaveFolderTarGetCount").GetValue(form))
    End Sub

    <Fact>
    Public Sub Settings_menu_asks_for_the_code_and_opens_each_screen()
        Ini()
        Dim form = Start()
        Click(form.PictureBox1)
        Assert.True(form.GroupBox5.Visible)
        form.TextBox_PictureBox1.Text = "0000"
        form.Button_PictureBox1.PerformClick()
        Assert.False(form.Panel_box5_list.Visible)
        Assert.Equal("패스워드가 틀렸습니다", form.Label_box5_info.Text)
        form.TextBox_PictureBox1.Text = "1234"
        form.Button_PictureBox1.PerformClick()
        Assert.True(form.Panel_box5_list.Visible)

        Tick(form)
        Dim screens = {form.GroupBox2, form.GroupBox3, form.GroupBox4}
        Dim items = {form.Label_box5_1, form.Label_box5_2, form.Label_box5_3}
        For i = 0 To 2
            Click(items(i))
            Assert.True(screens(i).Visible)
            Click(form.Panel_box2)
            Assert.True(form.GroupBox1.Visible)
        Next
        Assert.Equal("1234", form.TextBox_Code.Text)
        Click(form.Label_box5_4)
        Assert.True(form.GroupBox1.Visible)
        Assert.Equal(52, Field(form, "PG_RUN_Level").GetValue(form))
    End Sub

    <Fact>
    Public Sub Detailed_settings_are_kept_and_steer_steps_60_and_70()
        Ini()
        Client("PC1", "a.txt")
        Dim form = Start()
        form.TextBox4_1.Text = "abc"
        Click(form.Label_save_box4)
        Assert.Equal(10, Field(form, "Robocopy_MOT").GetValue(form))
        Assert.Equal("10", File.ReadAllLines(Server & "\ini.txt")(5))

        form.TextBox4_1.Text = "20"
        form.RadioButton2.Checked = True
        form.RadioButton_30분.Checked = True
        Click(form.Label_save_box4)

        form = Start()
        Spy(Sub() Cycle(form))
        WaitFor("save1\PC1\UPDATE\" & Today & "/a.txt")
        Assert.Contains(File.ReadAllLines("cmd.log"), Function(line) line.Contains("/MOT:20 /MAXAGE:" & Today))
        Tick(form)
        Assert.Equal("30", form.Label_mySpanTimeCount.Text)
    End Sub

    <Fact>
    Public Sub Client_save_folders_move_a_client_and_the_next_cycle_copies_there()
        Ini(2)
        Client("PC1", "a.txt")
        Client("PC2", "b.txt")
        Dim form = Start()
        Tick(form)
        Click(form.Label_box5_2)
        Assert.Equal({"PC1", "PC2"}, form.ListBox1.Items.Cast(Of String)())
        form.ListBox1.SelectedIndex = 1
        Assert.Contains("data", form.Label_b3_2.Text)
        form.Button3.PerformClick()
        form.Button3.PerformClick()
        Assert.EndsWith("2", form.Label_folder_val.Text)
        form.Button4.PerformClick()
        form.Button4.PerformClick()
        Assert.EndsWith("1", form.Label_folder_val.Text)
        form.Button3.PerformClick()
        Click(form.Label_save_box3)
        Assert.Equal({"1", "2"}, File.ReadAllLines(Server & "\Folderini.txt"))

        Field(form, "PG_RUN_Level").SetValue(form, 10)
        Cycle(form)
        WaitFor("save2\PC2\UPDATE\" & Today & "/b.txt")
    End Sub
End Class
