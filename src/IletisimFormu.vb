''' <summary>
''' The Contact Form that the About tab's Button8 opens. Its caller only shows it.
''' </summary>
Public Class IletisimFormu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Contact Form"
    End Sub
End Class
