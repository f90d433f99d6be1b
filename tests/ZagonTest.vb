Imports System.IO

<Collection("Program")>
Public Class ZagonTest

    <Fact>
    Public Sub Prvi_Zagon_Ustvari_Bazo_in_Angleske_Napise()
        Nov_Zagon()
        ' A first start in an empty folder must create again both files that Nov_Zagon deleted.
        Assert.True(File.Exists(Path.Combine(Mapa, "Baza.s3db")))
        Assert.True(File.Exists(Path.Combine(Mapa, "drinkprog.dll")))
        Assert.Contains(Date.Now.Year.ToString, MAIN.ToolStripComboBox1.Items.Cast(Of String))
        ' The current year is both listed and preselected.
        Assert.Equal(Date.Now.Year.ToString, MAIN.ToolStripComboBox1.SelectedItem)
        Assert.Equal("Add", MAIN.ToolStripButton3.Text)
        Assert.Equal("Year:", MAIN.ToolStripLabel2.Text)
        Assert.Equal(0, Baza.Tabela_Seznam.Rows.Count)
        Assert.False(MAIN.Prog_Registracija)
        Assert.True(MAIN.PictureBox2.Visible)
    End Sub

    <Fact>
    Public Sub Sporocilo_Neznane_Stevilke()
        Nov_Zagon()
        ' An unknown message number returns a text that names the number instead of throwing.
        Assert.Equal("#999 missing!", Jezik.Sporocilo(999))
    End Sub

    <Fact>
    Public Sub Manjkajoca_Jezikovna_Datoteka_Nalozi_Anglescino()
        Nov_Zagon()
        Drink_Prog.My.MySettings.Default.Prog_Jezik_Datoteka = "lang_ni.s3db"
        ' A language file that does not exist makes loading fall back to English, which message 2
        ' shows.
        Jezik.Nalozi_Izbran_Jezik()
        Assert.Equal("Add", Jezik.Sporocilo(2))
    End Sub

    <Fact>
    Public Sub Registracija_Zavrne_Vsako_Serijsko()
        Nov_Zagon()
        ' With no saved serial the stored value is empty, and both an empty and a formatted serial
        ' are refused.
        Assert.Equal("", Serijska.Dobi_Shranjeno_Serijsko())
        Assert.False(Serijska.Preveri_Registracijo(""))
        Assert.False(Serijska.Preveri_Registracijo("ABCD-1234-EFGH-5678"))
    End Sub
End Class
