''' <summary>
''' Checks the two forms with xUnit facts. Two facts build a form in-process and, by reflection,
''' require every control field it declares to sit directly on the form and be visible. The third
''' runs the built program under mono and polls for each window by its exact title.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub Form2ShowsEveryControlItBuilds()
        AssertShowsEveryControl(New Form2())
    End Sub

    <Fact>
    Public Sub Form3ShowsEveryControlItBuilds()
        AssertShowsEveryControl(New Form3())
    End Sub

    <Fact>
    Public Sub StartOpensForm2AndForm3()
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form2).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            Assert.True(WindowOpens("Form2"), "Form2")
            Assert.True(WindowOpens("Form3"), "Form3")
        Finally
            ' Kill sits in Finally so the launched program is stopped even when an assertion
            ' fails.
            program.Kill()
        End Try
    End Sub

    Private Shared Sub AssertShowsEveryControl(ByVal form As Form)
        form.Show()
        Try
            ' DeclaredOnly limits the check to the form class's own fields, skipping inherited
            ' ones; Visible reads true only after the form is shown.
            For Each field In form.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                If GetType(Control).IsAssignableFrom(field.FieldType) Then
                    Dim control = CType(field.GetValue(form), Control)
                    ' A hidden control, or one nested in a panel, fails here and the message names
                    ' its field.
                    Assert.True(control.Parent Is form AndAlso control.Visible, field.Name)
                End If
            Next
        Finally
            form.Close()
        End Try
    End Sub

    Private Shared Function WindowOpens(ByVal title As String) As Boolean
        ' Sixty tries 500 ms apart give each window about 30 seconds; ^ and $ make xdotool match
        ' the whole title, and any printed window id counts as found.
        For attempt = 1 To 60
            Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --name ^" & title & "$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim found = search.StandardOutput.ReadToEnd()
            search.WaitForExit()
            If found.Trim() <> "" Then Return True
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function

End Class
