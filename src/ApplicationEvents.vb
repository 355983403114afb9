Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Form3 is the program's other window: it opens beside the main form, Form2.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Forms.Form3.Show()
        End Sub

    End Class

End Namespace
