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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_CodeWithLang = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_Number_D = New System.Windows.Forms.TextBox()
        Me.TextBox_Number_E = New System.Windows.Forms.TextBox()
        Me.TextBox_Data = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox_Output_Path = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ListBox_ConvertP11toP12_Pes2012 = New System.Windows.Forms.ListBox()
        Me.ListBox_ConvertP11toP12_Pes2011 = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox_Conv_Outputfolder = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox_Conv_Inputfolder = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_Conv_To = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Conv_From = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_J = New System.Windows.Forms.RadioButton()
        Me.RadioButton_S = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Q = New System.Windows.Forms.RadioButton()
        Me.RadioButton_M = New System.Windows.Forms.RadioButton()
        Me.RadioButton_I = New System.Windows.Forms.RadioButton()
        Me.RadioButton_F = New System.Windows.Forms.RadioButton()
        Me.RadioButton_H = New System.Windows.Forms.RadioButton()
        Me.RadioButton_G = New System.Windows.Forms.RadioButton()
        Me.RadioButton_E = New System.Windows.Forms.RadioButton()
        Me.RadioButton_B = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox_Data = New System.Windows.Forms.ListBox()
        Me.ListBox_Codes_D = New System.Windows.Forms.ListBox()
        Me.ListBox_Codes_E = New System.Windows.Forms.ListBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Lang_Code = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(730, 259)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(722, 233)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Map Detailes"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.TextBox_CodeWithLang)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.TextBox_Number_D)
        Me.GroupBox10.Controls.Add(Me.TextBox_Number_E)
        Me.GroupBox10.Controls.Add(Me.TextBox_Data)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(382, 221)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Detailes"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 179)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Konami Code With Lang Code"
        '
        'TextBox_CodeWithLang
        '
        Me.TextBox_CodeWithLang.Location = New System.Drawing.Point(4, 195)
        Me.TextBox_CodeWithLang.Name = "TextBox_CodeWithLang"
        Me.TextBox_CodeWithLang.ReadOnly = True
        Me.TextBox_CodeWithLang.Size = New System.Drawing.Size(174, 20)
        Me.TextBox_CodeWithLang.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Data"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "(Unknow) Commentary File Number"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "English Commentary File Number"
        '
        'TextBox_Number_D
        '
        Me.TextBox_Number_D.Location = New System.Drawing.Point(4, 154)
        Me.TextBox_Number_D.Name = "TextBox_Number_D"
        Me.TextBox_Number_D.ReadOnly = True
        Me.TextBox_Number_D.Size = New System.Drawing.Size(174, 20)
        Me.TextBox_Number_D.TabIndex = 5
        '
        'TextBox_Number_E
        '
        Me.TextBox_Number_E.Location = New System.Drawing.Point(4, 113)
        Me.TextBox_Number_E.Name = "TextBox_Number_E"
        Me.TextBox_Number_E.ReadOnly = True
        Me.TextBox_Number_E.Size = New System.Drawing.Size(174, 20)
        Me.TextBox_Number_E.TabIndex = 4
        '
        'TextBox_Data
        '
        Me.TextBox_Data.Location = New System.Drawing.Point(4, 32)
        Me.TextBox_Data.Multiline = True
        Me.TextBox_Data.Name = "TextBox_Data"
        Me.TextBox_Data.ReadOnly = True
        Me.TextBox_Data.Size = New System.Drawing.Size(260, 58)
        Me.TextBox_Data.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(722, 233)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Import Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(405, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Rename It "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Location = New System.Drawing.Point(405, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(283, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "And Program Will Copy File To (Output Path) And "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Location = New System.Drawing.Point(404, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(302, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "You Can Import Files by (Double Click) On Codes List "
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox1)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(398, 221)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Import Settings"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox_Output_Path)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 64)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output Path"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(2, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Browse..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox_Output_Path
        '
        Me.TextBox_Output_Path.Location = New System.Drawing.Point(83, 22)
        Me.TextBox_Output_Path.Name = "TextBox_Output_Path"
        Me.TextBox_Output_Path.ReadOnly = True
        Me.TextBox_Output_Path.Size = New System.Drawing.Size(282, 20)
        Me.TextBox_Output_Path.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Controls.Add(Me.RadioButton2)
        Me.GroupBox9.Controls.Add(Me.RadioButton1)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(321, 85)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Rename Type"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(114, 43)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox1.TabIndex = 25
        Me.CheckBox1.Text = "Put Lang Code First  (Ex: (E_),..etc)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton2.TabIndex = 24
        Me.RadioButton2.Text = "by Konami Code"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(180, 17)
        Me.RadioButton1.TabIndex = 23
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "by FileNumber (Ex: Unnamed_x)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ProgressBar2)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.ListBox_ConvertP11toP12_Pes2012)
        Me.TabPage3.Controls.Add(Me.ListBox_ConvertP11toP12_Pes2011)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.ComboBox_Conv_To)
        Me.TabPage3.Controls.Add(Me.ComboBox_Conv_From)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(722, 233)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Convert Pes2011 COM To 2012 COM"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(557, 215)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(164, 18)
        Me.ProgressBar2.TabIndex = 43
        Me.ProgressBar2.Value = 1
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(329, 189)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 42
        Me.Button8.Text = "Convert"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ListBox_ConvertP11toP12_Pes2012
        '
        Me.ListBox_ConvertP11toP12_Pes2012.FormattingEnabled = True
        Me.ListBox_ConvertP11toP12_Pes2012.Location = New System.Drawing.Point(598, 189)
        Me.ListBox_ConvertP11toP12_Pes2012.Name = "ListBox_ConvertP11toP12_Pes2012"
        Me.ListBox_ConvertP11toP12_Pes2012.Size = New System.Drawing.Size(120, 17)
        Me.ListBox_ConvertP11toP12_Pes2012.TabIndex = 11
        Me.ListBox_ConvertP11toP12_Pes2012.Visible = False
        '
        'ListBox_ConvertP11toP12_Pes2011
        '
        Me.ListBox_ConvertP11toP12_Pes2011.FormattingEnabled = True
        Me.ListBox_ConvertP11toP12_Pes2011.Location = New System.Drawing.Point(472, 189)
        Me.ListBox_ConvertP11toP12_Pes2011.Name = "ListBox_ConvertP11toP12_Pes2011"
        Me.ListBox_ConvertP11toP12_Pes2011.Size = New System.Drawing.Size(120, 17)
        Me.ListBox_ConvertP11toP12_Pes2011.TabIndex = 10
        Me.ListBox_ConvertP11toP12_Pes2011.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(194, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "PES2012 Commentary"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "PES2011 Commentary"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(612, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 44)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Click Here To Know More"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.TextBox_Conv_Outputfolder)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 76)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(386, 64)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Output Folder"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(2, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Browse..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox_Conv_Outputfolder
        '
        Me.TextBox_Conv_Outputfolder.Location = New System.Drawing.Point(83, 22)
        Me.TextBox_Conv_Outputfolder.Name = "TextBox_Conv_Outputfolder"
        Me.TextBox_Conv_Outputfolder.ReadOnly = True
        Me.TextBox_Conv_Outputfolder.Size = New System.Drawing.Size(282, 20)
        Me.TextBox_Conv_Outputfolder.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.TextBox_Conv_Inputfolder)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 64)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input Folder (Includes PES2011 Commentary Adx Files)"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(2, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Browse..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox_Conv_Inputfolder
        '
        Me.TextBox_Conv_Inputfolder.Location = New System.Drawing.Point(83, 22)
        Me.TextBox_Conv_Inputfolder.Name = "TextBox_Conv_Inputfolder"
        Me.TextBox_Conv_Inputfolder.ReadOnly = True
        Me.TextBox_Conv_Inputfolder.Size = New System.Drawing.Size(282, 20)
        Me.TextBox_Conv_Inputfolder.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(329, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Generate"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(169, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "To"
        '
        'ComboBox_Conv_To
        '
        Me.ComboBox_Conv_To.FormattingEnabled = True
        Me.ComboBox_Conv_To.Items.AddRange(New Object() {"Brazilian (dt00_b)", "English (dt00_e)", "French (dt00_f)", "Germany (dt00_g)", "Greec (dt00_h)", "Italian (dt00_i)", "Mexican (dt00_m)", "Portugal (dt00_q)", "Spanish (dt00_s)"})
        Me.ComboBox_Conv_To.Location = New System.Drawing.Point(193, 162)
        Me.ComboBox_Conv_To.Name = "ComboBox_Conv_To"
        Me.ComboBox_Conv_To.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Conv_To.TabIndex = 2
        '
        'ComboBox_Conv_From
        '
        Me.ComboBox_Conv_From.FormattingEnabled = True
        Me.ComboBox_Conv_From.Items.AddRange(New Object() {"Brazilian (dt00_b)", "English (dt00_e)", "French (dt00_f)", "Germany (dt00_g)", "Greec (dt00_h)", "Italian (dt00_i)", "Mexican (dt00_m)", "Portugal (dt00_q)", "Spanish (dt00_s)"})
        Me.ComboBox_Conv_From.Location = New System.Drawing.Point(40, 162)
        Me.ComboBox_Conv_From.Name = "ComboBox_Conv_From"
        Me.ComboBox_Conv_From.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Conv_From.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "From"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton_J)
        Me.GroupBox6.Controls.Add(Me.RadioButton_S)
        Me.GroupBox6.Controls.Add(Me.RadioButton_Q)
        Me.GroupBox6.Controls.Add(Me.RadioButton_M)
        Me.GroupBox6.Controls.Add(Me.RadioButton_I)
        Me.GroupBox6.Controls.Add(Me.RadioButton_F)
        Me.GroupBox6.Controls.Add(Me.RadioButton_H)
        Me.GroupBox6.Controls.Add(Me.RadioButton_G)
        Me.GroupBox6.Controls.Add(Me.RadioButton_E)
        Me.GroupBox6.Controls.Add(Me.RadioButton_B)
        Me.GroupBox6.Location = New System.Drawing.Point(606, 277)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(132, 282)
        Me.GroupBox6.TabIndex = 33
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Map Language"
        '
        'RadioButton_J
        '
        Me.RadioButton_J.AutoSize = True
        Me.RadioButton_J.Enabled = False
        Me.RadioButton_J.Location = New System.Drawing.Point(6, 175)
        Me.RadioButton_J.Name = "RadioButton_J"
        Me.RadioButton_J.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton_J.TabIndex = 26
        Me.RadioButton_J.Text = "Japanese (dt00_j)"
        Me.RadioButton_J.UseVisualStyleBackColor = True
        '
        'RadioButton_S
        '
        Me.RadioButton_S.AutoSize = True
        Me.RadioButton_S.Location = New System.Drawing.Point(6, 253)
        Me.RadioButton_S.Name = "RadioButton_S"
        Me.RadioButton_S.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton_S.TabIndex = 25
        Me.RadioButton_S.Text = "Spanish (dt00_s)"
        Me.RadioButton_S.UseVisualStyleBackColor = True
        '
        'RadioButton_Q
        '
        Me.RadioButton_Q.AutoSize = True
        Me.RadioButton_Q.Location = New System.Drawing.Point(6, 227)
        Me.RadioButton_Q.Name = "RadioButton_Q"
        Me.RadioButton_Q.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton_Q.TabIndex = 24
        Me.RadioButton_Q.Text = "Portugal (dt00_q)"
        Me.RadioButton_Q.UseVisualStyleBackColor = True
        '
        'RadioButton_M
        '
        Me.RadioButton_M.AutoSize = True
        Me.RadioButton_M.Location = New System.Drawing.Point(6, 201)
        Me.RadioButton_M.Name = "RadioButton_M"
        Me.RadioButton_M.Size = New System.Drawing.Size(111, 17)
        Me.RadioButton_M.TabIndex = 23
        Me.RadioButton_M.Text = "Mexican (dt00_m)"
        Me.RadioButton_M.UseVisualStyleBackColor = True
        '
        'RadioButton_I
        '
        Me.RadioButton_I.AutoSize = True
        Me.RadioButton_I.Location = New System.Drawing.Point(6, 149)
        Me.RadioButton_I.Name = "RadioButton_I"
        Me.RadioButton_I.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton_I.TabIndex = 22
        Me.RadioButton_I.Text = "Italian (dt00_i)"
        Me.RadioButton_I.UseVisualStyleBackColor = True
        '
        'RadioButton_F
        '
        Me.RadioButton_F.AutoSize = True
        Me.RadioButton_F.Location = New System.Drawing.Point(6, 71)
        Me.RadioButton_F.Name = "RadioButton_F"
        Me.RadioButton_F.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton_F.TabIndex = 21
        Me.RadioButton_F.Text = "French (dt00_f)"
        Me.RadioButton_F.UseVisualStyleBackColor = True
        '
        'RadioButton_H
        '
        Me.RadioButton_H.AutoSize = True
        Me.RadioButton_H.Location = New System.Drawing.Point(6, 123)
        Me.RadioButton_H.Name = "RadioButton_H"
        Me.RadioButton_H.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton_H.TabIndex = 20
        Me.RadioButton_H.Text = "Greek (dt00_h)"
        Me.RadioButton_H.UseVisualStyleBackColor = True
        '
        'RadioButton_G
        '
        Me.RadioButton_G.AutoSize = True
        Me.RadioButton_G.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton_G.Name = "RadioButton_G"
        Me.RadioButton_G.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton_G.TabIndex = 19
        Me.RadioButton_G.Text = "Germany (dt00_g)"
        Me.RadioButton_G.UseVisualStyleBackColor = True
        '
        'RadioButton_E
        '
        Me.RadioButton_E.AutoSize = True
        Me.RadioButton_E.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton_E.Location = New System.Drawing.Point(6, 45)
        Me.RadioButton_E.Name = "RadioButton_E"
        Me.RadioButton_E.Size = New System.Drawing.Size(117, 17)
        Me.RadioButton_E.TabIndex = 18
        Me.RadioButton_E.Text = "English (dt00_e)"
        Me.RadioButton_E.UseVisualStyleBackColor = True
        '
        'RadioButton_B
        '
        Me.RadioButton_B.AutoSize = True
        Me.RadioButton_B.Checked = True
        Me.RadioButton_B.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton_B.Name = "RadioButton_B"
        Me.RadioButton_B.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton_B.TabIndex = 17
        Me.RadioButton_B.TabStop = True
        Me.RadioButton_B.Text = "Brazilian (dt00_b)"
        Me.RadioButton_B.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(610, 574)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Set Lang"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Adx Files|*.adx|All File|*.*"
        '
        'ListBox_Data
        '
        Me.ListBox_Data.Enabled = False
        Me.ListBox_Data.FormattingEnabled = True
        Me.ListBox_Data.Location = New System.Drawing.Point(12, 277)
        Me.ListBox_Data.Name = "ListBox_Data"
        Me.ListBox_Data.Size = New System.Drawing.Size(210, 420)
        Me.ListBox_Data.TabIndex = 34
        '
        'ListBox_Codes_D
        '
        Me.ListBox_Codes_D.FormattingEnabled = True
        Me.ListBox_Codes_D.Location = New System.Drawing.Point(423, 277)
        Me.ListBox_Codes_D.Name = "ListBox_Codes_D"
        Me.ListBox_Codes_D.Size = New System.Drawing.Size(166, 420)
        Me.ListBox_Codes_D.TabIndex = 36
        '
        'ListBox_Codes_E
        '
        Me.ListBox_Codes_E.Enabled = False
        Me.ListBox_Codes_E.FormattingEnabled = True
        Me.ListBox_Codes_E.Location = New System.Drawing.Point(251, 277)
        Me.ListBox_Codes_E.Name = "ListBox_Codes_E"
        Me.ListBox_Codes_E.Size = New System.Drawing.Size(166, 420)
        Me.ListBox_Codes_E.TabIndex = 35
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Location = New System.Drawing.Point(596, 634)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(150, 39)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Credits"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Programed by TorlaVio"
        '
        'TextBox_Lang_Code
        '
        Me.TextBox_Lang_Code.Location = New System.Drawing.Point(701, 608)
        Me.TextBox_Lang_Code.Name = "TextBox_Lang_Code"
        Me.TextBox_Lang_Code.ReadOnly = True
        Me.TextBox_Lang_Code.Size = New System.Drawing.Size(45, 20)
        Me.TextBox_Lang_Code.TabIndex = 38
        Me.TextBox_Lang_Code.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(593, 678)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(164, 18)
        Me.ProgressBar1.TabIndex = 39
        Me.ProgressBar1.Value = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(758, 698)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox_Lang_Code)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.ListBox_Data)
        Me.Controls.Add(Me.ListBox_Codes_D)
        Me.Controls.Add(Me.ListBox_Codes_E)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(774, 736)
        Me.MinimumSize = New System.Drawing.Size(774, 736)
        Me.Name = "Form1"
        Me.Text = "PES2012 All Commentaries Map V2.0 beta by TorlaVio"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_J As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_S As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Q As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_M As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_I As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_F As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_H As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_G As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_E As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_B As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Number_D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Number_E As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Data As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox_Data As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_Codes_D As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_Codes_E As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_CodeWithLang As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Output_Path As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Lang_Code As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_Conv_From As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Conv_To As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Conv_Outputfolder As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Conv_Inputfolder As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox_ConvertP11toP12_Pes2012 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_ConvertP11toP12_Pes2011 As System.Windows.Forms.ListBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
