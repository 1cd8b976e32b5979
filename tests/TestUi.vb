Imports System.IO
Imports System.Reflection
Imports お薬事典2022

''' <summary>
''' Opens the real main window and answers the modal windows that its handlers open.
''' </summary>
Friend Module TestUi

    Private ReadOnly ListFile As String =
        Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "OkusuriZiten", "List")

    ''' <summary>
    ''' Shows a new Form1 whose load finds the given List file (none for Nothing) in the documents
    ''' folder, which is put back as it was right after the load. The window's data folder then
    ''' points at a new empty folder.
    ''' </summary>
    Function OpenForm1(Optional list As String = Nothing) As Form1
        Dim saved As String = If(File.Exists(ListFile), File.ReadAllText(ListFile), Nothing)
        Dim folderExisted As Boolean = Directory.Exists(Path.GetDirectoryName(ListFile))
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(ListFile))
            If list Is Nothing Then File.Delete(ListFile) Else File.WriteAllText(ListFile, list)
            Dim form As New Form1()
            form.Show()
            form.TextBox0.Text = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Directory.CreateDirectory(Path.Combine(form.TextBox0.Text, "OkusuriZiten", "Patient"))
            Return form
        Finally
            If saved IsNot Nothing Then
                File.WriteAllText(ListFile, saved)
            ElseIf folderExisted Then
                File.Delete(ListFile)
            Else
                Directory.Delete(Path.GetDirectoryName(ListFile), True)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes each modal window it opens with the given result;
    ''' returns the texts of the message boxes it closed.
    ''' </summary>
    Function CloseDialogs(result As DialogResult, action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        messages.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                        dialog.DialogResult = result
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

End Module
