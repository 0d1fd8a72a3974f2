''' <summary>
''' Starts each of the five programs through its assembly's entry point and checks that its form
''' shows. Before each start, WhenOpen queues a handler on Application.Idle. The handler records
''' whether the wanted form is visible and then closes it.
''' </summary>
Public Class StartTests

    ' Runs each program's own start, as its start command does, and closes the form it opens.
    <Fact>
    Public Sub EachProgramOpensItsForm()
        AppDomain.CurrentDomain.SetData("DataDirectory", UseDataCopy())
        For Each formType As Type In {GetType(TestADOtextbox.frmADOtext), GetType(DonorFind.frmDonorCode),
                                      GetType(Donortwotables.frmTwoTables), GetType(SQLdiffcode.frmSQLdiff), GetType(twogrids.frm2grids)}
            Dim opened As Boolean = False
            WhenOpen(Function(f) f.GetType() Is formType, Sub(form)
                                                              opened = form.Visible
                                                              form.Close()
                                                          End Sub)
            Dim main As Reflection.MethodInfo = formType.Assembly.EntryPoint
            ' Main is invoked with an empty argument array when it takes a parameter, and with no
            ' arguments otherwise.
            main.Invoke(Nothing, If(main.GetParameters().Length = 0, Nothing, {New String() {}}))
            Assert.True(opened, formType.Name)
        Next
    End Sub

End Class
