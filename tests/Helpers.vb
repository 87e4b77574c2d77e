Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps of the tests: a fresh copy of stubs/, and a click whose modal dialogs are answered.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' Copies stubs/ (or one folder of it) to a new temp folder and returns the copy's path.
    ''' </summary>
    Friend Function CopyStubs(Optional part As String = "") As String
        Dim source = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs", part)
        Dim target = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each file In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            Dim copy = Path.Combine(target, file.Substring(source.Length).TrimStart("/"c))
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        Return target
    End Function

    ''' <summary>
    ''' Runs act while every modal window (MsgBox, file or folder dialog) is answered (OK unless said), and returns
    ''' the texts of the message boxes shown, and "Dialog" for each showing of a file or folder dialog.
    ''' </summary>
    Friend Function Answering(act As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If text IsNot Nothing AndAlso f.DialogResult = DialogResult.None Then shown.Add(CStr(text.GetValue(f)))
                    If text Is Nothing Then shown.Add("Dialog")
                    ' A file dialog keeps the chosen file only when its Open button answers it.
                    Dim owner = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If answer = DialogResult.OK AndAlso owner IsNot Nothing AndAlso TypeOf owner.GetValue(f) Is FileDialog Then
                        f.AcceptButton.PerformClick()
                        Continue For
                    End If
                    ' A folder dialog is shown again with the answer of its last showing still set.
                    f.DialogResult = DialogResult.None
                    f.DialogResult = answer
                Next
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function
End Module
