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

    ''' <summary>
    ''' Field initializers run before InitializeComponent. The paths, arrays and random value above
    ''' already exist when the controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
