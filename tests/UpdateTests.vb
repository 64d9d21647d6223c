''' <summary>
''' Tests the program's online update by clicking its update dialog's OK button, with a temporary
''' folder set as the UpdateUrl setting. Each test gets a new main window from NewMain, and writes
''' version.txt into the folder before the click. Dispose removes the folder and any downloaded
''' file, and reloads the settings.
''' </summary>
Public Class UpdateTests
    Implements IDisposable
    Private ReadOnly Main As ValreRixSys = NewMain()
    Private ReadOnly Server As String = Path.Combine(Path.GetTempPath(), "valrerix-update-server")
    Private ReadOnly Downloaded As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ValreRix_99.0.0.0.exe")

    Public Sub New()
        Directory.CreateDirectory(Server)
        ' AbsoluteUri turns the temp folder path into a file URI.
        Global.ValreRix.My.Settings("UpdateUrl") = New Uri(Server & "/").AbsoluteUri
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Server, True)
        File.Delete(Downloaded)
        ' Reload drops the unsaved UpdateUrl change before the next test.
        Global.ValreRix.My.Settings.Reload()
    End Sub

    Private Sub UpdateTo(Version As String)
        File.WriteAllText(Path.Combine(Server, "version.txt"), Version & vbLf)
        Raise(Forms.CTUpdateBox.Btn_OK, "OnClick")
    End Sub

    <Fact>
    Public Sub NewerVersionIsDownloadedAndStartedAndThisOneEnds()
        Dim Served As String = Path.Combine(Server, "ValreRix.exe")
        ' The served file is a copy of the program itself, so the download can be compared byte
        ' for byte.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ValreRix.exe"), Served)
        UpdateTo("99.0.0.0")
        Assert.Equal(File.ReadAllBytes(Served), File.ReadAllBytes(Downloaded))
        Assert.True(Main.IsDisposed)
        ' The new program runs under mono here; it is found by its command line and ended.
        Dim Started As New List(Of Process)
        ' Polls up to 50 times, 100 ms apart, about five seconds.
        For Wait As Integer = 1 To 50
            Started = Process.GetProcesses().Where(Function(p) CommandLine(p.Id).Contains(Downloaded)).ToList()
            If Started.Any() Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotEmpty(Started)
        Started.ForEach(Sub(p) p.Kill())
    End Sub

    Private Shared Function CommandLine(Id As Integer) As String
        Try
            Return File.ReadAllText("/proc/" & Id & "/cmdline")
        Catch ex As IOException
            ' A process that ends between listing and reading yields an empty string, which never
            ' matches.
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub SameVersionIsReportedAsTheNewest()
        ' The program's own assembly version, so no newer version is found.
        UpdateTo(GetType(ValreRixSys).Assembly.GetName().Version.ToString())
        Assert.Contains("最新版本", Main.Guna2HtmlLabel3.Text)
        Assert.False(Main.IsDisposed)
        Assert.False(File.Exists(Downloaded))
    End Sub

    <Fact>
    Public Sub UnreadableVersionIsLogged()
        UpdateTo("newest")
        Assert.Contains("線上更新程序，", Logs(Main))
        Assert.False(Main.IsDisposed)
    End Sub
End Class
