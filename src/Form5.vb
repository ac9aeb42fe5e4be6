''' <summary>
''' Builds a name string in RichTextBox1, saves it to a .cfg file, and can launch an executable the
''' user picks. Each digit button appends a caret-plus-digit code to the end of the current text.
''' The save button writes the box's text to the chosen file. The text box is the only state the
''' buttons share.
''' </summary>
Public Class Form5

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click

        With OpenFileDialog1
            .Filter = "CoD2MP.exe (*.exe)|*.exe|All files (*.*)|*.*"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Please Select your CoD2MP.exe"
            OpenFileDialog1.FileName = "CoD2MP.exe"
            If .ShowDialog = DialogResult.OK Then
                ' Starts whatever file the user picked; the dialog's filter and default name only
                ' suggest the executable and do not enforce it.
                Process.Start(.FileName)
            End If
        End With
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.FileName = "name.cfg"
        SaveFileDialog1.Filter = "cfgfile (*.cfg)|*.cfg"
        With SaveFileDialog1
            .Title = "Please save your Name"
        End With

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' This StreamWriter constructor creates the file or overwrites an existing one, and
            ' writes UTF-8.
            Dim sw As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            Try
                ' Writes the box text exactly as shown, caret codes included, with no trailing
                ' newline added.
                sw.Write(RichTextBox1.Text)
            Finally
                sw.Dispose()
                sw.Close()
            End Try
        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Appending through Text is not limited by MaxLength, so repeated clicks can push the name
        ' past 32 characters.
        RichTextBox1.Text += "^1"

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RichTextBox1.Text += "^2"

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RichTextBox1.Text += "^3"

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        RichTextBox1.Text += "^4"

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RichTextBox1.Text += "^5"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RichTextBox1.Text += "^6"

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        RichTextBox1.Text += "^7"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RichTextBox1.Text += "^8"

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RichTextBox1.Text += "^9"

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        RichTextBox1.Text += "^0"

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Reapplied on every change, but the limit only takes effect after the first edit and only
        ' restricts what the user types.
        RichTextBox1.MaxLength = 32
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Closing discards any text that has not been saved.
        Me.Close()
    End Sub
End Class
