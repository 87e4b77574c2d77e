' On load, the user picks a file through ModCheckFolder1, and its folder is shown. CheckFile then
' loads that file as XML. For each File element, it resolves the filename attribute against that
' folder, collapses every "..\" step, and shows the result. explode2String does the folder
' trimming for both the parent folder and the ".." collapse. GetFiles separately walks a directory
' tree and shows each file path.
Imports System.Xml.Linq

Public Class Console
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    Private Sub Console_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If ModCheckFolder1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Taking the file name off the full path leaves the folder with its trailing
            ' backslash.
            Dim path As String = Replace(Replace(ModCheckFolder1.FileName, ModCheckFolder1.SafeFileName, ""), "/", "\")
            MsgBox(path)
            Dim parentFolder$ = explode2String(path, "\", 2)
            MsgBox(parentFolder)
            CheckFile(ModCheckFolder1.FileName)
        End If


    End Sub
    ''' <summary>
    ''' Splits on the delimiter, keeps all but the last count pieces and rejoins them, each followed
    ''' by the delimiter. For "C:\a\b\", "\" and 2, the pieces are C:, a, b and an empty one, giving
    ''' "C:\a\".
    ''' </summary>
    Function explode2String(vstring As String, delimiter As String, count As Integer) As String
        Dim ls() As String = Split(vstring, delimiter)
        ReDim Preserve ls(ls.Count - count - 1)
        vstring = ""
        For iy% = 0 To ls.Count - 1
            vstring = vstring & ls(iy) & delimiter
        Next
        Return vstring
    End Function
    Function CheckFile(vfile As String) As Boolean
        Dim path As String = Replace(Replace(vfile, IO.Path.GetFileName(vfile), ""), "/", "\")
        MsgBox(path)
        Dim xdoc As XDocument = XDocument.Load(vfile)
        For Each item As XElement In xdoc.Descendants("File")
            Dim filenLink As XAttribute = item.Attribute("filename")
            Dim reference$ = path & Replace(filenLink.Value, "/", "\")
            ' InStr gives the 1-based position of "..\", or 0 when there is none.
            Dim parentStep% = InStr(1, reference, "..\", CompareMethod.Text)

            If parentStep = 0 Then
            Else
                ' Each "..\" drops the folder before it, so the reference keeps its real folder.
                Do While parentStep > 0
                    ' For "C:\m\..\x.png", parentStep is 6, so "C:\m\" trims to "C:\" and "x.png"
                    ' is appended, giving "C:\x.png".
                    reference = explode2String(Strings.Left(reference, parentStep - 1), "\", 2) & Mid(reference, parentStep + 3)
                    parentStep = InStr(1, reference, "..\", CompareMethod.Text)
                Loop
            End If
            ' Cutting the folder prefix leaves each reference inside the model's folder relative to
            ' it; one outside it keeps its full path.
            reference = Replace(reference, path, "")
            MsgBox(reference)
        Next
        Return False
    End Function
    Public Sub GetFiles(ByVal path As String)
        For Each file As String In IO.Directory.GetFiles(path)

            Try

                MsgBox(file)

            Catch ex As Exception

            End Try

        Next

        ' A failing subfolder is skipped so the walk goes on, and DoEvents keeps the form
        ' responsive between folders.
        For Each dir As String In IO.Directory.GetDirectories(path)

            Try

                GetFiles(dir)

            Catch ex As Exception

            End Try

            Application.DoEvents()
        Next
    End Sub

    Private Sub lb_console_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lb_console.SelectedIndexChanged

    End Sub
End Class
