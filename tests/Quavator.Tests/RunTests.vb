Imports System.IO
Imports System.Threading

Public Class RunTests

    ''' <summary>The folder where the stand-in's build lays the games, beside this test's own output.</summary>
    Private Shared ReadOnly Games As String = AppDomain.CurrentDomain.BaseDirectory.Replace(Path.Combine("tests", "Quavator.Tests"), "stubs")

    ''' <summary>Chooses the game in the namemaker's Run dialog and presses button; returns the game's log.</summary>
    Private Shared Function Run(form As Type, game As String, button As String) As String
        Dim log = Path.Combine(Games, Path.ChangeExtension(game, ".log"))
        ' Removes an earlier run's log, which would otherwise let the wait below pass at once.
        File.Delete(log)
        ' This is queued first because the Run dialog is modal, and Clicked returns only after the
        ' timer answers it.
        Answer(Path.Combine(Games, game), button)
        Clicked(form, "Button60").Dispose()
        Assert.Equal(game, Offered)
        Return log
    End Function

    <Theory>
    <InlineData(GetType(Quavator.Form3), "SoF2MP.exe")>
    <InlineData(GetType(Quavator.Form5), "CoD2MP.exe")>
    <InlineData(GetType(Quavator.Form7), "Quake3.exe")>
    <InlineData(GetType(Quavator.Form8), "ET.exe")>
    Public Sub RunStartsChosenGame(form As Type, game As String)
        Dim folder = FreshFolder()
        Dim log = Run(form, game, "Open")
        Dim waited = Stopwatch.StartNew()
        ' The game is a separate process, so it gets up to 15 seconds to write its log.
        While Not File.Exists(log) AndAlso waited.ElapsedMilliseconds < 15000
            Thread.Sleep(100)
        End While
        Assert.Equal(game & " started in " & folder, File.ReadAllText(log).TrimEnd())
    End Sub

    <Fact>
    Public Sub CancelStartsNothing()
        FreshFolder()
        Dim log = Run(GetType(Quavator.Form7), "Quake3.exe", "Cancel")
        ' Gives a wrongly started game time to write its log before the log's absence counts.
        Thread.Sleep(3000)
        Assert.False(File.Exists(log))
    End Sub
End Class
