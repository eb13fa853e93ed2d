Public Class Form1

    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Status.Text = "Status:Backing Up Appdata..."
        Dim currentUserID As String = My.User.Name
        Dim ComputerName As String = Net.Dns.GetHostName()
        Dim Domain As String = Environment.UserDomainName
        ' Strips the "host\" prefix, then the "domain\" prefix, leaving the account name used as the
        ' profile folder; for example "PC01\jdoe" becomes "jdoe".
        Dim User As String = Replace(currentUserID, ComputerName + "\", "")
        Dim accountName As String = Replace(User, Domain + "\", "")
        MsgBox("Backup Started")
        ' "Backup" resolves against the working directory. The copy goes to "Backup.new" first and
        ' is merged into "Backup" only once complete, so a failed copy leaves the earlier backup as
        ' it was; overwrite True replaces files from earlier backups.
        Try
            My.Computer.FileSystem.CopyDirectory("c:\users\" + accountName + "\appdata\roaming", "Backup.new", True)
        Catch ex As IO.IOException
            If My.Computer.FileSystem.DirectoryExists("Backup.new") Then My.Computer.FileSystem.DeleteDirectory("Backup.new", FileIO.DeleteDirectoryOption.DeleteAllContents)
            MsgBox("Backup Failed: " + ex.Message)
            Status.Text = "Status:Ready"
            Return
        End Try
        My.Computer.FileSystem.MoveDirectory("Backup.new", "Backup", True)
        MsgBox("Backup Complete")
        Status.Text = "Status:Ready"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim currentUserID As String = My.User.Name
        Dim ComputerName As String = Net.Dns.GetHostName()
        Dim Domain As String = Environment.UserDomainName
        Dim User As String = Replace(currentUserID, ComputerName + "\", "")
        Dim accountName As String = Replace(User, Domain + "\", "")
        MsgBox("Restore Started, Please make sure all applications are closed")
        Status.Text = "Status:Restoring Appdata..."
        ' Runs only after the message box is dismissed, so users can close applications before
        ' files are overwritten.
        Try
            My.Computer.FileSystem.CopyDirectory("Backup", "c:\users\" + accountName + "\appdata\roaming", True)
        Catch ex As IO.IOException
            MsgBox("Restore Failed: " + ex.Message)
            Status.Text = "Status:Ready"
            Return
        End Try
        MsgBox("Restore Complete, You now may open applications")
        Status.Text = "Status:Ready"
    End Sub




    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        About.Show()
    End Sub
End Class
