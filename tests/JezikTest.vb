Imports System.IO
Imports System.Xml.Linq

''' <summary>
''' Tests in one xUnit collection never run in parallel, which matters because they drive the same
''' MAIN form and shared program state.
''' </summary>
<Collection("Program")>
Public Class JezikTest

    ''' <summary>
    ''' This is the default instance from My.Forms, the same window that the menu item opens, so the
    ''' test can inspect its controls.
    ''' </summary>
    Private Shared ReadOnly Property Okno As Drink_Prog.Jezik_Ogled
        Get
            Return Drink_Prog.My.MyProject.Forms.Jezik_Ogled
        End Get
    End Property

    ''' <summary>
    ''' Single fails the test when no item, or more than one item, has this text. Selecting the item
    ''' is what fills the detail labels.
    ''' </summary>
    Private Shared Function Izberi(ByVal Ime As String) As ListViewItem
        Dim Postavka = Okno.ListView1.Items.Cast(Of ListViewItem).Single(Function(p) p.Text = Ime)
        Postavka.Selected = True
        Return Postavka
    End Function

    <Fact>
    Public Sub Seznam_in_Podrobnosti_Jezikov()
        Nov_Zagon()
        MAIN.JezikToolStripMenuItem.PerformClick()
        ' The items are ordered before the comparison, so the list order of the window does not
        ' matter.
        Assert.Equal({"English|lang_eng.s3db", "Slovenščina|lang_slo.s3db"}, Okno.ListView1.Items.Cast(Of ListViewItem).Select(Function(p) p.Text & "|" & p.SubItems(1).Text).OrderBy(Function(t) t))
        Izberi("Slovenščina")
        Assert.Equal("Language: Slovenščina", Okno.Label5.Text)
        Assert.Equal("Last updated: 2026-12-15", Okno.Label7.Text)
        Assert.Equal("Slovenska besedila programa.", Okno.RichTextBox1.Text)
        Okno.Close()
    End Sub

    <Fact>
    Public Sub Slovenscina_Velja_Takoj_in_ob_Naslednjem_Zagonu()
        Nov_Zagon()
        ' One entry is added so that the list table has a row whose day names can be checked after
        ' the switch.
        Dodaj_Vnos(New Date(Date.Today.Year, 1, 1), 1, "100", "0", "0")
        MAIN.JezikToolStripMenuItem.PerformClick()
        Izberi("Slovenščina")
        Okno.Button1.PerformClick()
        Assert.False(Okno.Visible)
        Assert.Equal("Dodaj", MAIN.ToolStripButton3.Text)
        Assert.Equal("Datum", MAIN.DataGridView3.Columns(1).HeaderText)
        ' After the switch, the stored day number must still match the entry's date.
        Assert.Equal(New Date(Date.Today.Year, 1, 1).DayOfWeek, CType(CInt(Baza.Tabela_Seznam.Rows(0)("dan_stevilka")), DayOfWeek))
        Assert.Contains(Baza.Tabela_Seznam.Rows(0)("dan_beseda"), {"Ponedeljek", "Torek", "Sreda", "Četrtek", "Petek", "Sobota", "Nedelja"})
        ' The saved settings hold the choice and every other setting as it was.
        Dim Shranjeno = XDocument.Load(Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).Single(Function(d) d.Contains("xunit.console.exe_")))
        Dim Vrednost = Function(Ime As String) Shranjeno.Descendants("setting").Single(Function(n) n.Attribute("name").Value = Ime).Element("value").Value.Trim()
        Assert.Equal("lang_slo.s3db", Vrednost("Prog_Jezik_Datoteka"))
        Assert.Equal("41,5", Vrednost("Prog_Drzavno_Povprecje_Vino"))
        Assert.Equal("70", Vrednost("User_Teza"))
        ' Prazna_Mapa:=False restarts without clearing the saved data, so the language must come
        ' back from the saved settings.
        Nov_Zagon(Prazna_Mapa:=False)
        Assert.Equal("lang_slo.s3db", Drink_Prog.My.MySettings.Default.Prog_Jezik_Datoteka)
        Assert.Equal("Leto:", MAIN.ToolStripLabel2.Text)
    End Sub
End Class
