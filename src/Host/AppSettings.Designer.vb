Option Strict On
Option Explicit On


Namespace Host
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class AppSettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As AppSettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New AppSettings()), AppSettings)
        
#Region "My.Settings 自動保存機能"
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    ''' <summary>
    '''アプリケーション終了時に設定の自動保存が有効な場合、設定を保存します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        If Global.App.My.Application.SaveMySettingsOnExit Then
            SettingsProvider.Settings.Save()
        End If
    End Sub
#End Region
        
        Public Shared ReadOnly Property [Default]() As AppSettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler Global.App.My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return AppSettings.defaultInstance
            End Get
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module SettingsProvider
        
        Friend ReadOnly Property Settings() As Global.App.Host.AppSettings
            Get
                Return Global.App.Host.AppSettings.Default
            End Get
        End Property
    End Module
End Namespace
