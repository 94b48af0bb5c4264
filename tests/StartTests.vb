Imports System.Windows.Forms
Imports Xunit

' The tests drive one set of Windows Forms windows at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainOpensForm1AsTheMainFormWithItsIcon()
        Dim seen As Form = Nothing
        Dim check As New Timer With {.Interval = 200}
        AddHandler check.Tick,
            Sub()
                check.Stop()
                ' Closing the one window ends Main only when it is the main form.
                seen = Application.OpenForms(0)
                seen.Close()
            End Sub
        check.Start()

        GetFileName.My.MyApplication.Main(New String() {})

        Assert.IsType(Of GetFileName.Form1)(seen)
        Assert.NotNull(seen.Icon)
    End Sub
End Class
