' Shared by the tests: the forms run on the test thread, so no two test classes may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormHelpers

    ' A control of the form by its name, as the designer names it.
    Public Function Ctl(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

End Module
