Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The forms are default instances of one thread each: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The checker's jobs, through Form1's default instance as the program fills it.
''' </summary>
Public Class RevFinderTests

    ''' <summary>
    ''' Start: the program's own start shows Form1 with its logo, captions and revision.
    ''' </summary>
    <Fact>
    Public Sub Start_ShowsLogoCaptionsAndRevision()
        Dim seen As String = Nothing
        Dim closer As EventHandler = Nothing
        closer = Sub(sender, e)
                     RemoveHandler Application.Idle, closer
                     Dim main As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
                     seen = String.Join("|", main.Visible, main.PictureBox1.Image IsNot Nothing, main.Label1.Text, main.Board1_Label.Text, main.FormRevBox.Text)
                     main.Close()
                 End Sub
        AddHandler Application.Idle, closer
        Global.RevFinder.My.MyApplication.Main(New String() {})
        Assert.Equal("True|True|Northwind Command Module Revision Checker|User Interface|5.02", seen)
    End Sub

    ''' <summary>
    ''' File > Open: two revision files, read as Open_Rev_File reads them, then Get_Filename
    ''' and COMPARE_REVS in Form1's order.
    ''' </summary>
    <Fact>
    Public Sub Open_ShowsBoardsLatestRevisionsAndMatches()
        Dim form As Form1 = Global.RevFinder.My.MyProject.Forms.Form1
        Try
            Open("promod.rev", "CM Type,Pro Mod", "User Interface,6.3", "Timer,4.0", "Air Reg 1,3.3", "Air Reg 2,3.3", "Air Reg 3,3.3", "Clutch Reg,2.7", "Safety Box,1.4")
            Assert.Equal(New String() {"User Interface|6.3|6.3|OK", "Timer|4.0|4.1|NO", "Air Reg 1|3.3|3.3|OK", "Air Reg 2|3.3|3.3|OK", "Air Reg 3|3.3|3.3|OK", "Clutch Reg|2.7|2.7|OK", "True|1.4|1.4|OK"}, Boards(form))
            Assert.Equal("Pro Mod", form.Device_type_text_box.Text)
            Assert.Equal("promod.rev", Global.RevFinder.Module1.labelfilename)

            Open("street.rev", "CM Type,Street", "Timer,4.1", "Clutch Reg")
            Assert.Equal(New String() {"Timer|4.1|4.1|OK", "Clutch Reg||2.7|NO", "|||", "|||", "|||", "|||", "False|||"}, Boards(form))
            Assert.Equal("Street", form.Device_type_text_box.Text)
            Assert.Equal("street.rev", Global.RevFinder.Module1.labelfilename)
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A board this checker doesn't know has no latest revision and is not OK; a cancelled
    ''' Open empties every field and the file name.
    ''' </summary>
    <Fact>
    Public Sub Open_UnknownBoardAndCancel()
        Dim form As Form1 = Global.RevFinder.My.MyProject.Forms.Form1
        Try
            Open("nitrous.rev", "Nitrous Reg,1.0", "Safety Box,1.3")
            Assert.Equal(New String() {"Nitrous Reg|1.0||NO", "|||", "|||", "|||", "|||", "|||", "True|1.3|1.4|NO"}, Boards(form))

            Read("")
            Assert.Equal(New String() {"|||", "|||", "|||", "|||", "|||", "|||", "False|||"}, Boards(form))
            Assert.Equal("", Global.RevFinder.Module1.labelfilename)
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Update Rev Checker: Download saves the update address's file on the Desktop and names
    ''' it; with no server there the label shows the error.
    ''' </summary>
    <Fact>
    Public Sub Update_DownloadsToDesktopOrShowsError()
        Dim payload() As Byte = {77, 90, 1, 2, 3}
        Dim target As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory, Environment.SpecialFolderOption.DoNotVerify), "RevFinderSetup.exe")
        Dim listener As New System.Net.HttpListener
        listener.Prefixes.Add("http://localhost:18080/")
        listener.Start()
        System.Threading.Tasks.Task.Run(Sub()
                                            Dim context = listener.GetContext()
                                            context.Response.OutputStream.Write(payload, 0, payload.Length)
                                            context.Response.Close()
                                        End Sub)
        Dim form As Form1 = Global.RevFinder.My.MyProject.Forms.Form1
        form.Show()
        Try
            form.Download_Button.PerformClick()
            Dim dialog As DownloadDialog = Global.RevFinder.My.MyProject.Forms.DownloadDialog
            Assert.True(dialog.Visible)
            Assert.Contains("http://localhost:18080/RevFinderSetup.exe", dialog.Label1.Text)

            dialog.OK_Button.PerformClick()
            Assert.Equal(payload, File.ReadAllBytes(target))
            Assert.Contains(target, dialog.Label1.Text)

            listener.Stop()
            dialog.OK_Button.PerformClick()
            Assert.DoesNotContain(target, dialog.Label1.Text)
            Assert.NotEqual("", dialog.Label1.Text)
            Assert.True(dialog.Visible)
            dialog.Cancel_Button.PerformClick()
            Assert.False(dialog.Visible)
        Finally
            listener.Close()
            File.Delete(target)
            form.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes a revision file of these lines and reads it.
    ''' </summary>
    Private Sub Open(ByVal name As String, ByVal ParamArray lines() As String)
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            File.WriteAllLines(Path.Combine(folder, name), lines)
            Read(Path.Combine(folder, name))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the revision file at path ("" for a cancelled Open) as Form1 does past the dialog.
    ''' </summary>
    Private Sub Read(ByVal path As String)
        Global.RevFinder.Module1.Read_Rev_File(path)
        Global.RevFinder.Module1.Get_Filename()
        Global.RevFinder.Module1.COMPARE_REVS()
    End Sub

    ''' <summary>
    ''' Caption, revision, latest revision and match of Board1..Board6, then the Safety Box
    ''' with its tick in place of a caption.
    ''' </summary>
    Private Function Boards(ByVal form As Form1) As String()
        Return New String() {
            String.Join("|", form.Board1_Label.Text, form.Board1_Rev.Text, form.Board1_Latest_Rev.Text, form.Board1_Matched.Text),
            String.Join("|", form.Board2_Label.Text, form.Board2_Rev.Text, form.Board2_Latest_Rev.Text, form.Board2_Matched.Text),
            String.Join("|", form.Board3_Label.Text, form.Board3_Rev.Text, form.Board3_Latest_Rev.Text, form.Board3_Matched.Text),
            String.Join("|", form.Board4_Label.Text, form.Board4_Rev.Text, form.Board4_Latest_Rev.Text, form.Board4_Matched.Text),
            String.Join("|", form.Board5_Label.Text, form.Board5_Rev.Text, form.Board5_Latest_Rev.Text, form.Board5_Matched.Text),
            String.Join("|", form.Board6_Label.Text, form.Board6_Rev.Text, form.Board6_Latest_Rev.Text, form.Board6_Matched.Text),
            String.Join("|", form.SBCheckBox.Checked, form.SB_Board_Rev.Text, form.SB_Board_Latest_Rev.Text, form.SB_Board_Matched.Text)}
    End Function

End Class
