' Each equation-type option, when its checked state changes, shows that equation's picture in
' PictureBox2, runs Button9's Click handler once, and then disables Button9.
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Formülleri oluştur"
    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as checking, so this runs on both changes and the
    ''' picture shown is whichever handler ran last.
    ''' </summary>
    Private Sub tustel_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles tustel.CheckedChanged
        PictureBox2.Image = My.Resources.TersUstelDenklem
        ' PerformClick raises Click only while Button9 is enabled, so it must come before the
        ' disable below.
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub log_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles log.CheckedChanged
        PictureBox2.Image = My.Resources.LogDenklemi

        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub tlog_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles tlog.CheckedChanged
        PictureBox2.Image = My.Resources.TersLogDenklem

        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub kok_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles kok.CheckedChanged
        PictureBox2.Image = My.Resources.KokDenklemi

        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub kars_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles kars.CheckedChanged
        PictureBox2.Image = My.Resources.KarsilikliDenklem

        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    ''' <summary>
    ''' Same picture, click and disable order as above.
    ''' </summary>
    Private Sub hiper_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles hiper.CheckedChanged
        PictureBox2.Image = My.Resources.HiperbolikDenklem

        Button9.PerformClick()
        Button9.Enabled = False
    End Sub
#End Region

End Class
