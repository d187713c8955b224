''' <summary>
''' Downloads the newest rev checker from the update address into the user's Desktop folder.
''' </summary>
Public Class DownloadDialog

    ''' <summary>
    ''' The update address: UpdateAddress in the program's config file.
    ''' </summary>
    Private Function Update_Address() As String
        Return System.Configuration.ConfigurationManager.AppSettings("UpdateAddress")
    End Function

    ''' <summary>
    ''' Names the update address.
    ''' </summary>
    Private Sub DownloadDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Download the newest rev checker from " + Update_Address()
    End Sub

    ''' <summary>
    ''' Saves the file at the update address on the Desktop under its own name, replacing an
    ''' older copy; the label says where it went, or why it failed. The dialog stays open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Dim address As String = Update_Address()
            Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory, Environment.SpecialFolderOption.DoNotVerify)
            System.IO.Directory.CreateDirectory(desktop)
            Dim target As String = System.IO.Path.Combine(desktop, System.IO.Path.GetFileName(New Uri(address).LocalPath))
            My.Computer.Network.DownloadFile(address, target, "", "", False, 100000, True)
            Label1.Text = "Saved to " + target
        Catch ex As Exception
            Label1.Text = ex.Message
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
