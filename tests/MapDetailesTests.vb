''' <summary>
''' Drives Form1's code-mapping tab. Button1 fills the code list of the checked language. Picking a
''' code fills the number, English and prefixed-code fields. Double-clicking the list copies the
''' file chosen in OpenFileDialog1 into the output path. The copy is named by number, or by code
''' when RadioButton2 is checked, and CheckBox1 then adds the language prefix.
''' </summary>
Public Class MapDetailesTests

    <Fact>
    Public Sub SetLangFillsTheCodeListOfTheChosenLanguage()
        Using form = Ui.Start()
            form.RadioButton_F.Checked = True
            form.Button1.PerformClick()
            Assert.Equal(File.ReadAllLines("Resource/Dat_2012/F.cfg"), Ui.Lines(form.ListBox_Codes_D))
            Assert.Equal("(French) Commentary File Number", form.Label7.Text)
            Assert.Equal("F_", form.TextBox_Lang_Code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PickingACodeShowsItsNumbersAndTheEnglishDetails()
        Using form = Ui.Start()
            form.RadioButton_F.Checked = True
            form.Button1.PerformClick()
            ' The number follows the position: index 2 gives Unnamed_3 and index 3 gives
            ' Unnamed_4.
            form.ListBox_Codes_D.SelectedIndex = 2 ' corner_01
            Assert.Equal("Unnamed_3", form.TextBox_Number_D.Text)
            ' The English list selects the same code, which has its own number there.
            Assert.Equal("corner_01", form.ListBox_Codes_E.Text)
            Assert.Equal("Unnamed_5", form.TextBox_Number_E.Text)
            Assert.Equal("Corner kick", form.TextBox_Data.Text)
            ' The code with language joins the prefix F_ to the picked code.
            Assert.Equal("F_corner_01", form.TextBox_CodeWithLang.Text)

            ' crowd_f01 has no English counterpart: the English selection stays.
            form.ListBox_Codes_D.SelectedIndex = 3
            Assert.Equal("Unnamed_4", form.TextBox_Number_D.Text)
            Assert.Equal("corner_01", form.ListBox_Codes_E.Text)
            Assert.Equal("Unnamed_5", form.TextBox_Number_E.Text)
            Assert.Equal("F_crowd_f01", form.TextBox_CodeWithLang.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LangCodeFirstIsOnlyOfferedWhenNamingByCode()
        Using form = Ui.Start()
            form.TabControl1.SelectedIndex = 1
            form.RadioButton2.Checked = True
            Assert.True(form.CheckBox1.Enabled)
            form.RadioButton1.Checked = True
            ' CheckBox1 only matters when naming by code, so RadioButton1 disables it.
            Assert.False(form.CheckBox1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ImportWantsAnOutputPathThenCopiesThePickedFileByItsNumber()
        Using form = Ui.Start()
            form.Button1.PerformClick()
            form.ListBox_Codes_D.SelectedIndex = 2
            Dim picked As String = Path.Combine(Ui.NewFolder(), "picked.adx")
            File.WriteAllText(picked, "adx")

            ' With the output path empty, a double-click raises a Notic window and copies nothing.
            Assert.Equal({"Notic"}, Ui.Answering(form, Sub() Ui.DoubleClick(form.ListBox_Codes_D)))

            Dim output As String = Ui.NewFolder()
            form.TextBox_Output_Path.Text = output
            ' The answer sets the file name before Ui closes the Open window, acting as the user's
            ' choice; the copy keeps the content and is named Unnamed_3, the number of index 2.
            Assert.Equal({"Open"}, Ui.Answering(form, Sub() Ui.DoubleClick(form.ListBox_Codes_D), Sub(dialog) form.OpenFileDialog1.FileName = picked))
            Assert.Equal({"Unnamed_3.adx"}, Directory.GetFiles(output).Select(AddressOf Path.GetFileName))
            Assert.Equal("adx", File.ReadAllText(Path.Combine(output, "Unnamed_3.adx")))
        End Using
    End Sub

    <Fact>
    Public Sub ImportByCodeNamesTheFileByItsCodeWithOrWithoutTheLangCodeAndACancelCopiesNothing()
        Using form = Ui.Start()
            form.Button1.PerformClick()
            form.ListBox_Codes_D.SelectedIndex = 2 ' crowd_b01
            Dim picked As String = Path.Combine(Ui.NewFolder(), "picked.adx")
            File.WriteAllText(picked, "adx")
            Dim output As String = Ui.NewFolder()
            form.TextBox_Output_Path.Text = output
            form.RadioButton2.Checked = True
            Dim pick As Action(Of Form) = Sub(dialog) form.OpenFileDialog1.FileName = picked

            ' RadioButton2 names the copy by its code, giving crowd_b01.adx.
            Ui.Answering(form, Sub() Ui.DoubleClick(form.ListBox_Codes_D), pick)
            form.CheckBox1.Checked = True
            ' With CheckBox1 checked, the language code goes first: B_crowd_b01.adx.
            Ui.Answering(form, Sub() Ui.DoubleClick(form.ListBox_Codes_D), pick)
            ' With no answer, the Open window is closed as a cancel and no third file appears.
            Assert.Equal({"Open"}, Ui.Answering(form, Sub() Ui.DoubleClick(form.ListBox_Codes_D)))

            Assert.Equal({"B_crowd_b01.adx", "crowd_b01.adx"}, Directory.GetFiles(output).Select(AddressOf Path.GetFileName).OrderBy(Function(name) name))
        End Using
    End Sub

End Class
