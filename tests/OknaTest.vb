<Collection("Program")>
Public Class OknaTest

    <Fact>
    Public Sub Nastavitve_Spremenijo_Podrobnosti()
        Nov_Zagon()
        Dodaj_Vnos(Date.Today, 2, "1000", "0", "0")
        Assert.Equal("2.04 g/kg in the blood", MAIN.Label22.Text)
        MAIN.NastavitveToolStripMenuItem.PerformClick()
        Dim Okno = Drink_Prog.My.MyProject.Forms.Nastavitve
        Assert.Equal("70", Okno.TextBox1.Text)
        Okno.TextBox1.Text = "50"
        Okno.ComboBox1.SelectedIndex = 1
        Okno.ComboBox2.SelectedIndex = 1
        Okno.Button1.PerformClick()
        Assert.False(Okno.Visible)
        ' 100 over 50 kg * 0.6 (female) is 3.33; US units show oz and per mille.
        Assert.Equal("3.33 ‰", MAIN.Label22.Text)
        Assert.Equal("33.8 oz", MAIN.Label2.Text)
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
        Assert.Equal("Version: " & Drink_Prog.My.MyProject.Application.Info.Version.ToString, Okno.Label2.Text)
        Assert.Equal("Unregistered copy", Okno.Label3.Text)
        Okno.Button1.PerformClick()
        Assert.False(Okno.Visible)
    End Sub
End Class
