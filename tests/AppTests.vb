Imports System.Reflection
Imports System.Windows.Forms
Imports App.Splash
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub SplashShowsTitleVersionAndCopyright()
        ' Expected values come from the assembly's own attributes, so the test follows version and
        ' title changes without edits.
        Dim asm = GetType(SplashForm).Assembly
        Dim version = asm.GetName().Version
        Dim copyright = asm.GetCustomAttribute(Of AssemblyCopyrightAttribute)()
        Using splash As New SplashForm()
            splash.Show()
            Assert.Equal(asm.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, splash.ApplicationTitleLabel.Text)
            Assert.Equal(String.Format("バージョン C{0} ({1}.{2}.{3})", version.Major, version.Minor, version.Build, version.Revision) &
                         vbCrLf & If(copyright Is Nothing, "", copyright.Copyright), splash.VersionLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunShowsSplashAndMainWindowThenSavesSettingsAtShutdown()
        Dim saved = False
        ' The flag is flipped only when settings are saved and is checked after Run returns.
        AddHandler Global.App.Host.SettingsProvider.Settings.SettingsSaving, Sub() saved = True
        Dim application = Global.App.My.Application
        Dim splash As Form = Nothing
        ' Ticks run on the UI thread inside Run's message loop, every 100 ms.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Keeps the first non-Nothing splash screen seen.
                                   If splash Is Nothing Then splash = application.SplashScreen
                                   ' The main window is any visible open form other than the
                                   ' splash; closing it lets the application shut down.
                                   Dim main = application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso TypeOf f IsNot SplashForm)
                                   If main IsNot Nothing Then main.Close()
                               End Sub
        timer.Start()
        ' Blocks until shutdown.
        application.Run(New String() {})
        timer.Dispose()
        Assert.IsType(Of SplashForm)(splash)
        Assert.True(saved)
    End Sub

End Class
