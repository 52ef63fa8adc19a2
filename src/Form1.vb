''' <summary>
''' Imports single .adx commentary files under names taken from per-language code lists, and
''' batch-copies a folder of numbered .adx files from one list's numbering to another's. Each code
''' list is a cfg text file read line by line into a list box. A code's position in its file gives
''' its file number, so the Nth line maps to Unnamed_N. On load, the Dat_2012 E.cfg codes and the
''' Data.cfg lines fill two list boxes kept aligned by index, and picking a code in the
''' chosen-language list selects the same code in the E list and its data line. The batch job runs
''' in two steps: Button3 loads both lists, then Button8 selects every source entry in turn so that
''' its SelectedIndexChanged handler copies that file, appending failures to CommentaryLog.txt in My
''' Documents.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The writer and the MyFileName and MyNewLine fields are shared by every log write. Each write
    ''' opens the log in append mode, writes one line and closes it, so no handle stays open between
    ''' events.
    ''' </summary>
    Public MyTXTWriter As System.IO.StreamWriter
    Public MyFileName As String
    Public MyNewLine As String
    Public MyText1 As String
    Public MyText2 As String
    Public MyText3 As String

    ''' <summary>
    ''' Every cfg loader reuses this one reader and replaces it on each load. A close therefore only
    ''' affects the reader opened most recently.
    ''' </summary>
    Dim R1 As System.IO.StreamReader
    Dim W1 As System.IO.StreamWriter

    ''' <summary>
    ''' Loads the 2012 code list for the chosen language into ListBox_Codes_D. Later selections
    ''' there use the list's index for Unnamed_ numbering and its text for named copies, so this
    ''' must run before any import.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These radio buttons share one group, so only one of these blocks runs. Each fills the
        ' chosen-language list from its cfg file, whose line order defines the file numbers. It
        ' also stores the prefix used for import naming and TextBox_CodeWithLang.
        If (RadioButton_B.Checked = True) Then
            ' The progress values are set at fixed points rather than measured, so the bar only
            ' shows that loading began and ended.
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\B.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            ' The prefix plus the selected code forms TextBox_CodeWithLang and the prefixed import
            ' name. With "B_" and a code X1, that gives B_X1.
            TextBox_Lang_Code.Text = "B_"
            Label7.Text = "(Brazilian) Commentary File Number"
        End If

        If (RadioButton_E.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\E.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "E_"
            Label7.Text = "(English) Commentary File Number"
        End If

        If (RadioButton_F.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\F.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "F_"
            Label7.Text = "(French) Commentary File Number"
        End If

        If (RadioButton_G.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\G.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "G_"
            Label7.Text = "(Germany) Commentary File Number"
        End If

        If (RadioButton_H.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\H.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "H_"
            Label7.Text = "(Greek) Commentary File Number"
        End If

        If (RadioButton_I.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\I.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70

            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "I_"
            Label7.Text = "(Italian) Commentary File Number"
        End If


        ' This branch sets the prefix but not Label7, so the label keeps the text from the
        ' previous language.
        If (RadioButton_J.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\J.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70


            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "J_"
        End If

        If (RadioButton_M.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\M.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70


            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "M_"
            Label7.Text = "(Mexican) Commentary File Number"
        End If


        If (RadioButton_Q.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\Q.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70


            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "Q_"
            Label7.Text = "(Portugal) Commentary File Number"
        End If

        If (RadioButton_S.Checked = True) Then
            ProgressBar1.Value = 5
            R1 = New System.IO.StreamReader("Resource\Dat_2012\S.cfg")
            ListBox_Codes_D.Items.Clear()
            Do While R1.Peek() > -1
                ProgressBar1.Value = 50
                ListBox_Codes_D.Items.Add(R1.ReadLine())
            Loop
            ProgressBar1.Value = 60
            ProgressBar1.Value = 70


            ProgressBar1.Value = 100
            TextBox_Lang_Code.Text = "S_"
            Label7.Text = "(Spanish) Commentary File Number"
        End If
        ' Only one branch opens a reader, so this closes that reader. It runs after all branches
        ' so the shared field is released once.
        R1.Close()


    End Sub

    ''' <summary>
    ''' Data.cfg and E.cfg are read line for line, so index i in the code list matches index i in
    ''' the data list. For example, the fourth code (index 3) selects the fourth data line and shows
    ''' Unnamed_4.
    ''' </summary>
    Private Sub ListBox_Codes_E_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Codes_E.SelectedIndexChanged

        ' Setting the index selects the matching data line, and ListBox_Data.Text then returns
        ' that line for TextBox_Data.
        ListBox_Data.SelectedIndex = ListBox_Codes_E.SelectedIndex
        ' The +1 turns the zero-based index into the one-based file number. With no selection the
        ' index is -1, which gives Unnamed_0.
        TextBox_Number_E.Text = "Unnamed_" & ListBox_Codes_E.SelectedIndex + 1
        TextBox_Data.Text = ListBox_Data.Text
    End Sub

    ''' <summary>
    ''' Fills ListBox_Data from a file the user picks, replacing the Data.cfg lines loaded at
    ''' startup. This breaks the index alignment with ListBox_Codes_E unless the new file has
    ''' matching lines.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
        Dim filename As String = OpenFileDialog1.FileName
        R1 = New System.IO.StreamReader(filename)
        ListBox_Data.Items.Clear()
        Do While R1.Peek() > -1
            ListBox_Data.Items.Add(R1.ReadLine())
        Loop

    End Sub

    ''' <summary>
    ''' Reads the first byte of a chosen file and shows it in hex in the output path box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
        Dim filename As String = OpenFileDialog1.FileName
        Dim bindata As System.IO.BinaryReader
        bindata = New System.IO.BinaryReader(System.IO.File.Open(filename, IO.FileMode.Open))
        ' The seek to offset 0 makes the first byte the one read, even though a new stream already
        ' starts there.
        bindata.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
        Dim x As Byte = CByte(bindata.Read())
        Dim myChar As Char = x.ToString("X")

        TextBox_Output_Path.Text = myChar

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data.cfg fills ListBox_Data. Its line order must match E.cfg below so that the
        ' index-based lookup in ListBox_Codes_E_SelectedIndexChanged pairs each code with its own
        ' line.
        R1 = New System.IO.StreamReader("Resource\Dat_2012\Data.cfg")
        ListBox_Data.Items.Clear()
        Do While R1.Peek() > -1
            ListBox_Data.Items.Add(R1.ReadLine())
        Loop
        R1.Close()

        ' The E list is always read from the Dat_2012 set, whatever language is chosen later. It
        ' serves as the common list that every language's codes are matched against.
        R1 = New System.IO.StreamReader("Resource\Dat_2012\E.cfg")
        ListBox_Codes_E.Items.Clear()
        Do While R1.Peek() > -1
            ListBox_Codes_E.Items.Add(R1.ReadLine())
        Loop
        R1.Close()

        ' Index 0 is the first item (Brazilian) in both combo boxes.
        ComboBox_Conv_From.SelectedIndex = 0
        ComboBox_Conv_To.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Links a code in the chosen-language list to the same code in the E list. Setting
    ''' ListBox_Codes_E.SelectedIndex raises that list's handler, which in turn updates the data
    ''' line.
    ''' </summary>
    Private Sub ListBox_Codes_D_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Codes_D.SelectedIndexChanged
        ' FindString matches by case-insensitive prefix, so a code that begins another code can
        ' land on the first such item rather than an exact match.
        Dim index As Integer = ListBox_Codes_E.FindString(ListBox_Codes_D.Text)

        ' When the code is absent from the E list, the E selection stays as it was, but the number
        ' and prefixed-code boxes below still update.
        If (index <> ListBox.NoMatches) Then
            ListBox_Codes_E.SelectedIndex = index
        End If
        ' The number comes from this list's own position, not the E list's. The same code can
        ' therefore carry different numbers in different languages.
        TextBox_Number_D.Text = "Unnamed_" & ListBox_Codes_D.SelectedIndex + 1
        TextBox_CodeWithLang.Text = TextBox_Lang_Code.Text & ListBox_Codes_D.Text
    End Sub


    ''' <summary>
    ''' Copies a user-chosen .adx into the output folder under a name built from the selected code.
    ''' Nothing happens when the list is empty, the output path is blank or the file dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub ListBox_Codes_D_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_Codes_D.DoubleClick

        If ListBox_Codes_D.Items.Count = 0 Then
        Else
            Dim txt As String = TextBox_Output_Path.Text
            ' A blank path shows the notice, and the matching check below then skips the copy.
            If txt = "" Then
                MsgBox("You Must Select Output Path From Import Settings Tab", , "Notic")

            End If

            If txt = "" Then

            Else
                ' Clearing FileName first makes a cancelled dialog leave it empty, so the empty
                ' check below catches the cancel instead of reusing the last pick.
                OpenFileDialog1.FileName = ""
                OpenFileDialog1.ShowDialog()
                Dim filename As String = OpenFileDialog1.FileName
                If OpenFileDialog1.FileName = "" Then

                Else
                    ' Numbered mode names the copy by list position. The fifth code (index 4)
                    ' becomes Unnamed_5.adx in the output folder.
                    If RadioButton1.Checked = True Then
                        FileSystem.FileCopy(filename, txt & "\Unnamed_" & ListBox_Codes_D.SelectedIndex + 1 & ".adx")

                    End If


                    ' Named mode uses the code text itself. CheckBox1 adds the language prefix, so
                    ' code X1 with prefix "G_" becomes G_X1.adx, and without it X1.adx.
                    If RadioButton2.Checked = True Then

                        If CheckBox1.Checked = False Then
                            FileSystem.FileCopy(filename, txt & "\" & ListBox_Codes_D.Text & ".adx")
                        End If

                        If CheckBox1.Checked = True Then
                            FileSystem.FileCopy(filename, txt & "\" & TextBox_Lang_Code.Text & ListBox_Codes_D.Text & ".adx")
                        End If

                    End If

                End If

            End If
        End If
    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The dialog object is reused, so on cancel SelectedPath keeps the previous choice (empty
        ' at first), and that value is written back to the box.
        FolderBrowserDialog1.ShowDialog()
        TextBox_Output_Path.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' The prefix checkbox only affects named copies, so it is disabled while numbered naming
        ' is chosen. The check on Checked ignores the event fired when this button is cleared.
        If RadioButton1.Checked = True Then
            CheckBox1.Enabled = False
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Re-enables the prefix option once named copies are chosen again.
        If RadioButton2.Checked = True Then
            CheckBox1.Enabled = True
        End If
    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub


    ''' <summary>
    ''' Prepares a batch copy by loading the source code list from Dat_2011 and the target list from
    ''' Dat_2012 for the chosen languages, then enables Button8 to run it.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TextBox_Conv_Inputfolder.Text = "" Then
            MsgBox("You Must Select Input Folder Wich Include Pes2011 Commentary Adx Files", , "Notic")
        End If

        ' Each missing folder gets its own notice, so with both empty two messages appear before
        ' the combined check below stops the load.
        If TextBox_Conv_Outputfolder.Text = "" Then
            MsgBox("You Must Select Output Folder Wich You Want To Save New Pes2012 Commentary Adx Files", , "Notic")
        End If

        If TextBox_Conv_Inputfolder.Text = "" Or TextBox_Conv_Outputfolder.Text = "" Then

        Else

            ' Indices follow the combo item order B, E, F, G, H, I, M, Q, S, so adding or
            ' reordering items means updating these branches to match.
            If (ComboBox_Conv_From.SelectedIndex = 0) Then


                R1 = New System.IO.StreamReader("Resource\Dat_2011\B.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 1) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\E.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 2) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\F.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 3) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\G.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 4) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\H.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 5) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\I.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 6) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\M.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 7) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\Q.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_From.SelectedIndex = 8) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2011\S.cfg")
                ListBox_ConvertP11toP12_Pes2011.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2011.Items.Add(R1.ReadLine())
                Loop
            End If
            ' One reader is opened for the source list, and it must be closed before R1 is
            ' reassigned for the target list.
            R1.Close()

            If (ComboBox_Conv_To.SelectedIndex = 0) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\B.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If

            If (ComboBox_Conv_To.SelectedIndex = 1) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\E.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If

            If (ComboBox_Conv_To.SelectedIndex = 2) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\F.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If

            If (ComboBox_Conv_To.SelectedIndex = 3) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\G.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_To.SelectedIndex = 4) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\H.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_To.SelectedIndex = 5) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\I.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_To.SelectedIndex = 6) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\M.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If


            If (ComboBox_Conv_To.SelectedIndex = 7) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\Q.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If

            If (ComboBox_Conv_To.SelectedIndex = 8) Then

                R1 = New System.IO.StreamReader("Resource\Dat_2012\S.cfg")
                ListBox_ConvertP11toP12_Pes2012.Items.Clear()
                Do While R1.Peek() > -1
                    ListBox_ConvertP11toP12_Pes2012.Items.Add(R1.ReadLine())
                Loop
            End If
            ' The +1 naming in the copy handler relies on each list's indices matching its cfg
            ' lines, so both lists are fully reloaded here before copying is allowed.
            R1.Close()

            ' Button8 stays disabled until both lists are loaded. Copying reads their indices, so
            ' running it earlier would use stale or empty lists.
            Button8.Enabled = True

            ProgressBar2.Value = 0
            ProgressBar2.Value = 50

            ProgressBar2.Value = 100
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dialog1.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' A new dialog is created on each click, so cancelling returns an empty SelectedPath and
        ' the existing folder text is left untouched.
        Dim fbd As New FolderBrowserDialog
        fbd.ShowDialog()

        If fbd.SelectedPath = "" Then


        Else

            TextBox_Conv_Inputfolder.Text = fbd.SelectedPath


        End If


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Works the same way as the input folder picker, so a cancel keeps the current output
        ' folder.
        Dim fbd As New FolderBrowserDialog
        fbd.ShowDialog()

        If fbd.SelectedPath = "" Then


        Else

            TextBox_Conv_Outputfolder.Text = fbd.SelectedPath


        End If
    End Sub

    Private Sub ComboBox_Conv_To_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Conv_To.SelectedIndexChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' Handles one source entry: it finds the same code in the target list and copies the source's
    ''' numbered file to the target's number. If source index 9 matches target index 14,
    ''' Unnamed_10.adx is copied to Unnamed_15.adx.
    ''' </summary>
    Private Sub ListBox_ConvertP11toP12_Pes2011_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_ConvertP11toP12_Pes2011.SelectedIndexChanged
        ' FindString is a case-insensitive prefix match. It returns the first item that starts
        ' with this text, or ListBox.NoMatches when none does.
        Dim index As Integer = ListBox_ConvertP11toP12_Pes2012.FindString(ListBox_ConvertP11toP12_Pes2011.Text)
        Dim Pes2011folder As String = TextBox_Conv_Inputfolder.Text
        Dim Pes2012folder As String = TextBox_Conv_Outputfolder.Text

        If (index <> ListBox.NoMatches) Then
            ' Setting the target selection is how the target number is obtained. The file name
            ' below reads it back from SelectedIndex.
            ListBox_ConvertP11toP12_Pes2012.SelectedIndex = index
            Dim Pes2011commentary As String = "Unnamed_" & ListBox_ConvertP11toP12_Pes2011.SelectedIndex + 1 & ".adx"
            Dim Pes2012commentary As String = "Unnamed_" & ListBox_ConvertP11toP12_Pes2012.SelectedIndex + 1 & ".adx"
            ' Only the source file's presence is checked. The output name depends only on the
            ' target index, so two source codes that match the same target both write the same
            ' file.
            Dim DoesFileExist As Boolean = System.IO.File.Exists(Pes2011folder & "\" & Pes2011commentary)

            If (DoesFileExist) Then
                FileSystem.FileCopy(Pes2011folder & "\" & Pes2011commentary, Pes2012folder & "\" & Pes2012commentary)

            End If
            If Not (DoesFileExist) Then
                ' A missing source file is appended to the log with its source number rather than
                ' stopping the batch, so later entries still get copied.
                MyFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\CommentaryLog.txt"
                MyTXTWriter = My.Computer.FileSystem.OpenTextFileWriter(MyFileName, True)
                MyNewLine = "Unnamed_" & ListBox_ConvertP11toP12_Pes2011.SelectedIndex + 1 & " Didn`t Found In Input Folder"
                MyTXTWriter.WriteLine(MyNewLine)
                MyTXTWriter.Close()
            End If
        End If

        If (index = ListBox.NoMatches) Then


            ' Codes absent from the target list are logged by source number and nothing is copied
            ' for them.
            MyFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\CommentaryLog.txt"
            MyTXTWriter = My.Computer.FileSystem.OpenTextFileWriter(MyFileName, True)
            MyNewLine = "Unnamed_" & ListBox_ConvertP11toP12_Pes2011.SelectedIndex + 1 & " Didn`t Found In PES 2012"
            MyTXTWriter.WriteLine(MyNewLine)
            MyTXTWriter.Close()
        End If

    End Sub

    Private Sub TextBox_Convert_Log_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs the batch copy by writing a header line to the log, then selecting each source entry in
    ''' order. The conversion happens in the source list's SelectedIndexChanged handler, once per
    ''' selection.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MyFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\CommentaryLog.txt"
        MyTXTWriter = My.Computer.FileSystem.OpenTextFileWriter(MyFileName, True)
        ' The header line records both language names and the current time. The parts are not
        ' zero-padded, so 9:05:03 is written as 9:5:3.
        MyNewLine = "From PES2011 " & ComboBox_Conv_From.Text & " To PES2012 " & ComboBox_Conv_To.Text & " " & Today.Year & "-" & Today.Month & "-" & Today.Day & "--" & Now.Hour & ":" & Now.Minute & ":" & Now.Second
        MyTXTWriter.WriteLine(MyNewLine)
        MyTXTWriter.Close()
        Dim i As Integer
        Dim j As Integer
        ' Indices 0 to Count-1 cover every entry. With 120 entries, j is 119, and the bar's
        ' maximum of 119 makes its value equal the index being processed.
        j = ListBox_ConvertP11toP12_Pes2011.Items.Count - 1
        ProgressBar2.Maximum = j
        For i = 0 To j
            ProgressBar2.Value = i
            ' Each new index raises the copy handler synchronously, so every file is copied or
            ' logged before the loop moves on.
            ListBox_ConvertP11toP12_Pes2011.SelectedIndex = i
        Next

        ' Disabling the button forces a reload through Button3 before the next run. The reload
        ' clears the selection, so re-selecting index 0 raises the handler again.
        Button8.Enabled = False

        ' The dialog is modal, so it appears only after every entry has been processed.
        Dialog2.ShowDialog()

    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub


    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
