''' <summary>
''' Handles a main window whose menu-driven open sequence resets shared arrays in Module1, clears
''' the six boards' label, latest-revision and matched fields, then calls Module1 to open a file,
''' get its name and compare revisions. Form1 holds no state of its own: all data lives in Module1
''' fields, and the form only sizes them, clears the display and sets the title in between the
''' module calls. Load and Open both set FormRevBox to the same fixed text. The Download button
''' opens a second form, and every other handler has an empty body.
''' </summary>
Public Class Form1

   Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' ReDim without Preserve discards any earlier contents, so each open starts from zeroed
        ' arrays; On_Time(16) and PSI(16) hold 17 elements each, indices 0 to 16. Indexes 0 to 3
        ' must already exist in The_AR_Values, or this throws IndexOutOfRangeException.
        ReDim Module1.The_AR_Values(0).On_Time(16)
        ReDim Module1.The_AR_Values(0).PSI(16)
        ReDim Module1.The_AR_Values(1).On_Time(16)
        ReDim Module1.The_AR_Values(1).PSI(16)
        ReDim Module1.The_AR_Values(2).On_Time(16)
        ReDim Module1.The_AR_Values(2).PSI(16)
        ReDim Module1.The_AR_Values(3).On_Time(16)
        ReDim Module1.The_AR_Values(3).PSI(16)
        ReDim Module1.The_AR_Values2(0).On_Time(16)
        ReDim Module1.The_AR_Values2(0).PSI(16)
        ReDim Module1.The_AR_Values2(1).On_Time(16)
        ReDim Module1.The_AR_Values2(1).PSI(16)
        ReDim Module1.The_AR_Values2(2).On_Time(16)
        ReDim Module1.The_AR_Values2(2).PSI(16)
        ReDim Module1.The_AR_Values2(3).On_Time(16)
        ReDim Module1.The_AR_Values2(3).PSI(16)
        ' Only element 0 of ALKY_AR_Values is resized here.
        ReDim Module1.ALKY_AR_Values(0).On_Time(16)
        ReDim Module1.ALKY_AR_Values(0).PSI(16)
        ' Time(18) and Degrees(18) give 19 entries, indices 0 to 18, while the AS Time and RPM
        ' arrays get 5 entries each.
        ReDim Module1.The_Timing_Controller_Values.Time(18)
        ReDim Module1.The_AS_Values.Time(4)
        ReDim Module1.The_AS_Values.RPM(4)
        ReDim Module1.The_Timing_Controller_Values.Degrees(18)
        ' Blanking every board field first means boards that COMPARE_REVS does not write stay
        ' empty, rather than showing the previous file's values.
        Board1_Label.Text = ""
        Board2_Label.Text = ""
        Board3_Label.Text = ""
        Board4_Label.Text = ""
        Board5_Label.Text = ""
        Board6_Label.Text = ""
        Board1_Latest_Rev.Text = ""
        Board2_Latest_Rev.Text = ""
        Board3_Latest_Rev.Text = ""
        Board4_Latest_Rev.Text = ""
        Board5_Latest_Rev.Text = ""
        Board6_Latest_Rev.Text = ""
        Board1_Matched.Text = ""
        Board2_Matched.Text = ""
        Board3_Matched.Text = ""
        Board4_Matched.Text = ""
        Board5_Matched.Text = ""
        Board6_Matched.Text = ""
        ' The Load handler sets the same text, so this value is in place whether or not Open is
        ' used.
        FormRevBox.Text = "5.02"
        Module1.Open_Rev_File()
        Module1.Get_Filename()
        ' The title is built after Get_Filename and before COMPARE_REVS, so it uses labelfilename
        ' as it stands after Get_Filename returns.
        Me.Text = "Command Module Revision Checker - " + labelfilename
        Module1.COMPARE_REVS()
    End Sub

    ''' <summary>
    ''' The empty handlers do nothing, so these events keep only the controls' default behaviour.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Board3_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Board3_Label.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormRevBox.Text = "5.02"
    End Sub

    Private Sub Board1_Latest_Rev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Board1_Latest_Rev.TextChanged

    End Sub

    Private Sub Board1_Matched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Board1_Matched.Click

    End Sub

    Private Sub FormRevBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormRevBox.TextChanged

    End Sub

    Private Sub SB_Board_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SB_Board_Label.Click

    End Sub

    Private Sub SB_Board_Rev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SB_Board_Rev.TextChanged

    End Sub

    Private Sub SB_Board_Latest_Rev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SB_Board_Latest_Rev.TextChanged

    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Board1_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Board1_Label.Click

    End Sub

    Private Sub Download_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Download_Button.Click
        ' Show is modeless, so this handler returns at once and Form1 stays usable while
        ' DownloadDialog is open.
        DownloadDialog.Show()
    End Sub

    Private Sub Device_type_text_box_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Device_type_text_box.TextChanged

    End Sub

    Private Sub SBCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBCheckBox.CheckedChanged

    End Sub

 
End Class
