Imports System.IO
Imports System.Security.Principal
Imports System.Threading
Imports System.Windows.Forms
Imports AD_Restore
Imports Xunit

' One class, so that the tests, which change the working directory, run one at a time.
Public Class Form1Tests

    Private ReadOnly Roaming As String = Path.Combine("c:", "users", Environment.UserName, "appdata", "roaming")

    Public Sub New()
        ' Each test gets a new random temporary working directory, so the relative Backup folder
        ' the tests check starts out empty.
        Dim work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(work)
        Directory.SetCurrentDirectory(work)
        ' As the application model does at start, so that My.User.Name is the signed-in user.
        Thread.CurrentPrincipal = New WindowsPrincipal(WindowsIdentity.GetCurrent())
    End Sub

    ' Shows Form1 and presses one of its buttons, closing each message box it opens.
    Private Shared Function Press(pick As Func(Of Form1, Button)) As Form1
        Dim main As New Form1()
        main.Show()
        ' While PerformClick is blocked in a message box, that box's message loop still dispatches
        ' ticks, so every 200 ms this closes each form other than main.
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' The list is a snapshot, because closing a form removes it
                                    ' from OpenForms during the loop.
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If open IsNot main Then open.Close()
                                    Next
                                End Sub
        closer.Start()
        pick(main).PerformClick()
        ' Disposing the timer once the click returns stops it, so a form the click leaves open
        ' stays open for the test to inspect.
        closer.Dispose()
        Return main
    End Function

    Private Shared Sub Write(file As String, text As String)
        ' Parent folders are created first, because WriteAllText fails when the directory is
        ' missing.
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        System.IO.File.WriteAllText(file, text)
    End Sub

    <Fact>
    Public Sub BackupCopiesRoamingFolderIntoBackup()
        Write(Path.Combine(Roaming, "app", "settings.ini"), "saved")
        Dim main As Form1 = Press(Function(f) f.Button2)
        ' The backup mirrors the roaming tree under Backup in the working directory.
        Assert.Equal("saved", System.IO.File.ReadAllText(Path.Combine("Backup", "app", "settings.ini")))
        Assert.Equal("Status:Ready", main.Status.Text)
        main.Dispose()
        ' A file held open by an application fails the backup, and the earlier backup stays whole.
        Write(Path.Combine(Roaming, "app", "settings.ini"), "changed since")
        Write(Path.Combine(Roaming, "app", "store", "locked.db"), "in use")
        ' FileShare.None keeps an exclusive lock only for this Using block, so the second backup
        ' runs while locked.db cannot be read.
        Using New FileStream(Path.Combine(Roaming, "app", "store", "locked.db"), FileMode.Open, FileAccess.Read, FileShare.None)
            main = Press(Function(f) f.Button2)
        End Using
        ' Backup must still hold "saved", not "changed since".
        Assert.Equal("saved", System.IO.File.ReadAllText(Path.Combine("Backup", "app", "settings.ini")))
        Assert.Equal("Status:Ready", main.Status.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub RestoreReplacesChangedFilesFromBackup()
        ' With no backup yet, Restore says it failed and comes back to Ready.
        Dim main As Form1 = Press(Function(f) f.Button1)
        ' Status must come back to Ready even when the restore fails.
        Assert.Equal("Status:Ready", main.Status.Text)
        main.Dispose()
        ' Backup holds the older content and roaming holds a newer edit, so a successful restore
        ' brings "saved" back.
        Write(Path.Combine("Backup", "app", "settings.ini"), "saved")
        Write(Path.Combine(Roaming, "app", "settings.ini"), "changed since")
        Press(Function(f) f.Button1).Dispose()
        Assert.Equal("saved", System.IO.File.ReadAllText(Path.Combine(Roaming, "app", "settings.ini")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim main As Form1 = Press(Function(f) f.Button3)
        Dim shown As About = Application.OpenForms.OfType(Of About).Single()
        ' The assembly version string must appear somewhere in the label text.
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), shown.Label1.Text)
        shown.Close()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub BackupStripsHostPrefixFromUserName()
        Thread.CurrentPrincipal = New GenericPrincipal(New GenericIdentity(Net.Dns.GetHostName() + "\jdoe"), Nothing)
        Write(Path.Combine("c:", "users", "jdoe", "appdata", "roaming", "notes.txt"), "jdoe's")
        Press(Function(f) f.Button2).Dispose()
        Assert.Equal("jdoe's", System.IO.File.ReadAllText(Path.Combine("Backup", "notes.txt")))
    End Sub

    <Fact>
    Public Sub StartShowsSplashScreenThenForm1()
        Dim splashShown, mainShownAfterSplash As Boolean
        ' Handlers go on the default instances before Run, so they see the startup's own forms.
        AddHandler AD_Restore.My.MyProject.Forms.SplashScreen1.Shown, Sub() splashShown = True
        AddHandler AD_Restore.My.MyProject.Forms.Form1.Shown, Sub(main, e)
                                                       mainShownAfterSplash = splashShown
                                                       CType(main, Form).Close()
                                                   End Sub
        ' Run blocks until Form1 closes, which its Shown handler does at once.
        AD_Restore.My.MyProject.Application.Run(New String() {})
        Assert.True(mainShownAfterSplash)
    End Sub
End Class
