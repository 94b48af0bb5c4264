Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ' Shows a new Form1, presses 选择路径 and accepts the folder in the dialog.
    Private Shared Function ChooseFolder(folder As String, Optional reverse As Boolean = False, Optional suffix As Boolean = False) As String
        ' Using disposes the form after the click returns, so each call starts from a new form
        ' with default options.
        Using form As New GetFileName.Form1
            form.Show()
            form.R2.Checked = reverse
            form.C1.Checked = suffix
            form.F1.SelectedPath = folder
            Return PressAndAnswer(form, True)
        End Using
    End Function

    ' Presses 选择路径 on a shown Form1 and answers the folder dialog with its accept or cancel button; returns the text box.
    Private Shared Function PressAndAnswer(form As GetFileName.Form1, accept As Boolean) As String
        ' The button click blocks while the dialog is modal, so this timer is started beforehand
        ' and its Tick runs inside the dialog's message loop every 200 ms.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                ' Any open form other than the test's own form is taken to be the dialog.
                For Each dialog As Form In Application.OpenForms
                    If dialog IsNot form Then
                        ' Stopping before the click makes the timer answer the dialog only once.
                        answer.Stop()
                        If accept Then dialog.AcceptButton.PerformClick() Else dialog.CancelButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        answer.Start()
        form.Button1.PerformClick()
        ' Reached only after the dialog has closed and the click has returned.
        answer.Dispose()
        Return form.TextBox1.Text
    End Function

    Private Shared Function MakeFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' Four empty files: "a.b.txt" checks that only the last suffix is dropped, "c" has no
        ' suffix, and the written order differs from name order.
        For Each name As String In {"d.log", "b.txt", "c", "a.b.txt"}
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    <Fact>
    Public Sub ListsNamesWithoutSuffixInNameOrderAndCopiesThem()
        Dim text As String = ChooseFolder(MakeFolder())

        ' Name order a.b.txt, b.txt, c, d.log, with suffixes stripped, gives a.b, b, c, d.
        Assert.Equal(String.Join(vbNewLine, "a.b", "b", "c", "d"), text)
        Assert.Equal(text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ListsFullNamesInReverseNameOrderWithSuffix()
        Dim text As String = ChooseFolder(MakeFolder(), reverse:=True, suffix:=True)

        Assert.Equal(String.Join(vbNewLine, "d.log", "c", "b.txt", "a.b.txt"), text)
    End Sub

    <Fact>
    Public Sub CancelledDialogListsNothingAndKeepsTheClipboard()
        Using form As New GetFileName.Form1
            form.Show()
            Assert.Equal("", PressAndAnswer(form, False))

            ' A successful pick fills the text box and the clipboard, and the clipboard is then
            ' overwritten so the next cancel shows whether it is touched.
            form.F1.SelectedPath = MakeFolder()
            PressAndAnswer(form, True)
            Clipboard.SetText("copied since")

            ' The cancel empties the text box even though it held the earlier listing.
            Assert.Equal("", PressAndAnswer(form, False))
            Assert.Equal("copied since", Clipboard.GetText())
        End Using
    End Sub
End Class
