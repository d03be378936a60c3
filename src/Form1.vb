Imports System.IO
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing the components throws.
        Try
            ' components stays Nothing when the designer created no components. Disposing only
            ' when disposing is True keeps managed objects from being touched during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_save_box3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_box1_Move As System.Windows.Forms.Panel
    Friend WithEvents Panel_box2_Move As System.Windows.Forms.Panel
    Friend WithEvents Panel_box2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_box3_Move As System.Windows.Forms.Panel
    Friend WithEvents Label_box4 As System.Windows.Forms.Label
    Friend WithEvents Panel_box4_Move As System.Windows.Forms.Panel
    Friend WithEvents Panel_box5 As System.Windows.Forms.Panel
    Friend WithEvents Label_save_box2 As System.Windows.Forms.Label
    Friend WithEvents Panel_box4 As System.Windows.Forms.Panel
    Friend WithEvents Label_save_box4 As System.Windows.Forms.Label
    Friend WithEvents Panel_box5_Move As System.Windows.Forms.Panel
    Friend WithEvents Panel_box1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_box1_LOGO As System.Windows.Forms.Panel
    Friend WithEvents Label_box4ini_info As System.Windows.Forms.Label
    Friend WithEvents Panel_box0_Move As System.Windows.Forms.Panel
    Friend WithEvents Label_box5_4 As System.Windows.Forms.Label
    Friend WithEvents Label_run_led As System.Windows.Forms.Label
    Friend WithEvents Label_Myip As System.Windows.Forms.Label
    Friend WithEvents Panel_Foot As System.Windows.Forms.Panel
    Friend WithEvents Label_nowTime As System.Windows.Forms.Label
    Friend WithEvents Label_mySpanTimeCount As System.Windows.Forms.Label
    Friend WithEvents TextBox_log As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_50분 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_40분 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_30분 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_20분 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_10분 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_box5_list As System.Windows.Forms.Panel
    Friend WithEvents Label_NetWorkState_info As System.Windows.Forms.Label
    Friend WithEvents Label_NetWorkState As System.Windows.Forms.Label
    Friend WithEvents Label_TodaySize_info As System.Windows.Forms.Label
    Friend WithEvents Label_TodaySize As System.Windows.Forms.Label

    Dim PG_VER As String = "1.6.0.0"
    Dim PG_app As String = "NWAutoSync"
    Dim PG_update As String = "NWAutoSyncUPDATE"
    Dim PG_Start As String = "PG_Start"
    Dim TotalSize As Long = 0
    Dim wc As System.Net.WebClient
    Dim MySpaceDisk As Integer      'smale server backup disk
    ''' <summary>
    ''' Each DirectoryInfo or FileInfo here has a matching string path field. Change both together.
    ''' These objects cache their state once read, so Exists can stay stale until Refresh is called
    ''' after the folder or file is created.
    ''' </summary>
    Dim MyFolder As New System.IO.DirectoryInfo("C:\NWAutoSyncServer")     'folder
    Dim MyFolderPath As String = "C:\NWAutoSyncServer"                       'folder

    Dim MyFolderClient As New System.IO.DirectoryInfo("C:\NWAutoSyncServer\Client")     'folder
    Dim MyFolderClientPath As String = "C:\NWAutoSyncServer\Client"                       'folder
    Dim MyINIFile As New System.IO.FileInfo("C:\NWAutoSyncServer\ini.txt")
    Dim MyINIFilePath As String = "C:\NWAutoSyncServer\ini.txt"
    Dim MyINIFileFolder As New System.IO.FileInfo("C:\NWAutoSyncServer\Folderini.txt")
    Dim MyINIFileFolderPath As String = "C:\NWAutoSyncServer\Folderini.txt"
    Dim MySERVERUPDATE As New System.IO.FileInfo("C:\NWAutoSyncServer\SERVERUPDATE.txt")
    Dim PG_StartPath As New System.IO.FileInfo("C:\NWAutoSyncServer\PG_StartPath.txt")
    Dim MySERVERUPDATE_RUN As String = "C:\NWAutoSyncServer\SERVERUPDATE.EXE"
    Dim MyFolderLog As New System.IO.DirectoryInfo("C:\NWAutoSyncServer\Log")
    Dim MyFolderFile As New System.IO.DirectoryInfo("C:\NWAutoSyncServer\File")     'folder
    ''' <summary>
    ''' Read once when the form is built. This is the process working directory at that moment, not
    ''' necessarily the folder of the executable. Later changes to the current directory do not
    ''' update it.
    ''' </summary>
    Dim myPG_StartPath As String = System.Environment.CurrentDirectory
    Dim MyFolderLogPath As String = "C:\NWAutoSyncServer\Log"
    Dim MyFolderFilePath As String = "C:\NWAutoSyncServer\File"

    Dim MyFolderLogPathName As String

    Dim PG_RUN_Level As Integer = 10
    Dim PG_Frist_install As Boolean = False
    Dim BG_SnapCopy_Completed As Boolean = False 'back ground
    Dim MyPWreName As String = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
    'start folder path
    Dim MySaveFolder As String = Nothing
    ''' <summary>
    ''' VB array bounds are inclusive, so (3) gives four slots, indexes 0 to 3. Any loop over these
    ''' per-target arrays must stop at index 3.
    ''' </summary>
    Dim MySaveFolderTarGet(3) As String
    'set FolderIni TarGet Folder count
    Dim MySaveFolderTarGetCount As Integer = 1
    ''' <summary>
    ''' Upper bound 24 gives 25 slots, indexes 0 to 24.
    ''' </summary>
    Dim MyDriverSearch(24) As String
    Dim myCodeName As String
    ''' <summary>
    ''' Sizes are Long so values above Integer's 2,147,483,647 limit fit. A 3 GB total is
    ''' 3,221,225,472 bytes and would overflow an Integer.
    ''' </summary>
    Dim ServerTotalSize(3) As Long
    Dim ServerSpaceSize(3) As Long
    Dim ServerSpaceLimet(3) As Long
    Dim TodayCopySize As Long
    Dim TodayBackupRun10 As Integer = 0
    ''' <summary>
    ''' Captured once at construction as midnight of the start day. It does not roll over while the
    ''' program keeps running past midnight.
    ''' </summary>
    Dim ServerStartToDay As DateTime = DateTime.Today 'server run
    Dim Mys1 As Integer
    Dim Mys2 As Integer
    'comboBox
    Dim runTotalDirveCount(3) As String
    Dim runTotalDirve_Count As Integer
    Dim TarGetFolderList As Integer = 1
    Dim TargetReadTxtcount As Integer
    'console run
    Dim array(1001) As String
    Dim TargetPcComputerName As String 'computer name
    Dim TargetPcFolderName As String 'computer share name
    Dim TargetPcID As String 'computer id
    Dim TargetPcPW As String 'computer pw 
    Dim TargetShareFolder As String
    Dim SnapShotDate As String
    Dim Robocopy_MOT As Integer = 10
    ''' <summary>
    ''' The leading space lets this be appended straight after earlier command-line arguments. The
    ''' day count goes after the colon.
    ''' </summary>
    Dim Robocopy_MAXLAD_MAXAGE As String = " /MAXLAD:"
    Dim Robocopy_MAXAGE As String
    Dim BG_Worker_DiskSizeCheck As Boolean = False
    Dim BG_Worker_Count_Snap As Boolean = False
    Dim old_File_delete As Boolean = False

    Dim MousePointMove As New System.Drawing.Point
    Dim myMouse_x As Integer
    Dim myMouse_y As Integer
    Dim myRandom As New Random
    ''' <summary>
    ''' Random.Next excludes its upper bound, so this is 1 to 98. It is drawn once per form instance
    ''' and stored boxed in an Object.
    ''' </summary>
    Dim myPGRandom As Object = myRandom.Next(1, 99)


    'timer start
    Dim StartTime As Date
    'timer run
    Dim RunTime As DateTime
    'set time 
    Dim myTimeSpanCount As Integer = 1
    'run time span
    Dim myTimeSpan As TimeSpan

    'retry copy tiem
    Dim CopyRetryTiem As Integer = 30

    'Folderini.txt : save folder a client
    Dim MyINIFileFolderList() As String

    ''' <summary>
    ''' Field initializers run before InitializeComponent. The paths, arrays and random value above
    ''' already exist when the controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Form load prepares the folder tree, shows the version, local IPv4 address and clock, and
    ''' then picks a path depending on whether the settings file exists. DirectoryInfo.Create also
    ''' builds any missing parent folders.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not MyFolder.Exists Then MyFolder.Create()
        If Not MyFolderClient.Exists Then MyFolderClient.Create()
        If Not MyFolderLog.Exists Then MyFolderLog.Create()
        If Not MyFolderFile.Exists Then MyFolderFile.Create()

        Label_PG_VER.Text = "Ver " & PG_VER
        Try
            ' Each IPv4 address overwrites the label, so the last one returned wins. Any DNS
            ' failure is swallowed, and the label keeps its designer text.
            For Each MyIP As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName())
                If MyIP.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Label_Myip.Text = "IP : " & MyIP.ToString()
            Next
        Catch ex As Exception
        End Try
        Label_nowTime.Text = DateTime.Now.ToString("yyyy-MM-dd HH:mm")
        Panel_Foot.Visible = True
        Label_PG_RunL.Visible = True

        ' With a settings file, the saved values are loaded, the main box is shown and the polling
        ' timer starts. Without one, the first-install flag is set and the setup box is shown. The
        ' timer then stays stopped until Label_save_box2_Click saves successfully.
        If IO.File.Exists(MyINIFilePath) Then
            INI_Read()
            GroupBox_View(GroupBox1)
            LoopTimer1.Start()
        Else
            PG_Frist_install = True
            Label_ini_info.Text = "코드와 저장폴더를 입력해 주세요."
            ' MySaveFolderTarGetCount still holds its initial 1 here, so only the first
            ' save-folder row and its plus label are visible on first install.
            Label_Plus_View()
            GroupBox_View(GroupBox2)
        End If
    End Sub

    ''' <summary>
    ''' The form behaves as a single page. All five group boxes are hidden, the chosen one is moved
    ''' to the top-left corner, and the client area is resized to exactly its size. This means the
    ''' form takes the size of whichever box was shown last.
    ''' </summary>
    Private Sub GroupBox_View(ByVal MyGroupBox As GroupBox)
        For Each BoxView As GroupBox In {GroupBox1, GroupBox2, GroupBox3, GroupBox4, GroupBox5}
            BoxView.Visible = False
        Next
        MyGroupBox.Location = New Point(0, 0)
        MyGroupBox.Visible = True
        Me.ClientSize = MyGroupBox.Size
    End Sub

    ''' <summary>
    ''' Each tick refreshes the run-level and clock labels and then runs one step chosen by
    ''' PG_RUN_Level. A level outside 10, 50, 52, 55, 60 and 70 makes the tick do nothing beyond the
    ''' label updates.
    ''' </summary>
    Private Sub LoopTimer1_Tick(sender As Object, e As EventArgs) Handles LoopTimer1.Tick
        Label_PG_RunL.Text = "Run Level : " & PG_RUN_Level
        Label_nowTime.Text = DateTime.Now.ToString("yyyy-MM-dd HH:mm")
        Select Case PG_RUN_Level
            Case 10 : PG_RUN_Level_10()
            Case 50 : PG_RUN_Level_50()
            Case 52 : PG_RUN_Level_52()
            Case 55 : PG_RUN_Level_55()
            Case 60 : PG_RUN_Level_60()
            Case 70 : PG_RUN_Level_70()
        End Select
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner, so the later drag keeps the grab
    ''' point under the cursor.
    ''' </summary>
    Private Sub Panel_box1_Move_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel_box1_Move.MouseDown, Panel_box2_Move.MouseDown, Panel_box3_Move.MouseDown, Panel_box4_Move.MouseDown, Panel_box5_Move.MouseDown
        myMouse_x = Control.MousePosition.X - Me.Left
        myMouse_y = Control.MousePosition.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Worked example: with the form at (100,100) and a press at (130,110), the offset is (30,10).
    ''' Moving the cursor to (200,150) puts the form at (170,140). The form only moves while the
    ''' left button is held.
    ''' </summary>
    Private Sub Panel_box1_Move_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_box1_Move.MouseMove, Panel_box2_Move.MouseMove, Panel_box3_Move.MouseMove, Panel_box4_Move.MouseMove, Panel_box5_Move.MouseMove
        If e.Button = MouseButtons.Left Then
            MousePointMove = Control.MousePosition
            MousePointMove.Offset(-myMouse_x, -myMouse_y)
            Me.Location = MousePointMove
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing handlers and Dispose do not run.
    ''' </summary>
    Private Sub Panel_box1_Click(sender As Object, e As EventArgs) Handles Panel_box1.Click
        End
    End Sub

    ''' <summary>
    ''' The other boxes' close panels do not exit; they return to the main box.
    ''' </summary>
    Private Sub Panel_box2_Click(sender As Object, e As EventArgs) Handles Panel_box2.Click, Panel_box3.Click, Panel_box4.Click, Panel_box5.Click
        GroupBox_View(GroupBox1)
    End Sub

    'Server 환경 수정
    Private Sub Label_Plus_View()
        ' Maps the folder count to visible rows. A count of 1 shows row 1 and Label_Plus1, 2 shows
        ' rows 1 and 2 and Label_Plus2, and 3 shows all three rows and Label_Plus3. Only one plus
        ' label is ever visible.
        Label_2.Visible = MySaveFolderTarGetCount >= 2
        TextBox2.Visible = MySaveFolderTarGetCount >= 2
        Label_3.Visible = MySaveFolderTarGetCount = 3
        TextBox3.Visible = MySaveFolderTarGetCount = 3
        Label_Plus1.Visible = MySaveFolderTarGetCount = 1
        Label_Plus2.Visible = MySaveFolderTarGetCount = 2
        Label_Plus3.Visible = MySaveFolderTarGetCount = 3
    End Sub

    ''' <summary>
    ''' Only the plus label matching the current count is visible, so clicks move the count 1 to 2
    ''' to 3, and these labels cannot push it past 3.
    ''' </summary>
    Private Sub Label_Plus1_Click(sender As Object, e As EventArgs) Handles Label_Plus1.Click, Label_Plus2.Click
        MySaveFolderTarGetCount = MySaveFolderTarGetCount + 1
        Label_Plus_View()
    End Sub

    ''' <summary>
    ''' Shrinks from three folders to two and clears the third box. Otherwise its hidden text would
    ''' still be copied into MySaveFolderTarGet(3) on the next save.
    ''' </summary>
    Private Sub Label_Plus3_Click(sender As Object, e As EventArgs) Handles Label_Plus3.Click
        MySaveFolderTarGetCount = 2
        TextBox3.Text = ""
        Label_Plus_View()
    End Sub

    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        ' The text box changes only when the dialog returns OK; cancelling keeps the previous
        ' path.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub TextBox2_Click(sender As Object, e As EventArgs) Handles TextBox2.Click
        If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then TextBox2.Text = FolderBrowserDialog2.SelectedPath
    End Sub

    Private Sub TextBox3_Click(sender As Object, e As EventArgs) Handles TextBox3.Click
        If FolderBrowserDialog3.ShowDialog() = DialogResult.OK Then TextBox3.Text = FolderBrowserDialog3.SelectedPath
    End Sub

    Private Sub INI_Write()
        ' Writes eight lines in a fixed order: code name, folders 1 to 3, folder count, MOT,
        ' MAXLAD/MAXAGE switch, time-span index. Index 0 of MySaveFolderTarGet is never written.
        ' Integers are converted to text implicitly, and any reader of ini.txt must expect this
        ' exact line order.
        IO.File.WriteAllLines(MyINIFilePath, New String() {myCodeName, MySaveFolderTarGet(1), MySaveFolderTarGet(2), MySaveFolderTarGet(3), MySaveFolderTarGetCount, Robocopy_MOT, Robocopy_MAXLAD_MAXAGE, myTimeSpanCount})
    End Sub

    Private Sub Label_save_box2_Click(sender As Object, e As EventArgs) Handles Label_save_box2.Click
        ' Only the code and folder 1 are required. Folders 2 and 3 may be saved empty.
        If TextBox_Code.Text = "" Or TextBox1.Text = "" Then
            Label_ini_info.Text = "코드와 저장폴더 1을 입력해 주세요."
            Exit Sub
        End If
        myCodeName = TextBox_Code.Text
        MySaveFolderTarGet(1) = TextBox1.Text
        MySaveFolderTarGet(2) = TextBox2.Text
        MySaveFolderTarGet(3) = TextBox3.Text
        INI_Write()
        Label_ini_info.Text = "저장되었습니다."
        ' On first install, the first successful save also leaves setup, shows the main box and
        ' starts the timer that Form1_Load did not start. Later saves only update the file.
        If PG_Frist_install Then
            PG_Frist_install = False
            GroupBox_View(GroupBox1)
            LoopTimer1.Start()
        End If
    End Sub

    '설정 메뉴
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        TextBox_PictureBox1.Text = ""
        Label_box5_info.Text = "패스워드를 입력해 주세요"
        Label_box5_info.Visible = True
        TextBox_PictureBox1.Visible = True
        Button_PictureBox1.Visible = True
        Panel_box5_list.Visible = False
        GroupBox_View(GroupBox5)
    End Sub

    Private Sub Button_PictureBox1_Click(sender As Object, e As EventArgs) Handles Button_PictureBox1.Click
        ' The code name entered in setup serves as the password for the settings list.
        If TextBox_PictureBox1.Text <> myCodeName Then
            Label_box5_info.Text = "패스워드가 틀렸습니다"
            Exit Sub
        End If
        Label_box5_info.Visible = False
        TextBox_PictureBox1.Visible = False
        Button_PictureBox1.Visible = False
        Panel_box5_list.Visible = True
    End Sub

    Private Sub Label_box5_1_Click(sender As Object, e As EventArgs) Handles Label_box5_1.Click
        TextBox_Code.Text = myCodeName
        TextBox1.Text = MySaveFolderTarGet(1)
        TextBox2.Text = MySaveFolderTarGet(2)
        TextBox3.Text = MySaveFolderTarGet(3)
        Label_ini_info.Text = "_"
        Label_Plus_View()
        GroupBox_View(GroupBox2)
    End Sub

    Private Sub Label_box5_2_Click(sender As Object, e As EventArgs) Handles Label_box5_2.Click
        ' Folderini.txt is read again on every open. Line n belongs to the nth list entry, which
        ' ListBox1_SelectedIndexChanged and Button3_Click rely on.
        MyINIFileFolderList = IO.File.ReadAllLines(MyINIFileFolderPath)
        ListBox1.Items.Clear()
        ' Client data sits in array in blocks of ten slots, with the computer name at offset 1.
        ' Worked example: a TargetReadTxtcount of 30 visits 0, 10 and 20 and adds array(1),
        ' array(11) and array(21). A count below 10 adds nothing.
        For File_Copy_now = 0 To TargetReadTxtcount - 10 Step 10
            ListBox1.Items.Add(array(File_Copy_now + 1))
        Next
        GroupBox_View(GroupBox3)
    End Sub

    Private Sub Label_box5_3_Click(sender As Object, e As EventArgs) Handles Label_box5_3.Click
        ' The Integer is converted to text implicitly.
        TextBox4_1.Text = Robocopy_MOT
        RadioButton1.Checked = Robocopy_MAXLAD_MAXAGE = " /MAXLAD:"
        RadioButton2.Checked = Not RadioButton1.Checked
        Dim RadioButton_분() As RadioButton = {RadioButton_10분, RadioButton_20분, RadioButton_30분, RadioButton_40분, RadioButton_50분}
        ' myTimeSpanCount runs from 1 to 5 and indexes the 10 to 50 minute buttons in array order.
        ' For example, 3 checks RadioButton_30분. A value outside 1 to 5 would index outside the
        ' array.
        RadioButton_분(myTimeSpanCount - 1).Checked = True
        Label_box4ini_info.Text = "_"
        GroupBox_View(GroupBox4)
    End Sub

    Private Sub Label_box5_4_Click(sender As Object, e As EventArgs) Handles Label_box5_4.Click
        ' Only changes the level. The step for 52 runs on the next LoopTimer1 tick, if the timer
        ' is running.
        PG_RUN_Level = 52
        GroupBox_View(GroupBox1)
    End Sub

    '세부 설정
    Private Sub Label_save_box4_Click(sender As Object, e As EventArgs) Handles Label_save_box4.Click
        Dim MyMOT As Integer
        ' TryParse rejects text such as "abc" without throwing, and the lower bound rejects 0 and
        ' negatives. On rejection nothing is changed or saved.
        If Not Integer.TryParse(TextBox4_1.Text, MyMOT) OrElse MyMOT < 1 Then
            Label_box4ini_info.Text = "1 이상의 숫자(분)로 입력해 주세요."
            Exit Sub
        End If
        Robocopy_MOT = MyMOT
        ' Both values keep the leading space and trailing colon, so the day count can be appended
        ' directly.
        Robocopy_MAXLAD_MAXAGE = If(RadioButton2.Checked, " /MAXAGE:", " /MAXLAD:")
        Dim RadioButton_분() As RadioButton = {RadioButton_10분, RadioButton_20분, RadioButton_30분, RadioButton_40분, RadioButton_50분}
        ' The 10 to 50 minute buttons map to 1 to 5 in order. If none is checked, myTimeSpanCount
        ' keeps its previous value.
        For span_count = 1 To 5
            If RadioButton_분(span_count - 1).Checked Then myTimeSpanCount = span_count
        Next
        INI_Write()
        Label_box4ini_info.Text = "저장되었습니다."
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Deletes the NAME_SNAP.TXT file of each listed client in the base folder, using the same
        ' ten-slot stride as the list. File.Delete does not throw for a file that is already
        ' absent.
        For File_Copy_now = 0 To TargetReadTxtcount - 10 Step 10
            IO.File.Delete(MyFolderPath & "\" & array(File_Copy_now + 1) & "_SNAP.TXT")
        Next
        Label_box4ini_info.Text = "다음 확인 때 새로운 스냅샷을 만듭니다."
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Removes both settings files and restarts. Without ini.txt, the next start takes the
        ' first-install path.
        IO.File.Delete(MyINIFilePath)
        IO.File.Delete(MyINIFileFolderPath)
        Application.Restart()
        End
    End Sub

    'Client Save Folder 환경 수정
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clearing the list raises this event with index -1, so that case returns early.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' Index times ten gives the client's block in array. Offsets 1, 4 and 7 hold the computer
        ' name, share folder and share state. For example, selection 2 reads array(21), array(24)
        ' and array(27).
        Label_b3_1.Text = "컴퓨터 이름 : " & array(ListBox1.SelectedIndex * 10 + 1)
        Label_b3_2.Text = "공유 폴더 : " & array(ListBox1.SelectedIndex * 10 + 4)
        Label_b3_3.Text = "공유 상태 : " & array(ListBox1.SelectedIndex * 10 + 7)
        Label_folder_val.Text = "현재 저장폴더 : " & MyINIFileFolderList(ListBox1.SelectedIndex)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click, Button4.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' Button3 adds 1 and Button4 subtracts 1, and the result is kept only within 1 to
        ' MySaveFolderTarGetCount. Worked example: with a count of 3 and a value of 3, Button3
        ' gives 4, which is rejected, so the value stays 3. CInt throws if the line is not
        ' numeric.
        Dim MyFolderNum As Integer = CInt(MyINIFileFolderList(ListBox1.SelectedIndex)) + If(sender Is Button3, 1, -1)
        If MyFolderNum >= 1 And MyFolderNum <= MySaveFolderTarGetCount Then MyINIFileFolderList(ListBox1.SelectedIndex) = MyFolderNum
        Label_folder_val.Text = "현재 저장폴더 : " & MyINIFileFolderList(ListBox1.SelectedIndex)
    End Sub

    Private Sub Label_save_box3_Click(sender As Object, e As EventArgs) Handles Label_save_box3.Click
        ' Changes made with Button3 and Button4 exist only in memory until this writes the whole
        ' list back, one line per client.
        IO.File.WriteAllLines(MyINIFileFolderPath, MyINIFileFolderList)
        Label_folder_val.Text = "저장되었습니다."
    End Sub

End Class
