Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Any failing statement below is skipped and execution continues with the next one.
        On Error Resume Next

        TextBox1.Text = ""

        Dim filename As String

        Dim forward As Boolean

        If R1.Checked = True Then
            forward = True
        Else
            forward = False
        End If

        ' Only this test decides forward: it ends True unless R2 is checked.
        If R2.Checked = True Then
            forward = False
        Else
            forward = True
        End If

        If F1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim mydir As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(F1.SelectedPath)

        Dim myfile As System.IO.FileInfo

        ' Only files directly in the chosen folder are listed, sorted by name ascending.
        For Each myfile In mydir.GetFiles.OrderBy(Function(f) f.Name)

            If C1.Checked = True Then
                filename = myfile.Name
            Else
                ' Drops only the suffix: "a.b.txt" gives "a.b".
                filename = System.IO.Path.GetFileNameWithoutExtension(myfile.Name)
            End If

            If forward = True Then
                TextBox1.Text = TextBox1.Text & filename & vbNewLine
            Else
                ' Prepending each name reverses the sorted order, giving a descending list.
                TextBox1.Text = filename & vbNewLine & TextBox1.Text
            End If

        Next

        ' Every name was followed by vbNewLine, so cutting that many characters removes just the
        ' final break before copying.
        TextBox1.Text = Microsoft.VisualBasic.Left(TextBox1.Text, Len(TextBox1.Text) - Len(vbNewLine))
        Clipboard.SetText(TextBox1.Text)

    End Sub
End Class
