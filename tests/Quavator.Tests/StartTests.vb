Imports System.IO

''' <summary>
''' Checks that the real program starts, that its main window opens each namemaker, and that the
''' how-to window opens anew on each click.
''' </summary>
Public Class StartTests

    Private Shared Function OpenForms() As Form()
        Return Application.OpenForms.Cast(Of Form)().ToArray()
    End Function

    ' The test's own window opens first: an X server left with no client resets, and refuses
    ' connections meanwhile.
    <Fact>
    Public Sub ProgramStartsAndMainWindowOpensEachNamemaker()
        Using main As New Quavator.Form1
            main.Show()
            Using program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Quavator.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True})
                ' The program counts as started if it is still running after five seconds; an
                ' early exit fails with its error output.
                Dim started = Not program.WaitForExit(5000)
                If started Then program.Kill()
                Assert.True(started, program.StandardError.ReadToEnd())
            End Using

            For Each button In {main.Button1, main.Button2, main.Button3, main.Button4}
                button.PerformClick()
            Next
            ' Every open form except main must be a namemaker opened by the buttons, and they must
            ' come in button order.
            Dim namemakers = OpenForms().Where(Function(f) f IsNot main).ToArray()
            Assert.Equal({"Form3", "Form5", "Form7", "Form8"}, namemakers.Select(Function(f) f.Name))
            ' More than ten controls shows that each form's designer layout was built.
            Assert.All(namemakers, Sub(f) Assert.True(f.Visible AndAlso f.Controls.Count > 10))
            For Each f In namemakers
                ' These are closed here because the Using block disposes only main.
                f.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HowToOpensNewWindowEachClick()
        Using namemaker As New Quavator.Form3
            namemaker.Show()
            namemaker.Button3.PerformClick()
            namemaker.Button3.PerformClick()
            Dim howTos = OpenForms().OfType(Of Quavator.Form4)().ToArray()
            Assert.Equal(2, howTos.Length)
            Assert.All(howTos, Sub(f) Assert.Equal("How to", f.Text))
            ' Form4's button closes just its own window, which leaves the second one open.
            howTos(0).Button1.PerformClick()
            Assert.Single(OpenForms().OfType(Of Quavator.Form4)())
            howTos(1).Close()
        End Using
    End Sub
End Class
