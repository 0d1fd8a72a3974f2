' The forms run on one thread at a time, as they do in the programs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestData

    ' Makes a fresh folder holding copies of the shipped database files, makes it the working
    ' directory, as the programs' start commands do, and returns it.
    Function UseDataCopy() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each database As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.mdb")
            File.Copy(database, Path.Combine(folder, Path.GetFileName(database)))
        Next
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    Sub Press(ByVal form As Form, ByVal button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Function TextOf(ByVal form As Form, ByVal box As String) As String
        Return form.Controls(box).Text
    End Function

    ' Once the message loop idles with a wanted form open, runs act on it, one time only.
    Sub WhenOpen(ByVal isWanted As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim form As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(isWanted)
                      If form Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      act(form)
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ' The rows a grid shows, through the same binding the grid reads.
    Function RowsShown(ByVal grid As DataGrid) As Integer
        Return grid.BindingContext(grid.DataSource, grid.DataMember).Count
    End Function

End Module
