Imports System.IO

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses further down attach to these picture boxes.
    ''' Removing it from a field makes every Handles clause that names that field fail to compile.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox8 through PictureBox19 are each named by one Handles clause below, and that
    ''' handler alone decides the character the box adds. In field order they add the Chr values 24,
    ''' 23, 22, 2, 14, 1, 8, 7, 3, 27, 5 and 6. A box's field name or position therefore says
    ''' nothing about its value; only the argument to Chr in its handler does.
    ''' </summary>
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Button2_Click_1 further down also names Button2.Click, so one click runs both methods. The
    ''' work here follows a fixed order: preset the dialog, show it, and only on OK create the file
    ''' and write the whole box in a single call. The file therefore matches the box exactly as it
    ''' stood at the moment of the click, including any caret codes and control characters added by
    ''' the other handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A preset file name and a single filter entry, so the dialog opens offering name.cfg and
        ' lists only .cfg files.
        SaveFileDialog1.FileName = "name.cfg"
        ' Both FileName and Filter are reassigned on every click. A name the user typed in an
        ' earlier save does not carry over, and the dialog offers name.cfg again each time.
        SaveFileDialog1.Filter = "cfgfile (*.cfg)|*.cfg"
        With SaveFileDialog1
            ' Title only changes the caption of the dialog window. It has no effect on the file
            ' name, the filter or the folder the file is written to.
            .Title = "Please save your Name"
        End With
        ' Nothing is written when the dialog is cancelled or closed, so any file saved earlier
        ' stays as it was.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' This constructor creates the file, or overwrites an existing one completely, and
            ' encodes as UTF-8 without a byte order mark. Characters below 128, including the
            ' control characters from the picture boxes, are written as single bytes.
            Dim sw As New StreamWriter(SaveFileDialog1.FileName)
            ' The Try opens only after the writer exists. If the constructor throws, for example
            ' because the chosen path is read-only or held open elsewhere, the exception leaves
            ' this handler with nothing written and nothing to dispose. Typed characters at 128 or
            ' above take two or three UTF-8 bytes each, so "ab" followed by an accented letter is
            ' three characters in the box but four bytes in the file.
            Try

                ' Write rather than WriteLine: the file holds the name exactly as it stands in the
                ' box, with no line break added at the end.
                sw.Write(RichTextBox1.Text)

            Finally
                ' Dispose flushes whatever the writer still holds in its buffer to the file and
                ' releases the file handle. Until it runs, the text may not yet be on disk.
                ' Placing it in Finally means a Write that throws still leaves the file closed
                ' rather than held open by this process.
                sw.Dispose()
                ' Close on a writer that Dispose has already released does no further work, so
                ' this call leaves the written file unchanged.
                sw.Close()
            End Try

        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox5_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    ''' <summary>
    ''' Close ends only this form. The Form4 windows opened from Button3 are created here without an
    ''' owner, so they are not closed along with this one through form ownership.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Every Text assignment in the handlers below raises this event, so the limit is set again,
    ''' with the same value, after each change. Before the first change the control still has its
    ''' default limit.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' MaxLength only limits what the user types or pastes. Assignments to Text in code, which
        ' is how every button and picture box here adds to the name, are not cut off. For example,
        ' sixteen caret codes such as ^1 give 16 × 2 = 32 characters and typing is then refused,
        ' yet a seventeenth click still appends and makes the text 34 characters long.
        RichTextBox1.MaxLength = 32
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The local variable hides the VB default instance called Form4, so a new form is built on
        ' every click. Show is not modal, so several Form4 windows can be open at once and this
        ' form stays usable.
        Dim Form4 As New Form4
        Form4.Show()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Every code button here follows the same pattern: a caret plus one character, so each
        ' click makes the name two characters longer. Assigning Text replaces the whole content of
        ' the box and raises RichTextBox1.TextChanged.
        RichTextBox1.Text = RichTextBox1.Text + "^1"


        ' The caret goes after the code just added, so what the user types next follows it.
        ' Example: "ab" becomes "ab^1", Length is 4, and SelectionStart is 4.
        RichTextBox1.SelectionStart = (RichTextBox1.Text.Length)
    End Sub

    ''' <summary>
    ''' Unlike Button5, this handler and every other append handler after it leave SelectionStart
    ''' alone. This code does not move the caret to the end after Text is replaced, so the next
    ''' character the user types may not follow the code just added.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        RichTextBox1.Text = RichTextBox1.Text + "^2"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        RichTextBox1.Text = RichTextBox1.Text + "^3"
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        RichTextBox1.Text = RichTextBox1.Text + "^4"
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        RichTextBox1.Text = RichTextBox1.Text + "^5"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        RichTextBox1.Text = RichTextBox1.Text + "^6"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        RichTextBox1.Text = RichTextBox1.Text + "^7"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        RichTextBox1.Text = RichTextBox1.Text + "^8"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        RichTextBox1.Text = RichTextBox1.Text + "^9"
    End Sub

    ''' <summary>
    ''' The digits run from Button5 for ^1 through Button18 down to Button10 for ^0. The button
    ''' numbers fall as the digits rise, so only the Handles clause and the string literal link a
    ''' button to its code.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        RichTextBox1.Text = RichTextBox1.Text + "^0"
    End Sub

    ''' <summary>
    ''' ^- and ^= finish the unshifted number row. Their shifted partners, ^_ and ^+, are added by
    ''' Button59 and Button58 further down.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RichTextBox1.Text = RichTextBox1.Text + "^-"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RichTextBox1.Text = RichTextBox1.Text + "^="
    End Sub

    ''' <summary>
    ''' The lower-case letters follow the keyboard rows, q to p, then a to l, then z to m, but the
    ''' button numbers jump between groups. The literal is appended exactly as written, so the case
    ''' of each letter reaches the saved file unchanged.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        RichTextBox1.Text = RichTextBox1.Text + "^q"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RichTextBox1.Text = RichTextBox1.Text + "^w"
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        RichTextBox1.Text = RichTextBox1.Text + "^e"
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        RichTextBox1.Text = RichTextBox1.Text + "^r"
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        RichTextBox1.Text = RichTextBox1.Text + "^t"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RichTextBox1.Text = RichTextBox1.Text + "^y"
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        RichTextBox1.Text = RichTextBox1.Text + "^u"
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        RichTextBox1.Text = RichTextBox1.Text + "^i"
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        RichTextBox1.Text = RichTextBox1.Text + "^o"
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RichTextBox1.Text = RichTextBox1.Text + "^p"
    End Sub

    ''' <summary>
    ''' ^[ and ^] end the top letter row, with ^\ after them on Button23. The upper-case block pairs
    ''' them with ^{, ^} and ^| on Button73, Button72 and Button71.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        RichTextBox1.Text = RichTextBox1.Text + "^["
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        RichTextBox1.Text = RichTextBox1.Text + "^]"
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' VB strings have no backslash escapes, so "^\" is exactly two characters, a caret and a
        ' backslash.
        RichTextBox1.Text = RichTextBox1.Text + "^\"
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        RichTextBox1.Text = RichTextBox1.Text + "^a"
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        RichTextBox1.Text = RichTextBox1.Text + "^s"
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        RichTextBox1.Text = RichTextBox1.Text + "^d"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        RichTextBox1.Text = RichTextBox1.Text + "^f"
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        RichTextBox1.Text = RichTextBox1.Text + "^g"
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        RichTextBox1.Text = RichTextBox1.Text + "^h"
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        RichTextBox1.Text = RichTextBox1.Text + "^j"
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        RichTextBox1.Text = RichTextBox1.Text + "^k"
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        RichTextBox1.Text = RichTextBox1.Text + "^l"
    End Sub

    ''' <summary>
    ''' The Handles clause, not the _1 suffix, ties this method to Button35's Click event. Renaming
    ''' the method changes nothing as long as the clause stays.
    ''' </summary>
    Private Sub Button35_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        RichTextBox1.Text = RichTextBox1.Text + "^z"
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        RichTextBox1.Text = RichTextBox1.Text + "^x"
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        RichTextBox1.Text = RichTextBox1.Text + "^c"
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        RichTextBox1.Text = RichTextBox1.Text + "^v"
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        RichTextBox1.Text = RichTextBox1.Text + "^b"
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        RichTextBox1.Text = RichTextBox1.Text + "^n"
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        RichTextBox1.Text = RichTextBox1.Text + "^m"
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' ^, ^. and ^/ are the punctuation keys at the end of the bottom letter row. Their shifted
        ' forms, ^<, ^> and ^?, are added by Button91, Button93 and Button92.
        RichTextBox1.Text = RichTextBox1.Text + "^,"
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        RichTextBox1.Text = RichTextBox1.Text + "^."

    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        RichTextBox1.Text = RichTextBox1.Text + "^/"
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' From here to "^+", the second character is the shifted form of the number-row keys used
        ' above: 1 gives !, 2 gives @, and so on up to = giving +.
        RichTextBox1.Text = RichTextBox1.Text + "^!"
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        RichTextBox1.Text = RichTextBox1.Text + "^@"
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        RichTextBox1.Text = RichTextBox1.Text + "^#"
    End Sub

    ''' <summary>
    ''' Button4.Click reaches this method through its Handles clause. The _1 suffix on the name has
    ''' no effect on which event runs it.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RichTextBox1.Text = RichTextBox1.Text + "^$"
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        RichTextBox1.Text = RichTextBox1.Text + "^%"
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Two literal carets with no escaping involved, so this also adds exactly two characters.
        RichTextBox1.Text = RichTextBox1.Text + "^^"
    End Sub

    ''' <summary>
    ''' Inside a string literal, &amp; is an ordinary character. It is the concatenation operator
    ''' only outside quotes, so this adds a caret and an ampersand, two characters like every other
    ''' code.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        RichTextBox1.Text = RichTextBox1.Text + "^&"
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        RichTextBox1.Text = RichTextBox1.Text + "^*"
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        RichTextBox1.Text = RichTextBox1.Text + "^("
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        RichTextBox1.Text = RichTextBox1.Text + "^)"
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        RichTextBox1.Text = RichTextBox1.Text + "^_"
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        RichTextBox1.Text = RichTextBox1.Text + "^+"
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + "^+"
    End Sub

    Private Sub Label004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Nothing about the chosen path is kept, so the dialog asks again on every click. The All
    ''' files entry lets any file be picked, and that path is handed to Process.Start as it stands.
    ''' Any exception from starting it is not caught in this handler.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        With OpenFileDialog1
            ' Filter entries are description|pattern pairs. FilterIndex counts from 1, so 1
            ' selects the *.exe entry when the dialog opens. The description only names the
            ' expected file; any .exe matches the pattern.
            .Filter = "SoF2MP.exe (*.exe)|*.exe|All files (*.*)|*.*"
            .FilterIndex = 1
            ' An empty InitialDirectory leaves the starting folder to the dialog's own default.
            .InitialDirectory = ""
            ' This sets only the caption. The expected file name is set separately through
            ' FileName after the With block.
            .Title = "Please Select your SoF2MP.exe"
        End With
        ' Prefills the file name box, so once the right folder is open the expected executable
        ' only needs confirming.
        OpenFileDialog1.FileName = "SoF2MP.exe"
        ' Only OK launches anything; cancelling or closing the dialog starts nothing.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then 'Throws the Open File Dialog as a form

            ' Process.Start returns once the program has started and does not wait for it to exit.
            ' The new process gets this tool's current directory as its working directory, not the
            ' folder the file was picked from.
            Process.Start(OpenFileDialog1.FileName)


        End If

    End Sub

    Private Sub PictureBox1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' This block uses the upper-case letters and the shifted punctuation keys. "^q" and "^Q"
        ' are different strings and stay distinct in the saved file.
        RichTextBox1.Text = RichTextBox1.Text + "^Q"
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        RichTextBox1.Text = RichTextBox1.Text + "^W"
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        RichTextBox1.Text = RichTextBox1.Text + "^E"
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        RichTextBox1.Text = RichTextBox1.Text + "^R"
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        RichTextBox1.Text = RichTextBox1.Text + "^T"
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        RichTextBox1.Text = RichTextBox1.Text + "^Y"
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        RichTextBox1.Text = RichTextBox1.Text + "^U"
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        RichTextBox1.Text = RichTextBox1.Text + "^I"
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        RichTextBox1.Text = RichTextBox1.Text + "^O"
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        RichTextBox1.Text = RichTextBox1.Text + "^P"
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        RichTextBox1.Text = RichTextBox1.Text + "^{"
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        RichTextBox1.Text = RichTextBox1.Text + "^}"
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        RichTextBox1.Text = RichTextBox1.Text + "^|"
    End Sub

    ''' <summary>
    ''' The upper-case middle row runs A, S, D, F, G, H, J, K, L across Button76, Button75,
    ''' Button74, Button79, Button78, Button77, Button83, Button82 and Button81. Again, only the
    ''' literal in each handler fixes which letter a button adds.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        RichTextBox1.Text = RichTextBox1.Text + "^A"
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        RichTextBox1.Text = RichTextBox1.Text + "^S"
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        RichTextBox1.Text = RichTextBox1.Text + "^D"
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        RichTextBox1.Text = RichTextBox1.Text + "^F"
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        RichTextBox1.Text = RichTextBox1.Text + "^G"
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        RichTextBox1.Text = RichTextBox1.Text + "^H"
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        RichTextBox1.Text = RichTextBox1.Text + "^J"
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        RichTextBox1.Text = RichTextBox1.Text + "^K"
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        RichTextBox1.Text = RichTextBox1.Text + "^L"
    End Sub

    ''' <summary>
    ''' ^: is the only code in either block that comes from the semicolon key. No handler in this
    ''' file adds a code for the quote key, shifted or not.
    ''' </summary>
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        RichTextBox1.Text = RichTextBox1.Text + "^:"
    End Sub

    ''' <summary>
    ''' The upper-case bottom row runs Z, X, C, V, B, N, M, followed by the shifted punctuation
    ''' ^&lt;, ^&gt; and ^?. Each appends two characters, as the lower-case handlers do.
    ''' </summary>
    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        RichTextBox1.Text = RichTextBox1.Text + "^Z"
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        RichTextBox1.Text = RichTextBox1.Text + "^X"
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        RichTextBox1.Text = RichTextBox1.Text + "^C"
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        RichTextBox1.Text = RichTextBox1.Text + "^V"
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        RichTextBox1.Text = RichTextBox1.Text + "^B"
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        RichTextBox1.Text = RichTextBox1.Text + "^N"
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        RichTextBox1.Text = RichTextBox1.Text + "^M"
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        RichTextBox1.Text = RichTextBox1.Text + "^<"
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        RichTextBox1.Text = RichTextBox1.Text + "^>"
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        RichTextBox1.Text = RichTextBox1.Text + "^?"
    End Sub

    ''' <summary>
    ''' ^~ is the only code from the key to the left of 1. Its unshifted form is not added by any
    ''' handler in this file.
    ''' </summary>
    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        RichTextBox1.Text = RichTextBox1.Text + "^~"
    End Sub

    Private Sub PictureBox1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Picture boxes add one character instead of a caret code. Chr with a value below 32 gives
        ' a non-printing control character, so the box may show nothing new while the name still
        ' grows by one. Values in the 0 to 127 range give the same character whatever the current
        ' code page.
        RichTextBox1.Text = RichTextBox1.Text + Chr(16)
    End Sub

    ''' <summary>
    ''' Chr values 16 to 25 are spread over picture boxes in the order 1, 2, 3, 4, 6, 5, 10, 9, 8,
    ''' 7. Neighbouring box numbers do not always add neighbouring values, and swapping two
    ''' handlers' arguments would swap the bytes written for those pictures.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(17)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(18)
    End Sub

    Private Sub PictureBox4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(19)
    End Sub

    ''' <summary>
    ''' The _1 suffix again plays no part; the Handles clause is what connects PictureBox6's Click
    ''' to this method and to Chr(20).
    ''' </summary>
    Private Sub PictureBox6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(20)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(21)
    End Sub

    Private Sub PictureBox10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(22)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(23)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(24)
    End Sub

    Private Sub PictureBox7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Chr(25) ends the consecutive run from 16. The picture boxes handled after this use 14,
        ' 2, 1, 8, 7, 3, 5 and 6, all below 16, and 27, the one value above it.
        RichTextBox1.Text = RichTextBox1.Text + Chr(25)
    End Sub

    ''' <summary>
    ''' The values are not in picture box order, and each box is tied to its own value. Changing an
    ''' argument here changes the byte written to the saved file for that picture.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(14)
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(2)
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' Each control character added here counts as one character of Text and, being below 128,
        ' as one byte in the saved file. A name built only from pictures can therefore hold 32 of
        ' them before typing is refused, while further clicks still append.
        RichTextBox1.Text = RichTextBox1.Text + Chr(1)
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + Chr(9)
    End Sub

    Private Sub PictureBox14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        ' Like every value added by the picture boxes, Chr(8) is stored in Text as a plain
        ' character. Appending it removes nothing already there, so the name grows by exactly one
        ' and the saved file contains that byte.
        RichTextBox1.Text = RichTextBox1.Text + Chr(8)
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(7)
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(3)
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ' Chr(27) is the only value above 25 here. It is still below 32 and below 128, so it is
        ' written as a single byte like the others.
        RichTextBox1.Text = RichTextBox1.Text + Chr(27)
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(5)
    End Sub

    ''' <summary>
    ''' Clicking the same picture again just appends the same character again. No handler here
    ''' checks for duplicates, limits how many are added, or removes earlier ones.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        RichTextBox1.Text = RichTextBox1.Text + Chr(6)
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + Chr(11)
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + Chr(12)
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + Chr(4)
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = RichTextBox1.Text + Chr(15)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
