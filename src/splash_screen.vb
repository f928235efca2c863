'Uvodni obrazovka: jen nazev aplikace
Public Class splash_screen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole window in code: a borderless, centred 400 by 150 form kept off the taskbar,
    ''' showing only the application title in bold, centred and filling the form.
    ''' </summary>
    Public Sub New()
        Dim lblNazev As New Label
        lblNazev.Dock = DockStyle.Fill
        lblNazev.TextAlign = ContentAlignment.MiddleCenter
        lblNazev.Font = New Font("Microsoft Sans Serif", 24.0!, FontStyle.Bold)
        lblNazev.Text = My.Application.Info.Title
        Controls.Add(lblNazev)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(400, 150)
        ShowInTaskbar = False
    End Sub
End Class
