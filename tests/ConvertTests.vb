''' <summary>
''' Drives Form1's conversion tab through Ui, which closes and records any window the buttons raise.
''' Button3 loads the 2011 and 2012 code lists for the chosen languages and must run before Button8
''' is enabled. Button8 copies input files to the output folder under their 2012 numbers and appends
''' a report to CommentaryLog.txt in My Documents. Button6 opens Dialog1.
''' </summary>
Public Class ConvertTests

    <Fact>
    Public Sub GenerateWantsBothFoldersThenLoadsTheFromAndToListsAndEnablesConvert()
        Using form = Ui.Start()
            form.TabControl1.SelectedIndex = 2
            form.TextBox_Conv_Outputfolder.Text = Ui.NewFolder()
            ' From index 2 and To index 3 are French (dt00_f) and Germany (dt00_g), as the log
            ' header in the next test shows.
            form.ComboBox_Conv_From.SelectedIndex = 2
            form.ComboBox_Conv_To.SelectedIndex = 3

            ' Without an input folder, Button3 raises one window titled Notic and leaves both
            ' lists empty and Convert disabled.
            Assert.Equal({"Notic"}, Ui.Answering(form, Sub() form.Button3.PerformClick()))
            Assert.Empty(form.ListBox_ConvertP11toP12_Pes2011.Items)
            Assert.Empty(form.ListBox_ConvertP11toP12_Pes2012.Items)
            Assert.False(form.Button8.Enabled)

            form.TextBox_Conv_Inputfolder.Text = Ui.NewFolder()
            Assert.Empty(Ui.Answering(form, Sub() form.Button3.PerformClick()))
            ' With both folders set, no window appears and each list takes its code file line by
            ' line.
            Assert.Equal(File.ReadAllLines("Resource/Dat_2011/F.cfg"), Ui.Lines(form.ListBox_ConvertP11toP12_Pes2011))
            Assert.Equal(File.ReadAllLines("Resource/Dat_2012/G.cfg"), Ui.Lines(form.ListBox_ConvertP11toP12_Pes2012))
            Assert.True(form.Button8.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertRenumbersTheFilesLogsWhatIsMissingAndSaysItIsFinished()
        Dim input As String = Ui.NewFolder()
        Dim output As String = Ui.NewFolder()
        For Each number In {1, 2, 3, 4, 6}
            File.WriteAllText(Path.Combine(input, "Unnamed_" & number & ".adx"), "2011 #" & number)
        Next
        Dim log As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "CommentaryLog.txt")
        ' The log keeps growing across runs, so the lines already there are counted and skipped
        ' below.
        Dim earlier As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)

        Using form = Ui.Start()
            form.TabControl1.SelectedIndex = 2
            form.TextBox_Conv_Inputfolder.Text = input
            form.TextBox_Conv_Outputfolder.Text = output
            form.ComboBox_Conv_From.SelectedIndex = 2
            form.ComboBox_Conv_To.SelectedIndex = 3
            form.Button3.PerformClick()

            Assert.Equal({"Convert"}, Ui.Answering(form, Sub() form.Button8.PerformClick()))
            Assert.False(form.Button8.Enabled)
        End Using

        ' French 2011: foul whistle offside goal corner save; Germany 2012: offside crowd goal corner foul save.
        Dim copied = Directory.GetFiles(output).OrderBy(Function(name) name).Select(Function(name) Path.GetFileName(name) & "=" & File.ReadAllText(name))
        ' Each 2011 file moves to the 2012 number of its code: offside #3 becomes Unnamed_1, goal
        ' #4 Unnamed_3, foul #1 Unnamed_5, save #6 stays Unnamed_6; crowd, new in 2012, gets no
        ' file.
        Assert.Equal({"Unnamed_1.adx=2011 #3", "Unnamed_3.adx=2011 #4", "Unnamed_5.adx=2011 #1", "Unnamed_6.adx=2011 #6"}, copied)
        Dim lines As String() = File.ReadAllLines(log).Skip(earlier).ToArray()
        Assert.StartsWith("From PES2011 French (dt00_f) To PES2012 Germany (dt00_g) " & Today.Year & "-" & Today.Month & "-" & Today.Day & "--", lines(0))
        ' Whistle (2011 #2) has no 2012 code and corner (2011 #5) has no input file, so both are
        ' logged in 2011 order after the header, whose date has no zero padding.
        Assert.Equal({"Unnamed_2 Didn`t Found In PES 2012", "Unnamed_5 Didn`t Found In Input Folder"}, lines.Skip(1))
    End Sub

    <Fact>
    Public Sub KnowMoreOpensTheHelpThatOkCloses()
        Using form = Ui.Start()
            form.TabControl1.SelectedIndex = 2
            form.Button6.PerformClick()
            ' Dialog1 does not block, so PerformClick returns while it is still open.
            Dim help = Application.OpenForms.OfType(Of PES2012AllCommentariesMap.Dialog1)().Single()
            Assert.True(help.Visible)
            help.OK_Button.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of PES2012AllCommentariesMap.Dialog1)())
        End Using
    End Sub

End Class
