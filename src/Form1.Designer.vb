<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Board1_Rev = New System.Windows.Forms.TextBox
        Me.Board2_Rev = New System.Windows.Forms.TextBox
        Me.Board3_Rev = New System.Windows.Forms.TextBox
        Me.Board4_Rev = New System.Windows.Forms.TextBox
        Me.Board1_Label = New System.Windows.Forms.Label
        Me.Board2_Label = New System.Windows.Forms.Label
        Me.Board3_Label = New System.Windows.Forms.Label
        Me.Board4_Label = New System.Windows.Forms.Label
        Me.Board6_Label = New System.Windows.Forms.Label
        Me.Board5_Label = New System.Windows.Forms.Label
        Me.Board6_Rev = New System.Windows.Forms.TextBox
        Me.Board5_Rev = New System.Windows.Forms.TextBox
        Me.Board6_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Board5_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Board4_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Board3_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Board2_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Board1_Latest_Rev = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Board6_Matched = New System.Windows.Forms.Label
        Me.Board5_Matched = New System.Windows.Forms.Label
        Me.Board4_Matched = New System.Windows.Forms.Label
        Me.Board3_Matched = New System.Windows.Forms.Label
        Me.Board2_Matched = New System.Windows.Forms.Label
        Me.Board1_Matched = New System.Windows.Forms.Label
        Me.FormRevBox = New System.Windows.Forms.TextBox
        Me.SB_Board_Label = New System.Windows.Forms.Label
        Me.SB_Board_Matched = New System.Windows.Forms.Label
        Me.SB_Board_Latest_Rev = New System.Windows.Forms.TextBox
        Me.SB_Board_Rev = New System.Windows.Forms.TextBox
        Me.Device_type_text_box = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Download_Button = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.SBCheckBox = New System.Windows.Forms.CheckBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(505, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(45, 23)
        Me.FileToolStripMenuItem.Text = "File "
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(159, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Northwind Command Module Revision Checker"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(202, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(143, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Board1_Rev
        '
        Me.Board1_Rev.Location = New System.Drawing.Point(202, 181)
        Me.Board1_Rev.Name = "Board1_Rev"
        Me.Board1_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board1_Rev.TabIndex = 5
        '
        'Board2_Rev
        '
        Me.Board2_Rev.Location = New System.Drawing.Point(202, 214)
        Me.Board2_Rev.Name = "Board2_Rev"
        Me.Board2_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board2_Rev.TabIndex = 6
        '
        'Board3_Rev
        '
        Me.Board3_Rev.Location = New System.Drawing.Point(202, 247)
        Me.Board3_Rev.Name = "Board3_Rev"
        Me.Board3_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board3_Rev.TabIndex = 7
        '
        'Board4_Rev
        '
        Me.Board4_Rev.Location = New System.Drawing.Point(202, 280)
        Me.Board4_Rev.Name = "Board4_Rev"
        Me.Board4_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board4_Rev.TabIndex = 8
        '
        'Board1_Label
        '
        Me.Board1_Label.AutoSize = True
        Me.Board1_Label.Location = New System.Drawing.Point(88, 185)
        Me.Board1_Label.Name = "Board1_Label"
        Me.Board1_Label.Size = New System.Drawing.Size(83, 15)
        Me.Board1_Label.TabIndex = 9
        Me.Board1_Label.Text = "User Interface"
        '
        'Board2_Label
        '
        Me.Board2_Label.AutoSize = True
        Me.Board2_Label.Location = New System.Drawing.Point(88, 218)
        Me.Board2_Label.Name = "Board2_Label"
        Me.Board2_Label.Size = New System.Drawing.Size(39, 15)
        Me.Board2_Label.TabIndex = 10
        Me.Board2_Label.Text = "Timer"
        '
        'Board3_Label
        '
        Me.Board3_Label.AutoSize = True
        Me.Board3_Label.Location = New System.Drawing.Point(88, 251)
        Me.Board3_Label.Name = "Board3_Label"
        Me.Board3_Label.Size = New System.Drawing.Size(57, 15)
        Me.Board3_Label.TabIndex = 11
        Me.Board3_Label.Text = "Air Reg 1"
        '
        'Board4_Label
        '
        Me.Board4_Label.AutoSize = True
        Me.Board4_Label.Location = New System.Drawing.Point(88, 284)
        Me.Board4_Label.Name = "Board4_Label"
        Me.Board4_Label.Size = New System.Drawing.Size(57, 15)
        Me.Board4_Label.TabIndex = 12
        Me.Board4_Label.Text = "Air Reg 2"
        '
        'Board6_Label
        '
        Me.Board6_Label.AutoSize = True
        Me.Board6_Label.Location = New System.Drawing.Point(88, 350)
        Me.Board6_Label.Name = "Board6_Label"
        Me.Board6_Label.Size = New System.Drawing.Size(67, 15)
        Me.Board6_Label.TabIndex = 16
        Me.Board6_Label.Text = "Clutch Reg"
        '
        'Board5_Label
        '
        Me.Board5_Label.AutoSize = True
        Me.Board5_Label.Location = New System.Drawing.Point(88, 317)
        Me.Board5_Label.Name = "Board5_Label"
        Me.Board5_Label.Size = New System.Drawing.Size(57, 15)
        Me.Board5_Label.TabIndex = 15
        Me.Board5_Label.Text = "Air Reg 3"
        '
        'Board6_Rev
        '
        Me.Board6_Rev.Location = New System.Drawing.Point(202, 346)
        Me.Board6_Rev.Name = "Board6_Rev"
        Me.Board6_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board6_Rev.TabIndex = 14
        '
        'Board5_Rev
        '
        Me.Board5_Rev.Location = New System.Drawing.Point(202, 313)
        Me.Board5_Rev.Name = "Board5_Rev"
        Me.Board5_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board5_Rev.TabIndex = 13
        '
        'Board6_Latest_Rev
        '
        Me.Board6_Latest_Rev.Location = New System.Drawing.Point(276, 346)
        Me.Board6_Latest_Rev.Name = "Board6_Latest_Rev"
        Me.Board6_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board6_Latest_Rev.TabIndex = 22
        '
        'Board5_Latest_Rev
        '
        Me.Board5_Latest_Rev.Location = New System.Drawing.Point(276, 313)
        Me.Board5_Latest_Rev.Name = "Board5_Latest_Rev"
        Me.Board5_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board5_Latest_Rev.TabIndex = 21
        '
        'Board4_Latest_Rev
        '
        Me.Board4_Latest_Rev.Location = New System.Drawing.Point(276, 280)
        Me.Board4_Latest_Rev.Name = "Board4_Latest_Rev"
        Me.Board4_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board4_Latest_Rev.TabIndex = 20
        '
        'Board3_Latest_Rev
        '
        Me.Board3_Latest_Rev.Location = New System.Drawing.Point(276, 247)
        Me.Board3_Latest_Rev.Name = "Board3_Latest_Rev"
        Me.Board3_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board3_Latest_Rev.TabIndex = 19
        '
        'Board2_Latest_Rev
        '
        Me.Board2_Latest_Rev.Location = New System.Drawing.Point(276, 214)
        Me.Board2_Latest_Rev.Name = "Board2_Latest_Rev"
        Me.Board2_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board2_Latest_Rev.TabIndex = 18
        '
        'Board1_Latest_Rev
        '
        Me.Board1_Latest_Rev.Location = New System.Drawing.Point(276, 181)
        Me.Board1_Latest_Rev.Name = "Board1_Latest_Rev"
        Me.Board1_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.Board1_Latest_Rev.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(279, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 15)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Latest Rev"
        '
        'Board6_Matched
        '
        Me.Board6_Matched.AutoSize = True
        Me.Board6_Matched.Location = New System.Drawing.Point(365, 349)
        Me.Board6_Matched.Name = "Board6_Matched"
        Me.Board6_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board6_Matched.TabIndex = 29
        Me.Board6_Matched.Text = "OK"
        '
        'Board5_Matched
        '
        Me.Board5_Matched.AutoSize = True
        Me.Board5_Matched.Location = New System.Drawing.Point(365, 316)
        Me.Board5_Matched.Name = "Board5_Matched"
        Me.Board5_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board5_Matched.TabIndex = 28
        Me.Board5_Matched.Text = "OK"
        '
        'Board4_Matched
        '
        Me.Board4_Matched.AutoSize = True
        Me.Board4_Matched.Location = New System.Drawing.Point(365, 283)
        Me.Board4_Matched.Name = "Board4_Matched"
        Me.Board4_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board4_Matched.TabIndex = 27
        Me.Board4_Matched.Text = "OK"
        '
        'Board3_Matched
        '
        Me.Board3_Matched.AutoSize = True
        Me.Board3_Matched.Location = New System.Drawing.Point(365, 250)
        Me.Board3_Matched.Name = "Board3_Matched"
        Me.Board3_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board3_Matched.TabIndex = 26
        Me.Board3_Matched.Text = "OK"
        '
        'Board2_Matched
        '
        Me.Board2_Matched.AutoSize = True
        Me.Board2_Matched.Location = New System.Drawing.Point(365, 217)
        Me.Board2_Matched.Name = "Board2_Matched"
        Me.Board2_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board2_Matched.TabIndex = 25
        Me.Board2_Matched.Text = "OK"
        '
        'Board1_Matched
        '
        Me.Board1_Matched.AutoSize = True
        Me.Board1_Matched.Location = New System.Drawing.Point(365, 184)
        Me.Board1_Matched.Name = "Board1_Matched"
        Me.Board1_Matched.Size = New System.Drawing.Size(24, 15)
        Me.Board1_Matched.TabIndex = 24
        Me.Board1_Matched.Text = "OK"
        '
        'FormRevBox
        '
        Me.FormRevBox.Location = New System.Drawing.Point(395, 95)
        Me.FormRevBox.Name = "FormRevBox"
        Me.FormRevBox.Size = New System.Drawing.Size(46, 20)
        Me.FormRevBox.TabIndex = 30
        Me.FormRevBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SB_Board_Label
        '
        Me.SB_Board_Label.AutoSize = True
        Me.SB_Board_Label.Location = New System.Drawing.Point(88, 380)
        Me.SB_Board_Label.Name = "SB_Board_Label"
        Me.SB_Board_Label.Size = New System.Drawing.Size(64, 15)
        Me.SB_Board_Label.TabIndex = 31
        Me.SB_Board_Label.Text = "Safety Box"
        '
        'SB_Board_Matched
        '
        Me.SB_Board_Matched.AutoSize = True
        Me.SB_Board_Matched.Location = New System.Drawing.Point(365, 380)
        Me.SB_Board_Matched.Name = "SB_Board_Matched"
        Me.SB_Board_Matched.Size = New System.Drawing.Size(24, 15)
        Me.SB_Board_Matched.TabIndex = 34
        Me.SB_Board_Matched.Text = "OK"
        '
        'SB_Board_Latest_Rev
        '
        Me.SB_Board_Latest_Rev.Location = New System.Drawing.Point(276, 377)
        Me.SB_Board_Latest_Rev.Name = "SB_Board_Latest_Rev"
        Me.SB_Board_Latest_Rev.Size = New System.Drawing.Size(69, 20)
        Me.SB_Board_Latest_Rev.TabIndex = 33
        '
        'SB_Board_Rev
        '
        Me.SB_Board_Rev.Location = New System.Drawing.Point(202, 377)
        Me.SB_Board_Rev.Name = "SB_Board_Rev"
        Me.SB_Board_Rev.Size = New System.Drawing.Size(69, 20)
        Me.SB_Board_Rev.TabIndex = 32
        '
        'Device_type_text_box
        '
        Me.Device_type_text_box.Location = New System.Drawing.Point(27, 59)
        Me.Device_type_text_box.Name = "Device_type_text_box"
        Me.Device_type_text_box.Size = New System.Drawing.Size(139, 20)
        Me.Device_type_text_box.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "CM Type"
        '
        'Download_Button
        '
        Me.Download_Button.Location = New System.Drawing.Point(162, 431)
        Me.Download_Button.Name = "Download_Button"
        Me.Download_Button.Size = New System.Drawing.Size(168, 28)
        Me.Download_Button.TabIndex = 37
        Me.Download_Button.Text = "Update Rev Checker"
        Me.Download_Button.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Safety Box"
        '
        'SBCheckBox
        '
        Me.SBCheckBox.AutoSize = True
        Me.SBCheckBox.Location = New System.Drawing.Point(98, 97)
        Me.SBCheckBox.Name = "SBCheckBox"
        Me.SBCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.SBCheckBox.TabIndex = 39
        Me.SBCheckBox.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 471)
        Me.Controls.Add(Me.SBCheckBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Download_Button)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Device_type_text_box)
        Me.Controls.Add(Me.SB_Board_Matched)
        Me.Controls.Add(Me.SB_Board_Latest_Rev)
        Me.Controls.Add(Me.SB_Board_Rev)
        Me.Controls.Add(Me.SB_Board_Label)
        Me.Controls.Add(Me.FormRevBox)
        Me.Controls.Add(Me.Board6_Matched)
        Me.Controls.Add(Me.Board5_Matched)
        Me.Controls.Add(Me.Board4_Matched)
        Me.Controls.Add(Me.Board3_Matched)
        Me.Controls.Add(Me.Board2_Matched)
        Me.Controls.Add(Me.Board1_Matched)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Board6_Latest_Rev)
        Me.Controls.Add(Me.Board5_Latest_Rev)
        Me.Controls.Add(Me.Board4_Latest_Rev)
        Me.Controls.Add(Me.Board3_Latest_Rev)
        Me.Controls.Add(Me.Board2_Latest_Rev)
        Me.Controls.Add(Me.Board1_Latest_Rev)
        Me.Controls.Add(Me.Board6_Label)
        Me.Controls.Add(Me.Board5_Label)
        Me.Controls.Add(Me.Board6_Rev)
        Me.Controls.Add(Me.Board5_Rev)
        Me.Controls.Add(Me.Board4_Label)
        Me.Controls.Add(Me.Board3_Label)
        Me.Controls.Add(Me.Board2_Label)
        Me.Controls.Add(Me.Board1_Label)
        Me.Controls.Add(Me.Board4_Rev)
        Me.Controls.Add(Me.Board3_Rev)
        Me.Controls.Add(Me.Board2_Rev)
        Me.Controls.Add(Me.Board1_Rev)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Command Module Revision Checker"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Board1_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board2_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board3_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board4_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board1_Label As System.Windows.Forms.Label
    Friend WithEvents Board2_Label As System.Windows.Forms.Label
    Friend WithEvents Board3_Label As System.Windows.Forms.Label
    Friend WithEvents Board4_Label As System.Windows.Forms.Label
    Friend WithEvents Board6_Label As System.Windows.Forms.Label
    Friend WithEvents Board5_Label As System.Windows.Forms.Label
    Friend WithEvents Board6_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board5_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board6_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board5_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board4_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board3_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board2_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Board1_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Board6_Matched As System.Windows.Forms.Label
    Friend WithEvents Board5_Matched As System.Windows.Forms.Label
    Friend WithEvents Board4_Matched As System.Windows.Forms.Label
    Friend WithEvents Board3_Matched As System.Windows.Forms.Label
    Friend WithEvents Board2_Matched As System.Windows.Forms.Label
    Friend WithEvents Board1_Matched As System.Windows.Forms.Label
    Friend WithEvents FormRevBox As System.Windows.Forms.TextBox
    Friend WithEvents SB_Board_Label As System.Windows.Forms.Label
    Friend WithEvents SB_Board_Matched As System.Windows.Forms.Label
    Friend WithEvents SB_Board_Latest_Rev As System.Windows.Forms.TextBox
    Friend WithEvents SB_Board_Rev As System.Windows.Forms.TextBox
    Friend WithEvents Device_type_text_box As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Download_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SBCheckBox As System.Windows.Forms.CheckBox

End Class
