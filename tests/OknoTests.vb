'Vlajky jazyka, ovladani okna a tlacitko slozky
Public Class OknoTests

    ''' <summary>
    ''' The flags are clicked through Klikni, which raises Click on any control type. A switch
    ''' retranslates texts on hidden steps (lblStazenoSQL, chkFPortex) as well as the heading of the
    ''' visible step. Switching to EN is logged.
    ''' </summary>
    <Fact>
    Public Sub VlajkyPrepnouTextyNaKrokuKteryJeVidet()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            Pruvodce.Klikni(f.NastavCZ)
            Assert.Equal("CZ", f.PouzivanyJazyk)
            Assert.Equal("VÍTEJTE", f.lblMenuProgress.Text)
            Assert.Equal("VÍTEJTE", f.lblVitejte.Text)
            Assert.Equal("DALŠÍ", f.nextWelcome.Text)
            Assert.Equal("Staženo", f.lblStazenoSQL.Text)
            Assert.Equal("Spustit Kovy", f.chkFPortex.Text)
            Assert.True(f.WelcomeMessageCZ.Visible)
            Assert.False(f.WelcomeMessageEN.Visible)
            f.nextWelcome.PerformClick()
            ' On step 2 the EN flag must change the button and label texts without moving to
            ' another step.
            Pruvodce.Klikni(f.NastavEN)
            Assert.Equal(2, f.CisloProgresiku)
            Assert.Equal("INSTALL METHOD", f.lblMenuProgress.Text)
            Assert.Equal("BACK", f.backMethod.Text)
            Assert.Equal("Installed", f.lblInstalled4.Text)
            Pruvodce.Klikni(f.NastavCZ)
            Assert.Equal("ZPŮSOB INSTALACE", f.lblMenuProgress.Text)
            Assert.Contains("Změna jazyka: EN", p.Log())
        End Using
    End Sub

    ''' <summary>
    ''' btnPatch opens a folder dialog that starts from the current txtPatch. Confirming with OK
    ''' yields the chosen folder plus "Kovy32", so /tmp becomes /tmp/Kovy32. The buttons are found
    ''' by caption through Tlacitko.
    ''' </summary>
    <Fact>
    Public Sub TlacitkoSlozkyPridaSlozkuProgramu()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            f.nextWelcome.PerformClick()
            f.txtPatch.Text = "/tmp"
            Pruvodce.PriDialogu(Sub(d) Pruvodce.Tlacitko(d, "OK").PerformClick())
            f.btnPatch.PerformClick()
            Assert.Equal("/tmp/Kovy32", f.txtPatch.Text)
            ' Cancel leaves the text unchanged, so "Kovy32" is not appended a second time.
            Pruvodce.PriDialogu(Sub(d) Pruvodce.Tlacitko(d, "Cancel").PerformClick())
            f.btnPatch.PerformClick()
            Assert.Equal("/tmp/Kovy32", f.txtPatch.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Clicking vypnout must raise a modal confirmation. Answering No keeps the window open and
    ''' visible.
    ''' </summary>
    <Fact>
    Public Sub VypnoutSeZeptaANaNeZustane()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            Dim zeptal As Boolean = False
            Pruvodce.PriDialogu(Sub(d)
                                    zeptal = True
                                    d.DialogResult = DialogResult.No
                                End Sub)
            Pruvodce.Klikni(f.vypnout)
            Assert.True(zeptal)
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MinimalizaceATazeniZahlavi()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            ' OnMouseDown and OnMouseMove are protected, so they are called through reflection to
            ' simulate a drag on the Panel1 title area.
            Dim mys As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim pohyb As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim puvodni As Point = f.Location
            mys.Invoke(f.Panel1, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
            ' With the left button held, moving from (10,10) to (30,25) shifts the form by
            ' (20,15). A move with no button pressed must not shift it.
            pohyb.Invoke(f.Panel1, {New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0)})
            Assert.Equal(New Point(puvodni.X + 20, puvodni.Y + 15), f.Location)
            pohyb.Invoke(f.Panel1, {New MouseEventArgs(MouseButtons.None, 0, 80, 80, 0)})
            Assert.Equal(New Point(puvodni.X + 20, puvodni.Y + 15), f.Location)
            Pruvodce.Klikni(f.minimize)
            'Stav okna hlasi spravce oken (openbox), az zpravu zpracuje
            Dim konec As Date = Now.AddSeconds(5)
            Do While f.WindowState <> FormWindowState.Minimized And Now < konec
                Application.DoEvents()
            Loop
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
        End Using
    End Sub
End Class
