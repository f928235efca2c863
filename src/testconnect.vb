'Overi, ze server se soubory ke stazeni odpovida; s proxy serverem se nejdriv zadaji jeho udaje
Public Class testconnect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the three proxy rows; it is shown only while the main form's proxy check box is
    ''' ticked.
    ''' </summary>
    Friend pnlProxy As New Panel
    Friend txtServer As New TextBox
    Friend txtJmeno As New TextBox
    Friend txtHeslo As New TextBox
    Friend lblStav As New Label
    Friend WithEvents btnTest As New Button
    Friend btnZrusit As New Button

    Public Sub New()
        Dim popisky() As String = {"Proxy server:", "Jméno / Name:", "Heslo / Password:"}
        Dim pole() As TextBox = {txtServer, txtJmeno, txtHeslo}
        ' Rows are 26 pixels apart, with each box 3 pixels above its label; the password row (i =
        ' 2) has its label at y 67 and its box from 64 to 84, inside the 90-pixel panel.
        For i As Integer = 0 To 2
            pnlProxy.Controls.Add(New Label With {.Text = popisky(i), .Location = New Point(12, 15 + i * 26), .AutoSize = True})
            pole(i).SetBounds(130, 12 + i * 26, 255, 20)
            pnlProxy.Controls.Add(pole(i))
        Next
        txtHeslo.PasswordChar = "*"c
        pnlProxy.SetBounds(0, 0, 400, 90)
        lblStav.SetBounds(12, 95, 376, 50)
        btnTest.SetBounds(200, 150, 90, 28)
        btnTest.Text = "TEST"
        btnZrusit.SetBounds(298, 150, 90, 28)
        ' Cancel, or Esc through CancelButton, closes the dialog with a result other than OK, so
        ' Hlavni's method step stays where it is.
        btnZrusit.DialogResult = DialogResult.Cancel
        Controls.AddRange({pnlProxy, lblStav, btnTest, btnZrusit})

        CancelButton = btnZrusit
        ClientSize = New Size(400, 190)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Test"
    End Sub

    'Pri kazdem zobrazeni (dialog se pouziva opakovane, Shown prijde jen poprve)
    Private Sub testconnect_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the dialog hides, and the fields must not be reset or the
        ' test rerun then.
        If Visible = False Then Return
        lblStav.Text = ""
        btnZrusit.Text = Hlavni.Predchozi
        pnlProxy.Visible = Hlavni.chkProxy.Checked
        If Hlavni.chkProxy.Checked Then
            txtServer.Text = Hlavni.ProxyServer
            txtJmeno.Text = Hlavni.ProxyJmeno
            txtHeslo.Text = Hlavni.ProxyPass
        Else
            ' Without a proxy the test runs as soon as the dialog appears; on success, Otestuj
            ' sets DialogResult to OK, which ends the dialog.
            Hlavni.MameProxy = False
            Otestuj()
        End If
    End Sub

    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        ' The typed proxy details are written back to Hlavni and MameProxy is set, so NastavProxy
        ' uses them for this test and for the later size checks and downloads.
        If Hlavni.chkProxy.Checked Then
            Hlavni.ProxyServer = txtServer.Text
            Hlavni.ProxyJmeno = txtJmeno.Text
            Hlavni.ProxyPass = txtHeslo.Text
            Hlavni.MameProxy = True
        End If
        Otestuj()
    End Sub

    'Zepta se na velikost programu pro zvoleny typ instalace; odpoved nad 0 znamena, ze spojeni funguje
    Private Sub Otestuj()
        Dim link As String = If(Hlavni.FullInstall, Hlavni.LinkProgram_Full, Hlavni.LinkProgram_Omez)
        ' CheckSizeOnWeb returns 0 on any failure, and an empty or unknown length also fails this
        ' check, so the dialog stays open with the NoConnect text.
        If Hlavni.CheckSizeOnWeb(link) > 0 Then
            Hlavni.DetailLog("Spojení se serverem funguje", link)
            DialogResult = DialogResult.OK
        Else
            lblStav.Text = Hlavni.NoConnect
        End If
    End Sub
End Class
