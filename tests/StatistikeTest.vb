<Collection("Program")>
Public Class StatistikeTest

    Private Shared ReadOnly Property Okno As Drink_Prog.Statistike_Ogled
        Get
            Return Drink_Prog.My.MyProject.Forms.Statistike_Ogled
        End Get
    End Property

    ''' <summary>Five entries of one year, added in this order: the gaps between them (in day of
    ''' year) are 5, 74, 1, 105 and 170.</summary>
    Private Shared Sub Vnosi_Leta(ByVal Leto As Integer)
        Dodaj_Vnos(New Date(Leto, 1, 5), 1, "200", "0", "0")
        Dodaj_Vnos(New Date(Leto, 3, 20), 2, "0", "500", "0")
        Dodaj_Vnos(New Date(Leto, 3, 21), 3, "0", "0", "40")
        Dodaj_Vnos(New Date(Leto, 7, 4), 5, "300", "1000", "100")
        Dodaj_Vnos(New Date(Leto, 12, 21), 4, "100", "0", "0")
    End Sub

    <Fact>
    Public Sub Letne_Statistike()
        Nov_Zagon()
        Vnosi_Leta(2026)
        MAIN.ToolStripComboBox1.SelectedItem = "2026"
        MAIN.LetneStatistikeToolStripMenuItem.PerformClick()
        Assert.True(Okno.Visible)
        Assert.Equal("Statistics for the year 2026", Okno.Text)
        Assert.True(Okno.LinkLabel1.Visible)
        ' 5 January and 21 December 2026 are Mondays, 20 March a Friday, 21 March and 4 July Saturdays.
        Assert.Equal("02x  [40.0 %]", Okno.Label55.Text)
        Assert.Equal("00x  [00.0 %]", Okno.Label56.Text)
        Assert.Equal("01x  [20.0 %]", Okno.Label59.Text)
        Assert.Equal("02x  [40.0 %]", Okno.Label60.Text)
        Assert.Equal({2.0, 0, 0, 0, 1, 2, 0}, Enumerable.Range(0, 7).Select(Function(i) Okno.Chart5.Value(0, i)))
        ' Seasons: 21 March is spring, 20 March and 5 January winter, 21 December winter again.
        Assert.Equal("01x  [20.0 %]", Okno.Label129.Text)
        Assert.Equal("01x  [20.0 %]", Okno.Label136.Text)
        Assert.Equal("00x  [00.0 %]", Okno.Label137.Text)
        Assert.Equal("03x  [60.0 %]", Okno.Label138.Text)
        Assert.Equal("01 days", Okno.Label157.Text)
        Assert.Equal("170 days", Okno.Label156.Text)
        Assert.Equal("Average level: 3.0", Okno.Label79.Text)
        Assert.StartsWith("Wine: 1.0 dL;  Beer: 0.0 dL;", Okno.Label127.Text)
        ' A day's share of 600 mL of wine a year at 10 %: 1.64 mL, 0.209 mL of pure alcohol.
        Assert.Equal("0.209 mL  [0.02 standard drinks]", Okno.Label184.Text)
        Okno.Close()
    End Sub

    <Fact>
    Public Sub Skupne_Statistike_za_Preverjanjem_Registracije()
        Nov_Zagon()
        Vnosi_Leta(2025)
        Dodaj_Vnos(New Date(2024, 6, 1), 2, "250", "0", "0")
        Dim Odgovori = Sporocila(Sub() MAIN.SkupneStatistikeToolStripMenuItem.PerformClick())
        Assert.Equal({"Overall statistics are available in the registered version only."}, Odgovori)
        Assert.False(Drink_Prog.My.MyProject.Forms.m_Statistike_Ogled IsNot Nothing AndAlso Okno.Visible)
        Statistike.Skupne_Statistike = True
        Drink_Prog.My.MySettings.Default.Prog_Metricni_Sistem = False
        Statistike.Osvezi_Nastavitve()
        Okno.Show()
        Assert.Equal("Statistics for the last 2 years", Okno.Text)
        Assert.Equal(6, Statistike.Tabela_Skupni_Vnosi.Rows.Count)
        ' One point a past year, the oldest first.
        Assert.Equal({"2024", "2025"}, {Okno.Chart13.Legend(0), Okno.Chart13.Legend(1)})
        Assert.Equal({1.0, 5.0}, {Okno.Chart13.Value(0, 0), Okno.Chart13.Value(0, 1)})
        Assert.Equal("02x  [33.3 %]", Okno.Label61.Text)
        ' Each year's gaps are its own: the turn from 2025 back to 2024 gives no negative gap.
        Assert.Equal("01 days", Okno.Label157.Text)
        Assert.Equal("170 days", Okno.Label156.Text)
        ' A day's beer over 2 years: 1500 mL / 2 / 365 = 2.05 mL = 0.07 oz.
        Assert.Equal("0.07 oz", Okno.Label19.Text)
        Assert.Equal("0.005 oz  [0.01 standard drinks]", Okno.Label184.Text)
        Okno.Close()
    End Sub

    <Fact>
    Public Sub Letne_Statistike_Novega_Leta()
        Nov_Zagon()
        Okno.Close()
        Dodaj_Vnos(New Date(2023, 2, 14), 3, "100", "330", "0")
        Drink_Prog.My.MySettings.Default.Prog_Metricni_Sistem = False
        Statistike.Osvezi_Nastavitve()
        MAIN.ToolStripComboBox1.SelectedItem = "2023"
        MAIN.LetneStatistikeToolStripMenuItem.PerformClick()
        Assert.Equal("Statistics for the year 2023", Okno.Text)
        Assert.Equal("01x  [100.0 %]", Okno.Label138.Text)
        ' 330 mL of beer a year is 0.90 mL, 0.03 oz, a day.
        Assert.Equal("0.03 oz", Okno.Label19.Text)
        Okno.Close()
    End Sub
End Class
