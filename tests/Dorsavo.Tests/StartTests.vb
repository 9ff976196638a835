''' <summary>
''' Checks the program's first state on the form's thread: the six tab titles in order, the row
''' counts of the two tables filled at start, and that the data-input controls lie inside the first
''' tab page and their group boxes.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_ShowsEveryTabAndFillsTheTables()
        Dim sekmeler As New List(Of String)
        Dim satirlar As New List(Of Integer)
        Program.Run(Sub(f)
                        sekmeler.AddRange(f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                        satirlar.Add(f.fdgv1.Rows.Count)
                        satirlar.Add(f.ttdgv.Rows.Count)
                        ' Bounds are in the parent's client coordinates, so a control that reaches
                        ' past the page edge fails here and the message names it.
                        For Each parca As Control In {f.DataGridView1, f.GroupBox1, f.GroupBox2, f.Button1, f.Button5, f.Button6, f.veriduzenle}
                            Assert.Same(f.TabPage1, parca.Parent)
                            Assert.True(f.TabPage1.ClientRectangle.Contains(parca.Bounds), parca.Name)
                        Next
                        Assert.Same(f.GroupBox1, f.Temelistatistik.Parent)
                        Assert.Same(f.GroupBox2, f.drdenklem.Parent)
                    End Sub)
        Assert.Equal({"Data Input", "Non-Linear Regression", "Multiple Regression", "Graph Plotting", "Tests", "About"}, sekmeler)
        Assert.Equal({35, 42}, satirlar)
    End Sub
End Class
