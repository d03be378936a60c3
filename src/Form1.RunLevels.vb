Imports System.Threading
Imports System.Net.Sockets
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Busy-waits until DelaySecond seconds have passed, pumping the message loop every 50 ms so
    ''' the window keeps painting while external commands run; zero or a negative value returns at
    ''' once. Because DoEvents dispatches pending messages, clicks and timer ticks can run inside
    ''' the wait, which is why the steps that call Delay stop LoopTimer1 first.
    ''' </summary>
    Private Sub Delay(ByVal DelaySecond As Integer)
        Dim DelayEnd As DateTime = DateTime.Now.AddSeconds(DelaySecond)
        While DateTime.Now < DelayEnd
            Application.DoEvents()
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>
    ''' Reads the settings file by fixed line position: 0 the code, 1 to 3 the save folders into
    ''' slots 1 to 3 (slot 0 is never filled), 4 their count, 5 the robocopy monitor minutes, 6 the
    ''' " /MAXLAD:" or " /MAXAGE:" switch text, 7 the wait multiplier. A file with fewer than eight
    ''' lines throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub INI_Read()
        Dim ArrayINI() As String = IO.File.ReadAllLines(MyINIFilePath)
        myCodeName = ArrayINI(0)
        MySaveFolderTarGet(1) = ArrayINI(1)
        MySaveFolderTarGet(2) = ArrayINI(2)
        MySaveFolderTarGet(3) = ArrayINI(3)
        MySaveFolderTarGetCount = ArrayINI(4)
        Robocopy_MOT = ArrayINI(5)
        Robocopy_MAXLAD_MAXAGE = ArrayINI(6)
        myTimeSpanCount = ArrayINI(7)
    End Sub

    ''' <summary>
    ''' Step 10: reloads settings and flattens every client file into the shared array, then keeps
    ''' the per-client save-folder file in step with the client count before moving to step 50.
    ''' </summary>
    Private Sub PG_RUN_Level_10()

        Label_INFO.Text = "Setting Read"
        INI_Read()

        'client txt : 10 line
        TargetReadTxtcount = 0
        Dim ClientFiles() As String = IO.Directory.GetFiles(MyFolderClientPath, "*.txt")
        ' Ordinal sort keeps client order, and so each client's block index and its line in the
        ' folder file, the same between runs; for example "PC10" sorts before "PC2".
        System.Array.Sort(ClientFiles, StringComparer.Ordinal)
        For Each ClientFile As String In ClientFiles
            Dim ClientTxt() As String = IO.File.ReadAllLines(ClientFile)
            ' Each client takes exactly ten slots, padded with empty strings and ignoring any
            ' lines past the tenth, so client k's fields sit at array(k*10 + 0..9). The steps
            ' below read 0 (empty means a hidden "$" share), 1 computer name, 4 share name, 6 save
            ' folder number, 7 "True" to include it, 8 user and 9 password.
            For txt_line = 0 To 9
                array(TargetReadTxtcount) = If(txt_line < ClientTxt.Length, ClientTxt(txt_line), "")
                TargetReadTxtcount = TargetReadTxtcount + 1
            Next
        Next
        ' TargetReadTxtcount only grows in tens, so dividing by 10 gives the client count.
        TextBox_log.AppendText(vbCrLf & DateTime.Now.ToString("HH:mm:ss") & " ▶ Client : " & TargetReadTxtcount / 10)

        'save folder : 1 line a client
        Dim FolderINI As New List(Of String)
        ' Existing lines are kept and only clients past the current line count get a line, seeded
        ' from their field 6. Example: 2 lines and 3 clients loop once from 20 to 20 and append
        ' array(26); with more lines than clients the loop does not run and the extra lines stay.
        If IO.File.Exists(MyINIFileFolderPath) Then FolderINI.AddRange(IO.File.ReadAllLines(MyINIFileFolderPath))
        For File_Copy_now = FolderINI.Count * 10 To TargetReadTxtcount - 10 Step 10
            FolderINI.Add(array(File_Copy_now + 6))
        Next
        IO.File.WriteAllLines(MyINIFileFolderPath, FolderINI)

        ' LoopTimer1 is left running here; the next tick enters step 50, which stops it.
        PG_RUN_Level = 50
    End Sub

    ''' <summary>
    ''' Step 50: for each client, maps its share with net use, probes it with icacls, and counts
    ''' reachable and failing shares for the status labels.
    ''' </summary>
    Private Sub PG_RUN_Level_50()

        ' Stopped so no tick can start another step while Delay pumps messages; restarted only
        ' after all clients are checked.
        LoopTimer1.Stop()


        Label_NetWorkState.Text = ""
        Label_NetWorkState_info.Text = ""

        Dim myPchk As Integer = 0
        Dim myErrchk As Integer = 0
        Dim myProcesschk As Integer = 0

        ' One Process and one ProcessStartInfo are reused for both commands of every client, which
        ' works because each Start is waited on until exit before the next.
        Dim exep As New Process
        Dim endpinfo As New ProcessStartInfo

        Dim net_use_start As Integer = 0

        For net_use_start = 0 To TargetReadTxtcount - 10 Step 10

            TargetPcComputerName = array(net_use_start + 1)
            TargetPcFolderName = array(net_use_start + 4)
            ' Blank user or password fields fall back to "NWAutoSync" for both.
            If array(net_use_start + 8) = "" Then TargetPcID = "NWAutoSync" Else TargetPcID = array(net_use_start + 8)
            If array(net_use_start + 9) = "" Then TargetPcPW = "NWAutoSync" Else TargetPcPW = array(net_use_start + 9)

            Label_INFO.Text = "Folder Check : " & TargetPcComputerName
            TextBox_log.AppendText(vbCrLf & DateTime.Now.ToString("HH:mm:ss") & " ▶ 네트워크 확인 : " & TargetPcComputerName)
            ' An empty field 0 appends "$", giving \\PC1\data$; any non-empty field 0 gives
            ' \\PC1\data.
            Dim MyHiddenShare As String = "$"
            If array(net_use_start + 0) <> "" Then
                MyHiddenShare = ""
            End If
            Dim mynetuse As String = "net use " & Chr(34) & "\\" & TargetPcComputerName & "\" & TargetPcFolderName & MyHiddenShare & Chr(34) & " " & TargetPcPW & " /user:" & TargetPcID & " /persistent:yes"
            ' With UseShellExecute the command's output cannot be captured, so icacls output is
            ' redirected to a per-computer file in MyFolderPath and read back below.
            Dim myicacls As String = "/c icacls " & Chr(34) & "\\" & TargetPcComputerName & "\" & TargetPcFolderName & MyHiddenShare & Chr(34) & " >" & Chr(34) & MyFolderPath & "\icacls_" & TargetPcComputerName & ".txt" & Chr(34)

            endpinfo.UseShellExecute = True
            endpinfo.CreateNoWindow = True
            endpinfo.WindowStyle = ProcessWindowStyle.Hidden
            endpinfo.FileName = "cmd.exe"
            endpinfo.Verb = "runas"
            endpinfo.Arguments = "/c " & mynetuse
            exep.StartInfo = endpinfo
            exep.Start()
            ' Polls once a second until the command exits; a command that never exits keeps this
            ' step waiting.
            While Not exep.HasExited
                Delay(1)
            End While

            endpinfo.UseShellExecute = True
            endpinfo.CreateNoWindow = True
            endpinfo.WindowStyle = ProcessWindowStyle.Hidden
            endpinfo.FileName = "cmd.exe"
            endpinfo.Verb = "runas"
            endpinfo.Arguments = myicacls
            exep.StartInfo = endpinfo
            exep.Start()
            While Not exep.HasExited
                Delay(1)
            End While

            Try
                ' The first output line, read in the system code page, is compared with icacls's
                ' localized summary for zero processed and one failed; that or an empty line sets
                ' field 7 to "False", so steps 52, 55 and 60, which only act on "True", skip the
                ' client. A missing file, or an empty one (ARRAYTXT(0) throws), counts as an error
                ' but leaves field 7 as it was.
                Dim ARRAYTXT() As String = File.ReadAllLines(MyFolderPath & "\icacls_" & TargetPcComputerName & ".txt", Encoding.Default)
                If ARRAYTXT(0) = "0 파일을 처리했으며 1 파일은 처리하지 못했습니다." Or ARRAYTXT(0) = "" Then
                    array(net_use_start + 7) = "False"
                    myErrchk = myErrchk + 1
                    TextBox_log.AppendText(vbCrLf & DateTime.Now.ToString("HH:mm:ss") & " ▶ " & TargetPcComputerName & " 네트워크 오류발생")
                Else
                    myPchk = myPchk + 1
                End If
            Catch ex As Exception
                TextBox_log.AppendText(vbCrLf & DateTime.Now.ToString("HH:mm:ss") & " ▶ " & TargetPcComputerName & " 네트워크 오류")
                myErrchk = myErrchk + 1
            End Try

            Delay(1)

            Try
                ' Removal errors are ignored; a leftover file is overwritten by the next redirect.
                My.Computer.FileSystem.DeleteFile(MyFolderPath & "\icacls_" & TargetPcComputerName & ".txt")
            Catch ex As Exception

            End Try

            ' myProcesschk counts every client tried, so all good gives Good, all failed gives
            ' Error, and a mix gives Warning (1 good, 1 failed shows "Warning"). With no clients
            ' all three counters are 0, so Good is set and then replaced by Error.
            myProcesschk = myProcesschk + 1
        Next

        Label_NetWorkState.Visible = True
        Label_NetWorkState_info.Visible = True
        If myPchk = myProcesschk Then
            Label_NetWorkState_info.ForeColor = Color.White
            Label_NetWorkState_info.Text = "Good"
        End If
        If myErrchk = myProcesschk Then
            Label_NetWorkState_info.ForeColor = Color.Red
            Label_NetWorkState_info.Text = "Error"
        End If
        If myErrchk >= 1 And myErrchk <> myProcesschk Then
            Label_NetWorkState_info.ForeColor = Color.Orange
            Label_NetWorkState_info.Text = "Warning"
        End If
        Label_NetWorkState.Text = "NetWork State [ " & "정상 " & myPchk & " / " & "에러 " & myErrchk & " ]"

        PG_RUN_Level = 52
        LoopTimer1.Start()

    End Sub

    ''' <summary>
    ''' Step 52: for each included client, makes sure a plain SNAPSHOT folder does not sit beside
    ''' the locked one, by deleting it when the locked copy exists or renaming it to the locked name
    ''' when not.
    ''' </summary>
    Private Sub PG_RUN_Level_52()

        LoopTimer1.Stop()

        Dim SnapShotname_onchange As String
        Dim SnapShotPath As String
        Dim delFolder As String
        Dim LockedSnapShotPath As String

        For File_Copy_now = 0 To TargetReadTxtcount - 10 Step 10

            TargetPcComputerName = array(File_Copy_now + 1)
            TargetPcFolderName = array(File_Copy_now + 4)
            TargetShareFolder = array(File_Copy_now + 7)

            If array(File_Copy_now + 8) = "" Then TargetPcID = "NWAutoSync" Else TargetPcID = array(File_Copy_now + 8)
            If array(File_Copy_now + 9) = "" Then TargetPcPW = "NWAutoSync" Else TargetPcPW = array(File_Copy_now + 9)

            If TargetShareFolder = "True" Then

                SnapShotname_onchange = array(File_Copy_now + 6)

                ' Field 6 picks save folder 1, 2 or 3; any other value, blank included, falls back
                ' to folder 1.
                If SnapShotname_onchange = "1" Then
                    MySaveFolder = MySaveFolderTarGet(1)
                ElseIf SnapShotname_onchange = "2" Then
                    MySaveFolder = MySaveFolderTarGet(2)
                ElseIf SnapShotname_onchange = "3" Then
                    MySaveFolder = MySaveFolderTarGet(3)
                Else
                    MySaveFolder = MySaveFolderTarGet(1)
                End If

                Dim exep_cmd1 As New Process
                Dim endpinfo_cmd1 As New ProcessStartInfo

                SnapShotPath = MySaveFolder & "\" & TargetPcComputerName & "\" & "SNAPSHOT"

                ' The locked folder is SNAPSHOT followed by MyPWreName; ren takes only a new name,
                ' not a path, so SnapShotname_onchange holds the bare folder name.
                LockedSnapShotPath = MySaveFolder & "\" & TargetPcComputerName & "\SNAPSHOT" & MyPWreName
                SnapShotname_onchange = "SNAPSHOT" & MyPWreName

                ' Delete runs before the rename test, so when both folders exist the plain one is
                ' gone by the time the second check runs and the locked copy is never replaced;
                ' `And` evaluates both Exists calls.
                If IO.Directory.Exists(SnapShotPath) And IO.Directory.Exists(LockedSnapShotPath) Then

                    Label_INFO.Text = "Clean Snap Shot : " & TargetPcComputerName

                    delFolder = "/c rd " & Chr(34) & SnapShotPath & Chr(34) & " /s /q"

                    endpinfo_cmd1.UseShellExecute = True
                    endpinfo_cmd1.CreateNoWindow = True
                    endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                    endpinfo_cmd1.FileName = "cmd.exe"
                    endpinfo_cmd1.Verb = "runas"
                    endpinfo_cmd1.Arguments = delFolder
                    exep_cmd1.StartInfo = endpinfo_cmd1
                    exep_cmd1.Start()
                    While Not exep_cmd1.HasExited
                        Delay(1)
                    End While

                End If

                If IO.Directory.Exists(SnapShotPath) And IO.Directory.Exists(LockedSnapShotPath) = False Then

                    Label_INFO.Text = "Modify Snap Shot : " & TargetPcComputerName


                    Dim renFolder As String = "/c ren " & Chr(34) & SnapShotPath & Chr(34) & " " & SnapShotname_onchange

                    endpinfo_cmd1.UseShellExecute = True
                    endpinfo_cmd1.CreateNoWindow = True
                    endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                    endpinfo_cmd1.FileName = "cmd.exe"
                    endpinfo_cmd1.Verb = "runas"
                    endpinfo_cmd1.Arguments = renFolder
                    exep_cmd1.StartInfo = endpinfo_cmd1
                    exep_cmd1.Start()
                    While Not exep_cmd1.HasExited
                        Delay(1)
                    End While

                End If

            End If

        Next

        PG_RUN_Level = 55
        LoopTimer1.Start()
    End Sub

    ''' <summary>
    ''' Step 55: for each included client without a marker file, mirrors the share into the locked
    ''' snapshot folder, marks it read-only, and appends the date to the marker so later cycles skip
    ''' the full copy.
    ''' </summary>
    Private Sub PG_RUN_Level_55()
        LoopTimer1.Stop()
        Label_INFO.Text = "폴더 암호화 attrib : " & TargetPcComputerName

        Dim SnapShotCopied As Boolean = False
        ' Today's date as yyyyMMdd; step 60 reuses it for the UPDATE folder name and as the age
        ' limit passed to robocopy.
        Robocopy_MAXAGE = Date.Today.ToString("yyyyMMdd")

        For File_Copy_now = 0 To TargetReadTxtcount - 10 Step 10
            ' Reset per client so only a client whose copy ran here gets its marker line.
            SnapShotCopied = False

            TargetPcComputerName = array(File_Copy_now + 1)
            TargetPcFolderName = array(File_Copy_now + 4)
            TargetShareFolder = array(File_Copy_now + 7)

            If array(File_Copy_now + 8) = "" Then TargetPcID = "NWAutoSync" Else TargetPcID = array(File_Copy_now + 8)
            If array(File_Copy_now + 9) = "" Then TargetPcPW = "NWAutoSync" Else TargetPcPW = array(File_Copy_now + 9)

            If TargetShareFolder = "True" Then

                Dim MyFolderNum As String = array(File_Copy_now + 6)

                If MyFolderNum = "1" Then
                    MySaveFolder = MySaveFolderTarGet(1)
                ElseIf MyFolderNum = "2" Then
                    MySaveFolder = MySaveFolderTarGet(2)
                ElseIf MyFolderNum = "3" Then
                    MySaveFolder = MySaveFolderTarGet(3)
                Else
                    MySaveFolder = MySaveFolderTarGet(1)
                End If

                Dim exep_cmd1 As New Process
                Dim endpinfo_cmd1 As New ProcessStartInfo

                SnapShotDate = TargetPcComputerName & "_SNAP.TXT"
                Dim SnapShotPath As String = MySaveFolder & "\" & TargetPcComputerName & "\SNAPSHOT"
                Dim LockedSnapShotPath As String = MySaveFolder & "\" & TargetPcComputerName & "\SNAPSHOT" & MyPWreName
                Dim SnapShotname_onchange As String = "SNAPSHOT" & MyPWreName
                Dim MyHiddenShare As String = "$"
                If Not array(File_Copy_now) = "" Then
                    MyHiddenShare = ""
                End If

                ' The marker <computer>_SNAP.TXT in MyFolderPath is the only gate: once it exists,
                ' no new snapshot is taken for that computer until the file is removed.
                If Not IO.File.Exists(MyFolderPath & "\" & SnapShotDate) Then

                    If Not IO.Directory.Exists(SnapShotPath) Then
                        Label_INFO.Text = "First Snap Shot : " & TargetPcComputerName
                    End If

                    ' Here rename comes before delete: a lone plain folder becomes the locked one,
                    ' and with both present the rename is skipped and the plain one deleted, so at
                    ' most the locked folder remains before the mirror.
                    If IO.Directory.Exists(SnapShotPath) And IO.Directory.Exists(LockedSnapShotPath) = False Then

                        Label_INFO.Text = "Modify Snap Shot : " & TargetPcComputerName

                        Dim renFolder As String = "/c ren " & Chr(34) & SnapShotPath & Chr(34) & " " & SnapShotname_onchange

                        endpinfo_cmd1.UseShellExecute = True
                        endpinfo_cmd1.CreateNoWindow = True
                        endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                        endpinfo_cmd1.FileName = "cmd.exe"
                        endpinfo_cmd1.Verb = "runas"
                        endpinfo_cmd1.Arguments = renFolder
                        exep_cmd1.StartInfo = endpinfo_cmd1
                        exep_cmd1.Start()
                        While Not exep_cmd1.HasExited
                            Delay(1)
                        End While

                    End If

                    If IO.Directory.Exists(SnapShotPath) And IO.Directory.Exists(LockedSnapShotPath) Then

                        Label_INFO.Text = "Clean Snap Shot : " & TargetPcComputerName

                        Dim delFolder As String = "/c rd " & Chr(34) & SnapShotPath & Chr(34) & " /s /q"

                        endpinfo_cmd1.UseShellExecute = True
                        endpinfo_cmd1.CreateNoWindow = True
                        endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                        endpinfo_cmd1.FileName = "cmd.exe"
                        endpinfo_cmd1.Verb = "runas"
                        endpinfo_cmd1.Arguments = delFolder
                        exep_cmd1.StartInfo = endpinfo_cmd1
                        exep_cmd1.Start()
                        While Not exep_cmd1.HasExited
                            Delay(1)
                        End While

                    End If

                    'foldercopy
                    TextBox_log.AppendText(vbCrLf & DateTime.Now.ToString("HH:mm:ss") & " ▶ " & TargetPcComputerName & "의SanpShop 복사시작")
                    ' /MIR makes the locked folder an exact copy of the share, deleting files that
                    ' no longer exist there; /MT:128 copies on 128 threads and /R:1 /W:1 allows
                    ' one retry after one second.
                    Dim _copySnapShot As String = "/c robocopy.exe " & Chr(34) & "\\" & TargetPcComputerName & "\" & TargetPcFolderName & MyHiddenShare & Chr(34) & " " & Chr(34) & MySaveFolder & "\" & TargetPcComputerName & "\" & SnapShotname_onchange & Chr(34) & " *.* /MIR /E /MT:128 /R:1 /W:1"
                    endpinfo_cmd1.UseShellExecute = True
                    endpinfo_cmd1.CreateNoWindow = True
                    endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                    endpinfo_cmd1.FileName = "cmd.exe"
                    endpinfo_cmd1.Verb = "runas"
                    endpinfo_cmd1.Arguments = _copySnapShot
                    exep_cmd1.StartInfo = endpinfo_cmd1
                    exep_cmd1.Start()
                    While Not exep_cmd1.HasExited
                        Delay(1)
                    End While

                    'attribstep

                    Label_INFO.Text = "Modify permissions : " & TargetPcComputerName
                    ' attrib +r with /S /D sets read-only on every file and folder copied into the
                    ' snapshot.
                    Dim _attribSnapShot As String = "/c attrib +r " & Chr(34) & MySaveFolder & "\" & TargetPcComputerName & "\" & SnapShotname_onchange & Chr(34) & " /S /D"
                    endpinfo_cmd1.UseShellExecute = True
                    endpinfo_cmd1.CreateNoWindow = True
                    endpinfo_cmd1.WindowStyle = ProcessWindowStyle.Hidden
                    endpinfo_cmd1.FileName = "cmd.exe"
                    endpinfo_cmd1.Verb = "runas"
                    endpinfo_cmd1.Arguments = _attribSnapShot
                    exep_cmd1.StartInfo = endpinfo_cmd1
                    exep_cmd1.Start()
                    While Not exep_cmd1.HasExited
                        Delay(1)
                    End While
                    ' Set once both commands have exited; their exit codes are not checked, so the
                    ' marker is written whether or not robocopy copied anything.
                    SnapShotCopied = True
                End If

                If SnapShotCopied = True Then

                    Try
                        ' Appends the date line; a failed write is ignored, and without the marker
                        ' the next cycle takes the snapshot again.
                        Dim DAT_IN_SNAPSHOT As StreamWriter = New StreamWriter(MyFolderPath & "\" & SnapShotDate, True)
                        DAT_IN_SNAPSHOT.WriteLine(Robocopy_MAXAGE)
                        DAT_IN_SNAPSHOT.Close()
                        DAT_IN_SNAPSHOT.Dispose()

                    Catch ex As Exception

                    End Try
                End If
            End If
        Next

        PG_RUN_Level = 60
        LoopTimer1.Start()
    End Sub

    ''' <summary>
    ''' Step 60: starts one robocopy per included client that copies only files recently used or
    ''' changed into UPDATE\&lt;date&gt; under its save folder, then moves to the wait step.
    ''' </summary>
    Private Sub PG_RUN_Level_60()
        LoopTimer1.Stop()

        Label_INFO.Text = "UPDATE File Copy"

        Dim chk1st As Integer = 1

        ' Without the folder file the program deletes it if present, waits ten seconds and
        ' restarts the whole application.
        If IO.File.Exists(MyINIFileFolderPath) Then

            Dim ArrayINI() As String = IO.File.ReadAllLines(MyINIFileFolderPath)

            For File_Copy_now = 0 To TargetReadTxtcount - 10 Step 10

                If Not ArrayINI(CInt(File_Copy_now / 10)) = "" Then array(File_Copy_now + 6) = ArrayINI(CInt(File_Copy_now / 10))
                TargetPcComputerName = array(File_Copy_now + 1)
                TargetPcFolderName = array(File_Copy_now + 4)
                TargetShareFolder = array(File_Copy_now + 7)

                If array(File_Copy_now + 8) = "" Then TargetPcID = "NWAutoSync" Else TargetPcID = array(File_Copy_now + 8)
                If array(File_Copy_now + 9) = "" Then TargetPcPW = "NWAutoSync" Else TargetPcPW = array(File_Copy_now + 9)

                If TargetShareFolder = "True" Then

                    Dim MyFolderNum As String = array(File_Copy_now + 6)

                    If MyFolderNum = "1" Then
                        MySaveFolder = MySaveFolderTarGet(1)
                    ElseIf MyFolderNum = "2" Then
                        MySaveFolder = MySaveFolderTarGet(2)
                    ElseIf MyFolderNum = "3" Then
                        MySaveFolder = MySaveFolderTarGet(3)
                    Else
                        MySaveFolder = MySaveFolderTarGet(1)
                    End If

                    Dim MyHiddenShare As String = "$"
                    If Not array(File_Copy_now) = "" Then
                        MyHiddenShare = ""
                    End If

                    ' CreateDirectory also creates the computer and UPDATE folders when they are
                    ' missing.
                    If Not IO.Directory.Exists(MySaveFolder & "\" & TargetPcComputerName & "\UPDATE\" & Robocopy_MAXAGE) Then
                        IO.Directory.CreateDirectory(MySaveFolder & "\" & TargetPcComputerName & "\UPDATE\" & Robocopy_MAXAGE)
                    End If

                    Dim exep_cmd As New Process
                    Dim endpinfo_cmd As New ProcessStartInfo

                    Dim mySkipFile As String = Chr(34) & "$RECYCLE.BIN" & Chr(34) & " " & Chr(34) & "*.svn" & Chr(34) & " " & Chr(34) & "sitefinity.log" & Chr(34) & " " & Chr(34) & "Thumbs.db" & Chr(34) & " " & Chr(34) & "*.dwl" & Chr(34) & " " & Chr(34) & "*.dwl2" & Chr(34) & " " & Chr(34) & "*.pdd" & Chr(34) & " " & Chr(34) & "*.tmp" & Chr(34) & " " & Chr(34) & "~$*.*" & Chr(34) & " " & Chr(34) & "*.lck" & Chr(34)
                    Dim mySkipDir As String = Chr(34) & "#recycle" & Chr(34) & " " & Chr(34) & "App_Data/Search" & Chr(34)
                    ' Example with default settings: "/MOT:10 /MAXLAD:<today>" copies only files
                    ' last accessed today, while " /MAXAGE:" instead copies only files modified
                    ' today; /MOT keeps robocopy watching the source and copying again after that
                    ' many minutes when there are changes. /S skips empty folders, and /NDL /NC
                    ' /NP shorten the log.
                    Dim _copyUpdate As String = "/c robocopy.exe " & Chr(34) & "\\" & TargetPcComputerName & "\" & TargetPcFolderName & MyHiddenShare & Chr(34) & " " & Chr(34) & MySaveFolder & "\" & TargetPcComputerName & "\UPDATE\" & Robocopy_MAXAGE & Chr(34) & " *.* " & "/MOT:" & Robocopy_MOT & Robocopy_MAXLAD_MAXAGE & Robocopy_MAXAGE & " /S /NDL /NC /NP /R:1 /W:1 /XF file " & mySkipFile & " /XD dirs " & mySkipDir

                    endpinfo_cmd.UseShellExecute = True
                    endpinfo_cmd.CreateNoWindow = True
                    endpinfo_cmd.WindowStyle = ProcessWindowStyle.Hidden
                    endpinfo_cmd.FileName = "cmd.exe"
                    endpinfo_cmd.Verb = "runas"
                    endpinfo_cmd.Arguments = _copyUpdate
                    exep_cmd.StartInfo = endpinfo_cmd
                    ' Not waited on: a /MOT run keeps monitoring, so the step continues and counts
                    ' each started copy in the label.
                    exep_cmd.Start()


                    Label_INFO.Text = "UPDATE File Copy : " & chk1st
                    chk1st = chk1st + 1

                End If

            Next

            PG_RUN_Level = 70
            LoopTimer1.Start()


        Else
            Label_INFO.Text = "UPDATE File Copy error"
            Try
                My.Computer.FileSystem.DeleteFile(MyINIFileFolderPath)
            Catch ex As Exception

            End Try
            Delay(10)

            Application.Restart()
        End If

    End Sub

    ''' <summary>
    ''' Step 70: waits myTimeSpanCount*10 minutes from the first tick here, showing the minutes
    ''' left, then returns to step 10. Example: a value of 1 shows 10 at once and 1 after 9.5
    ''' minutes. Comparing a Date to Nothing tests for its default value, so resetting StartTime
    ''' makes the next entry start a fresh wait; the timer keeps ticking through this step.
    ''' </summary>
    Private Sub PG_RUN_Level_70()
        If StartTime = Nothing Then StartTime = DateTime.Now
        RunTime = DateTime.Now
        myTimeSpan = RunTime - StartTime
        Label_INFO.Text = "Copy Check Wait"
        Label_mySpanTimeCount.Text = Math.Ceiling(myTimeSpanCount * 10 - myTimeSpan.TotalMinutes)
        Label_mySpanTimeCount.Visible = True
        If myTimeSpan.TotalMinutes >= myTimeSpanCount * 10 Then
            StartTime = Nothing
            Label_mySpanTimeCount.Visible = False
            PG_RUN_Level = 10
        End If
    End Sub

End Class
