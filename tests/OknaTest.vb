Imports System.IO

''' <summary>
''' Joins the shared "Program" collection, so these tests run one at a time against the same default
''' form instances, each starting from the state Nov_Zagon sets up.
''' </summary>
<Collection("Program")>
Public Class OknaTest

    <Fact>
    Public Sub Nastavitve_Spremenijo_Podrobnosti()
        Nov_Zagon()
        Dodaj_Vnos(Date.Today, 2, "1000", "0", "0")
        ' This first reading uses the 70 kg male defaults, so the later check can show that only
        ' the settings changed the result.
        Assert.Equal("2.04 g/kg in the blood", MAIN.Label22.Text)
        MAIN.NastavitveToolStripMenuItem.PerformClick()
        Dim Okno = Drink_Prog.My.MyProject.Forms.Nastavitve
        ' 70 is what a first start shows, since Nov_Zagon leaves no user.config behind.
        Assert.Equal("70", Okno.TextBox1.Text)
        Okno.TextBox1.Text = "50"
        Okno.ComboBox1.SelectedIndex = 1
        Okno.ComboBox2.SelectedIndex = 1
        ' After Button1 the window must be hidden and MAIN's labels already recomputed, without
        ' any further call from the test.
        Okno.Button1.PerformClick()
        Assert.False(Okno.Visible)
        ' 100 over 50 kg * 0.6 (female) is 3.33; US units show oz and per mille.
        Assert.Equal("3.33 ‰", MAIN.Label22.Text)
        ' 1000 mL at 0.0338 oz per mL is 33.8 oz.
        Assert.Equal("33.8 oz", MAIN.Label2.Text)
        ' Reload discards the in-memory values and rereads the saved ones, so these checks pass
        ' only if Button1 wrote the settings out.
        Drink_Prog.My.MySettings.Default.Reload()
        Assert.Equal(50D, Drink_Prog.My.MySettings.Default.User_Teza)
        Assert.False(Drink_Prog.My.MySettings.Default.User_Spol)
        Assert.False(Drink_Prog.My.MySettings.Default.Prog_Metricni_Sistem)
    End Sub

    <Fact>
    Public Sub Nastavitve_Zavrnejo_Neveljavno_Tezo()
        Nov_Zagon()
        MAIN.NastavitveToolStripMenuItem.PerformClick()
        Dim Okno = Drink_Prog.My.MyProject.Forms.Nastavitve
        Okno.TextBox1.Text = "sedemdeset"
        ' The message box is answered by Sporocila's timer; an unparsable weight must leave the
        ' window open and the stored weight at 70.
        Assert.Equal({"The value you entered is not a number."}, Sporocila(Sub() Okno.Button1.PerformClick()))
        Assert.True(Okno.Visible)
        Assert.Equal(70D, Drink_Prog.My.MySettings.Default.User_Teza)
    End Sub

    <Fact>
    Public Sub O_Programu()
        Nov_Zagon()
        MAIN.ToolStripButton1.PerformClick()
        Dim Okno = Drink_Prog.My.MyProject.Forms.Oprog
        Assert.Equal("About", Okno.Text)
        ' The label must match the running assembly's version at run time.
        Assert.Equal("Version: " & Drink_Prog.My.MyProject.Application.Info.Version.ToString, Okno.Label2.Text)
        Assert.Equal("Unregistered copy", Okno.Label3.Text)
        Okno.Button1.PerformClick()
        Assert.False(Okno.Visible)
    End Sub

    <Fact>
    Public Sub Naslov_v_Vrstici_Stanja_Gre_v_xdg_open()
        Nov_Zagon()
        ' A stand-in xdg-open, first on PATH, appends the address it is given to a file.
        Dim Mapa_Odpiralca = Path.Combine(Path.GetTempPath(), "xdg_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Mapa_Odpiralca)
        Dim Zapis = Path.Combine(Mapa_Odpiralca, "naslovi.txt")
        Dim Odpiralec = Path.Combine(Mapa_Odpiralca, "xdg-open")
        ' The script appends its first argument and a newline, so the wait below ends only once a
        ' whole line is written.
        File.WriteAllText(Odpiralec, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Zapis & """" & vbLf)
        ' File.WriteAllText gives no execute permission, and without it the script could not be
        ' run from PATH.
        Process.Start("chmod", "+x " & Odpiralec).WaitForExit()
        Dim Pot = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Mapa_Odpiralca & ":" & Pot)
        Try
            MAIN.ToolStripStatusLabel2.PerformClick()
            ' The opener runs as a separate process, so the test polls every 50 ms for up to 10
            ' seconds instead of assuming it has finished.
            Dim Konec = Date.Now.AddSeconds(10)
            Do Until (File.Exists(Zapis) AndAlso File.ReadAllText(Zapis).EndsWith(vbLf)) OrElse Date.Now > Konec
                Threading.Thread.Sleep(50)
            Loop
            Assert.Equal(MAIN.Prog_Page_URL & vbLf, File.ReadAllText(Zapis))
            ' Opening the address must not close the main window.
            Assert.Contains(MAIN, Application.OpenForms.Cast(Of Form))
        Finally
            ' PATH is restored in Finally so that later tests in this process cannot pick up the
            ' script.
            Environment.SetEnvironmentVariable("PATH", Pot)
            Directory.Delete(Mapa_Odpiralca, True)
        End Try
    End Sub
End Class
