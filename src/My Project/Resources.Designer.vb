Option Strict On
Option Explicit On

Namespace My.Resources

    '이 클래스는 My Project/Resources.resx의 리소스를 읽습니다.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NWAutoSync.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property 배경_615_415_0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("배경_615_415_0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 배경3_615_415() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("배경3_615_415"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 배경3_2_615_415() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("배경3_2_615_415"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property auto_file_sync_ico2설정() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("auto_file_sync_ico2설정"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
