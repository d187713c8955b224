''' <summary>
''' Reads a command module revision file into Form1 and checks each board against the latest
''' revisions this checker knows.
''' </summary>
Module Module1

    ''' <summary>
    ''' On times and pressures of one air regulator's tune.
    ''' </summary>
    Public Structure AR_Table
        Public On_Time() As Double
        Public PSI() As Double
    End Structure

    ''' <summary>
    ''' Times and degrees of the timing controller's tune.
    ''' </summary>
    Public Structure Timing_Controller_Table
        Public Time() As Double
        Public Degrees() As Double
    End Structure

    ''' <summary>
    ''' Times and RPMs of the AS tune.
    ''' </summary>
    Public Structure AS_Table
        Public Time() As Double
        Public RPM() As Double
    End Structure

    ' Tune values; a revision file carries none, so Form1 only resets them.
    Public The_AR_Values(3) As AR_Table
    Public The_AR_Values2(3) As AR_Table
    Public ALKY_AR_Values(0) As AR_Table
    Public The_Timing_Controller_Values As Timing_Controller_Table
    Public The_AS_Values As AS_Table

    ''' <summary>
    ''' Name of the revision file last opened, without its folder; "" when none was chosen.
    ''' </summary>
    Public labelfilename As String = ""

    Private rev_file_path As String = ""

    ''' <summary>
    ''' Lets the user pick a revision file and reads it into Form1; Cancel reads nothing.
    ''' </summary>
    Public Sub Open_Rev_File()
        Dim dialog As New System.Windows.Forms.OpenFileDialog
        Read_Rev_File(If(dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK, dialog.FileName, ""))
    End Sub

    ''' <summary>
    ''' Fills the CM type, the Safety Box and Board1..Board6 from the revision file at path
    ''' ("" for none), one name,revision a line.
    ''' </summary>
    Public Sub Read_Rev_File(ByVal path As String)
        rev_file_path = path
        Dim names As New List(Of String)
        Dim revs As New List(Of String)
        Form1.Device_type_text_box.Text = ""
        Form1.SB_Board_Rev.Text = ""
        Form1.SBCheckBox.Checked = False
        If path <> "" Then
            For Each line As String In System.IO.File.ReadAllLines(path)
                Dim fields() As String = line.Split(New Char() {","c}, 2)
                Dim name As String = fields(0).Trim()
                Dim rev As String = If(fields.Length > 1, fields(1).Trim(), "")
                Select Case name
                    Case "CM Type"
                        Form1.Device_type_text_box.Text = rev
                    Case "Safety Box"
                        Form1.SB_Board_Rev.Text = rev
                        Form1.SBCheckBox.Checked = True
                    Case Else
                        names.Add(name)
                        revs.Add(rev)
                End Select
            Next
        End If
        Dim captions() As System.Windows.Forms.Label = {Form1.Board1_Label, Form1.Board2_Label, Form1.Board3_Label, Form1.Board4_Label, Form1.Board5_Label, Form1.Board6_Label}
        Dim rev_boxes() As System.Windows.Forms.TextBox = {Form1.Board1_Rev, Form1.Board2_Rev, Form1.Board3_Rev, Form1.Board4_Rev, Form1.Board5_Rev, Form1.Board6_Rev}
        For i As Integer = 0 To 5
            captions(i).Text = If(i < names.Count, names(i), "")
            rev_boxes(i).Text = If(i < revs.Count, revs(i), "")
        Next
    End Sub

    ''' <summary>
    ''' Sets labelfilename to the name of the file last opened, without its folder.
    ''' </summary>
    Public Sub Get_Filename()
        labelfilename = System.IO.Path.GetFileName(rev_file_path)
    End Sub

    ''' <summary>
    ''' Shows the latest revision of each board that has a caption, and of a ticked Safety Box,
    ''' with "OK" where the board has it and "NO" where not.
    ''' </summary>
    Public Sub COMPARE_REVS()
        Compare_Board(Form1.Board1_Label.Text, Form1.Board1_Rev, Form1.Board1_Latest_Rev, Form1.Board1_Matched)
        Compare_Board(Form1.Board2_Label.Text, Form1.Board2_Rev, Form1.Board2_Latest_Rev, Form1.Board2_Matched)
        Compare_Board(Form1.Board3_Label.Text, Form1.Board3_Rev, Form1.Board3_Latest_Rev, Form1.Board3_Matched)
        Compare_Board(Form1.Board4_Label.Text, Form1.Board4_Rev, Form1.Board4_Latest_Rev, Form1.Board4_Matched)
        Compare_Board(Form1.Board5_Label.Text, Form1.Board5_Rev, Form1.Board5_Latest_Rev, Form1.Board5_Matched)
        Compare_Board(Form1.Board6_Label.Text, Form1.Board6_Rev, Form1.Board6_Latest_Rev, Form1.Board6_Matched)
        Compare_Board(If(Form1.SBCheckBox.Checked, Form1.SB_Board_Label.Text, ""), Form1.SB_Board_Rev, Form1.SB_Board_Latest_Rev, Form1.SB_Board_Matched)
    End Sub

    Private Sub Compare_Board(ByVal name As String, ByVal rev As System.Windows.Forms.TextBox, ByVal latest_rev As System.Windows.Forms.TextBox, ByVal matched As System.Windows.Forms.Label)
        If name = "" Then
            latest_rev.Text = ""
            matched.Text = ""
            Return
        End If
        ' The latest revisions that rev checker 5.02 knows.
        Select Case name
            Case "User Interface" : latest_rev.Text = "6.3"
            Case "Timer" : latest_rev.Text = "4.1"
            Case "Air Reg 1", "Air Reg 2", "Air Reg 3" : latest_rev.Text = "3.3"
            Case "Clutch Reg" : latest_rev.Text = "2.7"
            Case "Safety Box" : latest_rev.Text = "1.4"
            Case Else : latest_rev.Text = ""
        End Select
        matched.Text = If(latest_rev.Text <> "" AndAlso rev.Text = latest_rev.Text, "OK", "NO")
    End Sub

End Module
