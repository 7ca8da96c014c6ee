Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Contains("PrintSizes") Then
                Me.MainForm = Global.FormScreenShotSample1.PrintSizes
            Else
                Me.MainForm = Global.FormScreenShotSample1.Print
            End If
        End Sub
    End Class
End Namespace
