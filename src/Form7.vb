''' <summary>
''' Lets the user compose a name of at most 32 typed characters, add caret-digit codes to it with
''' buttons, and save it as a .cfg file; it can also launch a chosen Quake3.exe. The code buttons
''' only append to RichTextBox1's Text, and the save writes that Text as it is, so the file holds
''' exactly what the box shows.
''' </summary>
Public Class Form7

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Reapplied on every change; the limit covers typing and pasting, not the Text assignments
        ' the code buttons make, so appended codes are not cut by it.
        RichTextBox1.MaxLength = 32
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.FileName = "name.cfg"
        SaveFileDialog1.Filter = "cfgfile (*.cfg)|*.cfg"

        With SaveFileDialog1
            .Title = "Please save your Name"
        End With
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' This constructor overwrites an existing file at the path, and the text is written
            ' without a trailing newline.
            Dim wFile As New IO.StreamWriter(SaveFileDialog1.FileName)
            Try
                wFile.Write(RichTextBox1.Text)
            Finally
                wFile.Dispose()
                wFile.Close()
            End Try
        End If

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        With OpenFileDialog1
            .Filter = "Quake3.exe (*.exe)|*.exe|All files (*.*)|*.*"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Please Select your Quake3.exe"
        End With
        OpenFileDialog1.FileName = "Quake3.exe"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Runs the chosen file directly; cancelling the dialog starts nothing.
            System.Diagnostics.Process.Start(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        ' Each code button appends at the end of the text whatever the caret position, e.g. "Bob"
        ' becomes "Bob^2".
        RichTextBox1.Text += "^2"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RichTextBox1.Text += "^1"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        RichTextBox1.Text += "^3"
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        RichTextBox1.Text += "^4"
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        RichTextBox1.Text += "^5"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        RichTextBox1.Text += "^6"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        RichTextBox1.Text += "^7"
    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
