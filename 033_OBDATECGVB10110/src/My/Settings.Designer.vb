Option Strict On
Option Explicit On


Namespace My

    ''' <summary>
    ''' 設定（接続文字列はプログラム全体で一つ：メニューの構成ファイルの BMSConnectionString）
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Public ReadOnly Property BMSConnectionString() As String
            Get
                Return Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
            End Get
        End Property
    End Class
End Namespace
