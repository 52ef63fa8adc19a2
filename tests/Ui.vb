''' <summary>
''' Starts Form1 as the program shows it and answers the windows that its handlers open.
''' </summary>
Module Ui

    Function Start() As PES2012AllCommentariesMap.Form1
        Dim form As New PES2012AllCommentariesMap.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs the action while a timer passes every other window that opens to answer and then
    ''' closes it, as a user who reads it and presses its button. Returns the windows' titles.
    ''' </summary>
    Function Answering(ByVal form As Form, ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim timer As New Timer With {.Interval = 150}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If open IsNot form AndAlso open.Visible Then
                                           titles.Add(open.Text)
                                           If answer IsNot Nothing Then answer(open)
                                           open.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return titles
    End Function

    Sub DoubleClick(ByVal list As ListBox)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
    End Sub

    Function Lines(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

End Module
