''' <summary>
''' Checks how Form1 behaves without a valid licence: a missing licence file at start, an
''' unregistered copy editing either grid, an expired state forced through a private field, a
''' cancelled licence entry, and the contact form. The guard answers an unregistered edit by closing
''' the shared window. Kapanis cancels that close and counts it, so the run goes on and the test can
''' require exactly one close. Registration is switched by writing Label38's text directly. The
''' unregistered-edit and expired tests undo their change before their run ends.
''' </summary>
Public Class LicenceTests
    Private Shared Sub Kapanis(ByVal f As Dorsavo.Form1, ByVal kapanan As List(Of Boolean))
        ' The guard closes the window; the test keeps it open to go on, and notes the attempt.
        AddHandler f.FormClosing, Sub(s, e)
                                      kapanan.Add(True)
                                      e.Cancel = True
                                  End Sub
    End Sub

    <Fact>
    Public Sub Start_WithoutALicenceFileTellsSoAndStaysUnregistered()
        Program.Form1()
        ' The first message seen is the one about the missing licence file, and it names that
        ' file.
        Assert.Contains("Could not find file", Program.Seen(0))
        Assert.Contains("rubiksway.txt", Program.Seen(0))
    End Sub

    <Theory>
    <InlineData("DataGridView1")>
    <InlineData("DataGridView3")>
    Public Sub UnregisteredCopy_EditingDataShowsTheLicenceErrorAndCloses(ByVal grid As String)
        Dim kapanan As New List(Of Boolean)
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   ' Writing this text into the label is how the test makes the
                                   ' copy unregistered.
                                   f.Label38.Text = "User Not Registered"
                                   Dim tablo = If(grid = "DataGridView1", f.DataGridView1, f.DataGridView3)
                                   If grid = "DataGridView3" Then
                                       ' Answering 2 gives DataGridView3 the three columns Y, X1,
                                       ' X2 that the row "1 2 3" fills.
                                       Program.ClickTab(f.TabControl1, 2)
                                       Program.Answers.Enqueue("2")
                                       f.Button2.PerformClick()
                                   End If
                                   ' The close guard is attached only now, so only the close
                                   ' caused by the edit is counted.
                                   Kapanis(f, kapanan)
                                   Program.Type(tablo, If(grid = "DataGridView1", "1 2", "1 2 3"))
                                   ' A registered text is restored for later tests on the same
                                   ' window.
                                   f.Label38.Text = "Owner: Test Licence Type: Prefect Licence"
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("There is an error in your licence"))
        ' Exactly one close attempt is expected from the single typed row.
        Assert.Equal(1, kapanan.Count)
    End Sub

    <Fact>
    Public Sub ExpiredLicence_RefusesEveryCalculation()
        ' The flag is private, so it is read and written through reflection.
        Dim patlama = GetType(Dorsavo.Form1).GetField("lisanspatlamadurumu", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.Type(f.DataGridView1, "2 4", "3 6", "4 9")
                                   f.Temelistatistik.PerformClick()
                                   f.DataGridView1.Rows.Add("5", "11")
                                   ' It is set after a successful calculation and a new fourth
                                   ' row, so a refused calculation can be seen keeping the old
                                   ' count.
                                   patlama.SetValue(f, True)
                                   Try
                                       ' Buttons are enabled by hand so the guarded handlers are
                                       ' reached whatever state the tabs left them in.
                                       f.Temelistatistik.Enabled = True
                                       f.Temelistatistik.PerformClick()
                                       ' Still "3" although four rows are present, because the
                                       ' calculation was refused.
                                       Assert.Equal("3", f.n.Text)
                                       f.TabControl1.SelectTab(1)
                                       f.rh.Enabled = True
                                       f.rh.PerformClick()
                                       f.TabControl1.SelectTab(2)
                                       f.Button3.Enabled = True
                                       f.Button3.PerformClick()
                                   Finally
                                       ' Clearing the flag in Finally runs even when an assert
                                       ' fails, so later tests on the window do not see an expired
                                       ' licence.
                                       patlama.SetValue(f, False)
                                   End Try
                               End Sub)
        ' Three guarded clicks give two of the first message and one of the second; the test does
        ' not tie each message to a button.
        Assert.Equal(2, seen.Where(Function(m) m.Contains("You can't make any calculation, because you don't have licence.")).Count())
        Assert.Contains(seen, Function(m) m.Contains("Your licence is invalid, you cannot use that"))
    End Sub

    <Fact>
    Public Sub LicenceEntry_CancelledLeavesTheCopyUnregistered()
        Program.Run(Sub(f)
                        f.Label38.Text = "User Not Registered"
                        f.TabControl1.SelectTab(5)
                        Program.Replies.Enqueue(DialogResult.Cancel)
                        ' Cancelling the entry must leave the licence type empty and the label as
                        ' it was set.
                        f.lisansgir.PerformClick()
                        Assert.Equal({"", "User Not Registered"}, {f.lisansturu.Text, f.Label38.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub ContactForm_Opens()
        Program.Run(Sub(f)
                        f.TabControl1.SelectTab(5)
                        f.Button8.PerformClick()
                        ' Single fails if the click opened no contact form or more than one. The
                        ' form is closed again afterwards.
                        Dim iletisim = Application.OpenForms.OfType(Of Dorsavo.IletisimFormu).Single()
                        Assert.Equal("Contact Form", iletisim.Text)
                        Assert.True(iletisim.Visible)
                        iletisim.Close()
                    End Sub)
    End Sub
End Class
