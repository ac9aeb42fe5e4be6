''' <summary>
''' Drives each namemaker through clicks and typing and checks the name line that the form shows in
''' RichTextBox1. Clicked creates a fresh form, shows it and raises Click on each named control in
''' turn, so every expectation rests on those control names. Expected texts start with "seta name "
''' and follow with the codes in click order. The last test checks the shared texture lookup
''' instead.
''' </summary>
Public Class NameTests

    Private Shared Function NameBox(namemaker As Form) As RichTextBox
        Return CType(namemaker.Controls("RichTextBox1"), RichTextBox)
    End Function

    <Theory>
    <InlineData(GetType(Quavator.Form3), "Button5 Button19 Button41 Button86 Button55 PictureBox1 PictureBox13 PictureBox17", "^1^e^/^B^^" & ChrW(16) & ChrW(1) & ChrW(27))>
    <InlineData(GetType(Quavator.Form5), "Button10 Button5 Button11 Button4", "^1^9^0^6")>
    <InlineData(GetType(Quavator.Form7), "Button13 Button5 Button75", "^7^1^2")>
    <InlineData(GetType(Quavator.Form8), "Button29 Button3 Button5 Button33", "^/^Y^0^?")>
    Public Sub CodesAppendInClickOrder(form As Type, controls As String, codes As String)
        Using namemaker = Clicked(form, controls)
            Assert.Equal("seta name " & codes, NameBox(namemaker).Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypingAfterFirstCodeFollowsIt()
        Using namemaker = Clicked(GetType(Quavator.Form3), "Button5")
            NameBox(namemaker).SelectedText = "x"
            ' SelectedText inserts at the caret, so x lands here only if the caret sits right
            ' after the first code.
            Assert.Equal("seta name ^1x", NameBox(namemaker).Text)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Quavator.Form3), "Button18", "^2", 12, 32)>
    <InlineData(GetType(Quavator.Form5), "Button9", "^2", 12, 32)>
    <InlineData(GetType(Quavator.Form7), "Button75", "^2", 12, 32)>
    <InlineData(GetType(Quavator.Form8), "Button10", "^2", 20, 45)>
    <InlineData(GetType(Quavator.Form8), "Button5", "^0", 1, 32)>
    Public Sub TypingLimitKeepsAppendedCodes(form As Type, button As String, code As String, clicks As Integer, limit As Integer)
        Using namemaker = Clicked(form, String.Join(" ", Enumerable.Repeat(button, clicks)))
            ' The expected text can be longer than the limit, e.g. 10 + 12 × 2 = 34 characters
            ' against 32, so the limit must hold back typing only, not the appended codes.
            Assert.Equal("seta name " & String.Concat(Enumerable.Repeat(code, clicks)), NameBox(namemaker).Text)
            Assert.Equal(limit, NameBox(namemaker).MaxLength)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Quavator.Form3), "Button1")>
    <InlineData(GetType(Quavator.Form5), "Button12")>
    <InlineData(GetType(Quavator.Form7), "Button1")>
    <InlineData(GetType(Quavator.Form8), "Button1")>
    Public Sub CloseClosesWindow(form As Type, button As String)
        ' There is no Using here, because the close button must already have disposed the form.
        Dim namemaker = Clicked(form, button)
        Assert.True(namemaker.IsDisposed)
        Assert.DoesNotContain(namemaker, Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub GetTextureFindsKeysCaseSensitively()
        Quavator.ModColors.brush = New Dictionary(Of String, Drawing.Bitmap) From {{"Red", Nothing}, {"blue", Nothing}, {"Green", Nothing}}
        ' Only keys that appear with matching case come back, here Red and blue but not Green;
        ' with no match the result is FFFFFF.
        Assert.Equal({"Red", "blue"}, Quavator.ModColors.GetTexture("seta name Redblue green"))
        Assert.Equal({"FFFFFF"}, Quavator.ModColors.GetTexture("seta name red"))
    End Sub
End Class
