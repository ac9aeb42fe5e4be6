''' <summary>
''' Builds a text string in RichTextBox1, either by typing or by clicking buttons that each append a
''' caret followed by one character. It then lets the user save that text to a .cfg file of their
''' choosing, or pick an executable and start it. The append handlers share only the box's Text and
''' MaxLength. Each one reads the current text and writes it back with its two-character code on the
''' end, so codes build up in click order. Saving and launching are independent and can be used in
''' any order, and Button1 simply closes the form.
''' </summary>
Public Class Form8

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Setting FileName before ShowDialog fills the dialog with name.cfg as the suggested name,
        ' and the filter offers only .cfg files.
        Me.SaveFileDialog1.FileName = "name.cfg"
        Me.SaveFileDialog1.Filter = "cfgfile (*.cfg)|*.cfg"
        With Me.SaveFileDialog1
            .Title = "Please save your Name"
        End With
        ' Cancelling the dialog writes nothing. On OK, the StreamWriter constructor creates the
        ' chosen file or overwrites an existing one.
        If Me.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Put the contents of the richtextbox into a new file
            'the name used is what the user entered in the SaveFileDialog
            Dim writer As New System.IO.StreamWriter(Me.SaveFileDialog1.FileName)
            ' The Finally block releases the file even if Write throws, so the file is not left
            ' open.
            Try
                ' Only the plain Text goes to the file, so any rich-text formatting in the box is
                ' not saved.
                writer.Write(Me.RichTextBox1.Text)
            Finally
                writer.Dispose()
                writer.Close()
            End Try
        End If
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click

        With OpenFileDialog1

            ' FilterIndex is 1-based, so 1 selects the first entry, the .exe filter, with All
            ' files as the fallback.
            .Filter = "ET.exe (*.exe)|*.exe|All files (*.*)|*.*"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Please Select your ET.exe"

        End With

        ' FileName is set after the With block, so the dialog opens with ET.exe already typed in
        ' the name box.
        OpenFileDialog1.FileName = "ET.exe"

        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            ' The chosen path is started with no arguments. Nothing happens if the dialog is
            ' cancelled.
            System.Diagnostics.Process.Start(OpenFileDialog1.FileName)

        End If

    End Sub

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' MaxLength limits only what the user types or pastes, not text assigned in code, so
        ' appended codes can push the text past 45 characters. Every text change, including the
        ' ones the buttons make, sets the limit back to 45.
        RichTextBox1.MaxLength = 45

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^0")
        RichTextBox1.MaxLength = 32
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This handler and the ones after it all follow one pattern: they rebuild Text with the
        ' caret and a single character added at the end, wherever the cursor happens to be.
        RichTextBox1.Text = RichTextBox1.Text + ("^Y")
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^Z")
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^7")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^J")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^1")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + ("^I")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^H")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^2")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^G")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Letter codes are added exactly as written here, in upper case.
        RichTextBox1.Text = RichTextBox1.Text + ("^M")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^3")
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^O")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^N")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^F")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^D")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^4")
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^B")
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^5")
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^C")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^E")
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^6")
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^K")
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^L")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^8")
    End Sub


    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^A")
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Symbol codes work the same way as the letter and digit codes: two characters are
        ' appended, whatever the text already holds.
        RichTextBox1.Text = RichTextBox1.Text + ("^?")
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^+")
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^@")
    End Sub


    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        RichTextBox1.Text = RichTextBox1.Text + ("^-")
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Repeated clicks add the code again each time, and nothing here removes codes or checks
        ' for duplicates.
        RichTextBox1.Text = RichTextBox1.Text + ("^/")
    End Sub

End Class
