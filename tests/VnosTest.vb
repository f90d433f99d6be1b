Imports System.Data.SQLite
Imports Microsoft.Win32

<Collection("Program")>
Public Class VnosTest

    ''' <summary>
    ''' Reads the year's table L_ plus the year straight from the program's database file, ordered
    ''' by id, apart from the program's own lists; Using closes the connection after each read.
    ''' </summary>
    Private Shared Function Vrstice(ByVal Leto As Integer) As DataTable
        Dim Tabela As New DataTable
        Using conn As New SQLiteConnection("Data Source=" & MAIN.Prog_Baza & ";Version=3;")
            ' The year is joined into the table name, so Fill throws for a year that has no table.
            Using da As New SQLiteDataAdapter("SELECT * FROM L_" & Leto & " ORDER BY id", conn)
                da.Fill(Tabela)
            End Using
        End Using
        Return Tabela
    End Function

    <Fact>
    Public Sub Dodaj_Vnos_Prikaze_Podrobnosti()
        Nov_Zagon()
        Dim Danes As Date = Date.Today
        Dodaj_Vnos(Danes, 3, "1000", "0", "0", "rojstni dan")
        Dim Tabela = Vrstice(Danes.Year)
        Assert.Equal(1, Tabela.Rows.Count)
        ' SQLite returns integer columns as Int64, hence 3L rather than 3.
        Assert.Equal(3L, Tabela.Rows(0)("stopnja"))
        Assert.Equal(1, MAIN.DataGridView3.Rows.Count)
        Assert.False(Vnos.Visible)
        ' The detail labels are checked only after Klikni_DataGrid, which the test calls as a
        ' click on the list would.
        MAIN.Klikni_DataGrid()
        Assert.Equal("10.0 dL", MAIN.Label2.Text)
        Assert.Equal("rojstni dan", MAIN.RichTextBox1.Text)
        ' 1000 mL of wine at 10 % is 127.4 mL of pure alcohol by the program's rule (/ 0.785).
        Assert.Equal("1.3 dL  [10.0 standard drinks]", MAIN.Label16.Text)
        Assert.Equal("10.0 h", MAIN.Label19.Text)
        ' 100 of alcohol over 70 kg * 0.7 (male) is 2.04 g/kg; breath is blood * 0.48.
        Assert.Equal("2.04 g/kg in the blood", MAIN.Label22.Text)
        ' 2.04 * 0.48 = 0.98.
        Assert.Equal("0.98 mg/L in exhaled air", MAIN.Label27.Text)
        Assert.Equal("Legal limit: 0.24 mg/L in exhaled air", MAIN.Label26.Text)
    End Sub

    <Fact>
    Public Sub Uredi_Vnos()
        Nov_Zagon()
        Dodaj_Vnos(Date.Today, 2, "200", "500", "0")
        MAIN.ToolStripButton2.PerformClick()
        ' ToolStripButton2 must open the editor in editing mode, filled from the stored row.
        Assert.True(Vnos.Uredi)
        Assert.Equal("500", Vnos.TextBox3.Text)
        Assert.True(Vnos.RadioButton2.Checked)
        ' 500 mL is shown with its litre value, 0.50 L.
        Assert.Equal("mL (0.50 L)", Vnos.Label20.Text)
        Vnos.TextBox3.Text = "330"
        Vnos.RadioButton4.Checked = True
        Vnos.Button1.PerformClick()
        Dim Tabela = Vrstice(Date.Today.Year)
        ' Still one row: editing replaces the entry instead of adding a second.
        Assert.Equal(1, Tabela.Rows.Count)
        Assert.Equal(330L, Tabela.Rows(0)("pivo"))
        Assert.Equal(4L, Tabela.Rows(0)("stopnja"))
        ' A date in another year moves the entry to that year's table.
        MAIN.ToolStripButton2.PerformClick()
        Vnos.MonthCalendar1.SetDate(New Date(Date.Today.Year - 1, 3, 1))
        Vnos.Button1.PerformClick()
        ' The current year's table is empty and last year's holds the row, so the move deletes as
        ' well as inserts.
        Assert.Equal(0, Vrstice(Date.Today.Year).Rows.Count)
        Assert.Equal(330L, Vrstice(Date.Today.Year - 1).Rows(0)("pivo"))
    End Sub

    <Fact>
    Public Sub Brisi_Vnos_po_Vprasanju()
        Nov_Zagon()
        Dodaj_Vnos(Date.Today, 1, "100", "0", "0")
        ' Answering No must keep the row; only the start of the question is checked, since the
        ' rest names the entry.
        Dim Odgovori = Sporocila(Sub() MAIN.ToolStripButton4.PerformClick(), DialogResult.No)
        Assert.Single(Odgovori)
        Assert.StartsWith("Delete the entry of", Odgovori(0))
        Assert.Equal(1, Vrstice(Date.Today.Year).Rows.Count)
        Sporocila(Sub() MAIN.ToolStripButton4.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, Vrstice(Date.Today.Year).Rows.Count)
        ' The list shown in MAIN must be emptied too, not only the database table.
        Assert.Equal(0, Baza.Tabela_Seznam.Rows.Count)
    End Sub

    <Fact>
    Public Sub Vnos_za_Novo_Leto_in_Izbira_Leta()
        Nov_Zagon()
        Dim Lani As New Date(Date.Today.Year - 1, 5, 1)
        Dodaj_Vnos(Lani, 2, "150", "0", "0")
        Assert.Contains(Lani.Year.ToString, MAIN.ToolStripComboBox1.Items.Cast(Of String))
        Assert.Equal(1, Vrstice(Lani.Year).Rows.Count)
        ' The list still shows the chosen year until another year is chosen.
        Assert.Equal(0, Baza.Tabela_Seznam.Rows.Count)
        MAIN.ToolStripComboBox1.SelectedItem = Lani.Year.ToString
        ' Choosing the year in the combo box reloads the list from that year's table.
        Assert.Equal(1, Baza.Tabela_Seznam.Rows.Count)
        Assert.Equal(Lani, CDate(Baza.Tabela_Seznam.Rows(0)("datum")))
        Assert.Equal("Thursday", Baza.Tabela_Seznam.Rows(0)("dan_beseda"))
    End Sub

    <Fact>
    Public Sub Ameriske_Enote_se_Shranijo_v_mL()
        Nov_Zagon()
        Drink_Prog.My.MySettings.Default.Prog_Metricni_Sistem = False
        ' Osvezi_Nastavitve follows the changed setting so that the switch takes effect before the
        ' entry is added.
        Statistike.Osvezi_Nastavitve()
        Dodaj_Vnos(Date.Today, 1, "12", "0", "0")
        ' 12 oz at 29.573 mL per oz is 354.876 mL; the column keeps mL whatever the display units,
        ' and the check is to three places.
        Assert.Equal(354.876, CDbl(Vrstice(Date.Today.Year).Rows(0)("vino")), 3)
        MAIN.Klikni_DataGrid()
        Assert.Equal("12.0 oz", MAIN.Label2.Text)
        MAIN.ToolStripButton2.PerformClick()
        ' The editor converts back with 0.0338 oz per mL.
        Assert.Equal("11.99", Vnos.TextBox2.Text)
        ' 11.99 oz over 128 oz per gallon is 0.094, shown as 0.09 gal.
        Assert.Equal("oz (0.09 gal)", Vnos.Label19.Text)
    End Sub

    <Fact>
    Public Sub Neveljavna_Kolicina_se_Zavrne()
        Nov_Zagon()
        ' The message from the failed save is caught by Sporocila's timer while Button1 runs
        ' inside Dodaj_Vnos.
        Dim Odgovori = Sporocila(Sub() Dodaj_Vnos(Date.Today, 1, "veliko", "0", "0"))
        Assert.Equal({"The value you entered is not a number."}, Odgovori)
        Assert.True(Vnos.Visible)
        Assert.Equal(0, Vrstice(Date.Today.Year).Rows.Count)
        ' The editor stays open after the rejection, so the test closes it itself.
        Vnos.Close()
    End Sub

    <Fact>
    Public Sub Filtriraj_SQL_Odstrani_Narekovaje()
        ' Every single quote is removed, not doubled, including a trailing one.
        Assert.Equal("Its Petrs party", Baza.Filtriraj_SQL("It's Petr's party'"))
    End Sub

    <Fact>
    Public Sub Pretvori_Stare_Podatke_iz_Registra()
        Nov_Zagon()
        Dim Stari_Kljuc = "Software\VB and VBA Program Settings\Drink Prog"
        Try
            ' The old version's log: one value a day, named by its date, the level digit then the note.
            Using Kljuc = Registry.CurrentUser.CreateSubKey(Stari_Kljuc & "\2001")
                Kljuc.SetValue("1/5/2001", "3rojstni dan")
                Kljuc.SetValue("1/6/2001", "1")
                Kljuc.SetValue("1/7/2001", "5zabava")
            End Using
            Using Kljuc = Registry.CurrentUser.CreateSubKey(Stari_Kljuc & "\Nastavitve")
                Kljuc.SetValue("2001Vino", "900")
                Kljuc.SetValue("2001Pivo", "3000")
                Kljuc.SetValue("2001Zgano", "120")
            End Using
            Baza.Preveri_Leto("2001")
            ' The conversion reports its count in one message box, which Sporocila answers.
            Assert.Equal({"Fertik - 3 vnosov"}, Sporocila(Sub() Baza.Pretvori_Stare_Podatke()))
            Dim Vrstice_2001 = Vrstice(2001).Rows.Cast(Of DataRow).OrderBy(Function(v) v("datum").ToString).ToList()
            Assert.Equal({"1/5/2001", "1/6/2001", "1/7/2001"}, Vrstice_2001.Select(Function(v) v("datum").ToString))
            ' dan holds the weekday number: in 2001 the 5th of January was a Friday (5), the 6th a
            ' Saturday (6) and the 7th a Sunday (0).
            Assert.Equal({"5", "6", "0"}, Vrstice_2001.Select(Function(v) v("dan").ToString))
            ' The first character of each value becomes the level and the rest the note, so "1"
            ' alone yields an empty note.
            Assert.Equal({3L, 1L, 5L}, Vrstice_2001.Select(Function(v) CLng(v("stopnja"))))
            Assert.Equal({"rojstni dan", "", "zabava"}, Vrstice_2001.Select(Function(v) v("opis").ToString))
            For Each Vrstica In Vrstice_2001
                ' The year's totals are split evenly over its three days: 900 / 3 = 300, 3000 / 3
                ' = 1000 and 120 / 3 = 40.
                Assert.Equal({300D, 1000D, 40D}, {CDec(Vrstica("vino")), CDec(Vrstica("pivo")), CDec(Vrstica("zgano"))})
            Next
        Finally
            ' With False as the second argument a missing key raises no error, so the cleanup runs
            ' even when creation failed.
            Registry.CurrentUser.DeleteSubKeyTree(Stari_Kljuc, False)
        End Try
    End Sub
End Class
