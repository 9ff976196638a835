' Fills a regression ANOVA table when its tab is clicked, using sums of squares and counts held in
' form fields; tabs past the first need crrkare filled by an earlier calculation, or else the user
' is sent back to the first tab.
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TabControl3_Click(sender As Object, e As EventArgs) Handles TabControl3.Click
        ctftablo.Text = ""
        ctfyorum1.Text = ""
        ctfyorum2.Text = ""
        If TabControl3.SelectedIndex = 1 Then
            If crrkare.Text = "" Then
                MsgBox("Before analysis i need datas, please press calculate first.", MsgBoxStyle.Exclamation, "Empty Values")
                TabControl3.SelectTab(0)
            Else
                ' The regression sum of squares is total minus crSSH; degrees of freedom follow,
                ' e.g. cn = 10 and bagimsiz = 2 give 2, 7 and 9.
                ctSSH.Text = crSSH
                ctSSR.Text = crSST - crSSH
                ctSST.Text = crSST
                ctsdr.Text = bagimsiz
                ctsdh.Text = cn - bagimsiz - 1
                ctsdt.Text = cn - 1
                ctMSR.Text = Convert.ToDecimal(ctSSR.Text) / Convert.ToDecimal(ctsdr.Text)
                ' When cn - bagimsiz - 1 is zero, this Decimal division throws.
                ctMSH.Text = Convert.ToDecimal(ctSSH.Text) / Convert.ToDecimal(ctsdh.Text)
                ' Text values are converted to numbers implicitly here, so F and the root of the
                ' residual mean square are computed as Double.
                ctF.Text = ctMSR.Text / ctMSH.Text
                ctSYX.Text = (ctSSH.Text / ctsdh.Text) ^ (1 / 2)
            End If
        End If
        If TabControl3.SelectedIndex = 2 Then
            If crrkare.Text = "" Then
                MsgBox("Before analysis i need datas, please press calculate first.", MsgBoxStyle.Exclamation, "Empty Values")
                TabControl3.SelectTab(0)
            End If
        End If
        If TabControl3.SelectedIndex = 3 Then
            If crrkare.Text = "" Then
                MsgBox("Before analysis i need datas, please press calculate first.", MsgBoxStyle.Exclamation, "Empty Values")
                TabControl3.SelectTab(0)
            End If
        End If
        If TabControl3.SelectedIndex = 4 Then
            If crrkare.Text = "" Then
                MsgBox("Before analysis i need datas, please press calculate first.", MsgBoxStyle.Exclamation, "Empty Values")
                TabControl3.SelectTab(0)
            End If
        End If
    End Sub

End Class
