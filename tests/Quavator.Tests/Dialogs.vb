Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers Mono's modal dialogs from a timer, as a user would: the topmost modal form gets the
''' file name, where one is given, in its name box and the first button pressed; each further
''' button answers the dialog that the press before it opens.
''' </summary>
Module Dialogs

    ''' <summary>The file name the last file dialog offered before it was answered.</summary>
    Public Offered As String

    Sub Answer(fileName As String, ParamArray buttons() As String)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                t.Dispose()
                Dim name = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If name IsNot Nothing Then
                    Offered = name.Text
                    If fileName IsNot Nothing Then name.Text = fileName
                End If
                ' A press that opens another dialog does not return until that one is answered.
                If buttons.Length > 1 Then Answer(Nothing, buttons.Skip(1).ToArray())
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = buttons(0)).PerformClick()
            End Sub
        t.Start()
    End Sub

    ''' <summary>Makes a fresh temp folder the current directory, which a started game gets as its working directory.</summary>
    Function FreshFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>Opens the namemaker and clicks the named controls in turn.</summary>
    Function Clicked(form As Type, controls As String) As Form
        Dim namemaker = CType(Activator.CreateInstance(form), Form)
        namemaker.Show()
        For Each name In controls.Split(" "c)
            Click(namemaker.Controls(name))
        Next
        Return namemaker
    End Function

    ''' <summary>Raises a control's Click as a mouse click does; picture boxes have no PerformClick.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
