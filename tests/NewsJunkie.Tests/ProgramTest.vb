Imports System.Reflection
Imports NewsJunkie.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a settings folder of its own (ApplicationData is XDG_CONFIG_HOME under Mono) and
''' fresh default instances of the program's forms, reached as the program reaches them.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend ReadOnly Forms As MyProject.MyForms = MyProject.Forms
    Protected ReadOnly Settings As String

    Protected Sub New()
        Dim home = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home)
        Settings = Path.Combine(home, "NewsJunkie")
        Directory.CreateDirectory(Settings)
    End Sub

    Protected Function Setting(name As String) As String
        Return Path.Combine(Settings, name)
    End Function

    ''' <summary>Raises an event through the protected On… method that a private handler handles.</summary>
    Protected Shared Sub Raise(target As Object, onEvent As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Mono's NotifyIcon does not join the form's components, so closing Main leaves it in the tray.
        If Forms.m_Main IsNot Nothing Then Forms.m_Main.NotifyIcon1.Dispose()
        Forms.frmMute = Nothing
        Forms.frmAddWebSites = Nothing
        Forms.frmOptimizeForTouchscreen = Nothing
        Forms.frmText = Nothing
        Forms.frmIntro = Nothing
        Forms.Main = Nothing
    End Sub
End Class
