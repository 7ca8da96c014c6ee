Public Class StartTests

    <Fact>
    Public Sub StartOpensPrintOrWithTheArgumentPrintSizes()
        Assert.IsType(Of Print)(MainFormOf())
        Assert.IsType(Of PrintSizes)(MainFormOf("PrintSizes"))
    End Sub

    ' Runs the application as its Sub Main does and closes the main form once it is up.
    Private Shared Function MainFormOf(ParamArray args As String()) As Form
        Dim app As New FormScreenShotSample1.My.MyApplication()
        Dim opened As Form = Nothing
        Dim closeOnIdle As EventHandler = Sub()
                                              opened = app.OpenForms(0)
                                              opened.Close()
                                          End Sub
        AddHandler Application.Idle, closeOnIdle
        Try
            app.Run(args)
        Finally
            RemoveHandler Application.Idle, closeOnIdle
        End Try
        Return opened
    End Function
End Class
