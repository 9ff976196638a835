Public Class StartTests
    <Fact>
    Public Sub Start_ShowsEveryTabAndFillsTheTables()
        Dim sekmeler As New List(Of String)
        Dim satirlar As New List(Of Integer)
        Program.Run(Sub(f)
                        sekmeler.AddRange(f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                        satirlar.Add(f.fdgv1.Rows.Count)
                        satirlar.Add(f.ttdgv.Rows.Count)
                    End Sub)
        Assert.Equal({"Data Input", "Non-Linear Regression", "Multiple Regression", "Graph Plotting", "Tests", "About"}, sekmeler)
        Assert.Equal({35, 42}, satirlar)
    End Sub
End Class
