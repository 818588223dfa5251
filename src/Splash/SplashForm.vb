Imports System.ServiceProcess
Imports System.Security.Principal
Imports System.IO
Namespace Splash
''' <summary>
''' Fills a splash screen's title and version labels from the application's assembly information
''' when the form loads.
''' </summary>
Public NotInheritable Class SplashForm
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub SplashForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Application.Info.Title <> "" Then
            ApplicationTitleLabel.Text = My.Application.Info.Title
        Else
            ' An empty title falls back to the assembly name.
            ApplicationTitleLabel.Text = Global.System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        VersionLabel.Text = System.String.Format(VersionLabel.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        VersionLabel.Text += ControlChars.CrLf & My.Application.Info.Copyright
    End Sub

End Class
End Namespace
