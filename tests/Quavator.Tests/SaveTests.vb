Imports System.IO

Public Class SaveTests

    ''' <summary>Clicks a code button, then Save, and answers the save dialog with cfg and buttons.</summary>
    Private Shared Sub Save(form As Type, codeButton As String, cfg As String, ParamArray buttons() As String)
        Answer(cfg, buttons)
        Clicked(form, codeButton & " Button2").Dispose()
        Assert.Equal("name.cfg", Offered)
    End Sub

    <Theory>
    <InlineData(GetType(Quavator.Form3), "Button58", "^+")>
    <InlineData(GetType(Quavator.Form5), "Button10", "^1")>
    <InlineData(GetType(Quavator.Form7), "Button54", "^4")>
    <InlineData(GetType(Quavator.Form8), "Button21", "^B")>
    Public Sub SaveReplacesFileWithNameExactly(form As Type, codeButton As String, code As String)
        Dim cfg = Path.Combine(FreshFolder(), "name.cfg")
        File.WriteAllText(cfg, "seta name ^1^2^3^4^5^6^7 an older and longer name" & vbCrLf)
        ' Mono's dialog asks whether to overwrite the file, and OK goes on.
        Save(form, codeButton, cfg, "Save", "OK")
        Assert.Equal("seta name " & code, File.ReadAllText(cfg))
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        Dim cfg = Path.Combine(FreshFolder(), "name.cfg")
        Save(GetType(Quavator.Form5), "Button10", cfg, "Cancel")
        Assert.False(File.Exists(cfg))
    End Sub
End Class
