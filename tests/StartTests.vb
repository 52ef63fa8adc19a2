''' <summary>
''' Checks that Form1 opens visible with the 2012 Data and English lists loaded and both conversion
''' combo boxes on Brazilian (dt00_b).
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithTheDataAndEnglishLists()
        Using form = Ui.Start()
            Assert.True(form.Visible)
            Assert.Equal(File.ReadAllLines("Resource/Dat_2012/Data.cfg"), Ui.Lines(form.ListBox_Data))
            Assert.Equal(File.ReadAllLines("Resource/Dat_2012/E.cfg"), Ui.Lines(form.ListBox_Codes_E))
            Assert.Equal("Brazilian (dt00_b)", form.ComboBox_Conv_From.Text)
            Assert.Equal("Brazilian (dt00_b)", form.ComboBox_Conv_To.Text)
        End Using
    End Sub

End Class
