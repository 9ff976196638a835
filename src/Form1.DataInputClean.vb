' Resets the form's data-entry state: the Button5 click handler removes every row from
' DataGridView1, blanks each result text box it lists and disables the buttons and controls that
' act on the data. The other handlers here have empty bodies.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DataGridView1.Rows.Clear()
        ' Button5 disables itself here, so the reset cannot be clicked again until other code
        ' enables it.
        Button5.Enabled = False
        Button6.Enabled = False

        n.Text = ""
        xkare.Text = ""
        ykare.Text = ""
        xy.Text = ""

        sadex.Text = ""
        sadey.Text = ""
        xort.Text = ""
        yort.Text = ""

        ssapmax.Text = ""
        ssapmay.Text = ""
        ossapmax.Text = ""
        ossapmay.Text = ""

        TextBox1.Text = ""
        TextBox2.Text = ""

        enkx.Text = ""
        enky.Text = ""

        dra.Text = ""
        drb.Text = ""
        drr.Text = ""
        drrkare.Text = ""
        drrkareyorum.Text = ""
        drdenklem.Text = ""

        ' Disabling these together with clearing the grid stops the statistics, regression and
        ' estimate controls from being used while the grid is empty.
        Temelistatistik.Enabled = False
        RegDenk.Enabled = False

        xtahmin.Enabled = False
        ytahmin.Enabled = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub crytahmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
