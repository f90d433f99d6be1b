' Computes summary statistics over a table of drinking entries and keeps the results in
' module-level fields, which Osnovni_Podatki resets and refills on every call. The table is either
' the combined one filled by Nalozi_Tabelo_Vseh_Vnosov (when Skupne_Statistike is True) or
' Baza.Tabela_Seznam. One pass over its rows builds totals, tallies by month, day, year, weekday,
' level and season, the gaps between entries, and the row with the most pure alcohol. Afterwards
' the per-level and per-season sums are divided by their counts to give averages. The year list in
' MAIN.ToolStripComboBox1 sizes the per-year array and places each row in it, so that list must be
' filled before the module is first touched.
Imports System.Data.SQLite

Partial Module Statistike

    Dim conn As New SQLiteConnection
    Dim cmd As New SQLiteCommand
    Dim rd As IDataReader
    Public Metricni_Sistem As Boolean

    Private Vino_Skupaj As Decimal = 0, Pivo_Skupaj As Decimal = 0, Zgano_Skupaj As Decimal = 0
    Private Letni_Cas_Datum As Date

    Private Popito_Maksimum_Vrstica As DataRow
    ''' <summary>
    ''' Starts at 0 and only a strictly larger cisti_alkohol replaces it, so among equal values the
    ''' earliest row in table order is kept in Popito_Maksimum_Vrstica.
    ''' </summary>
    Private Popito_Maksimum As Decimal = 0
    Private Temp_C_A_Vino As Decimal
    Private Temp_C_A_Pivo As Decimal
    Private Temp_C_A_Zgano As Decimal
    Private Temp_C_A_Skupaj As Decimal
    Private Temp_C_A_Povprecje As Decimal
    Private Predznak As String
    Public Standardna_Pijaca As Decimal  'povprecna kolicina cistega alkohola v pijaci
    Private Vnosi As Decimal
    Private Leto As String

    Private Povprecje_Vino As Decimal = 0, Povprecje_Pivo As Decimal = 0, Povprecje_Zgano As Decimal = 0
    Private Stavek_Pijace_Vino As String = ""
    Private Stavek_Pijace_Pivo As String = ""
    Private Stavek_Pijace_Zgano As String = ""

    Private Kolicina_Pijace_Vino As Decimal = 0, Kolicina_Pijace_Pivo As Decimal = 0, Kolicina_Pijace_Zgano As Decimal = 0
    Private Ponedeljek As Integer = 0, Torek As Integer = 0, Sreda As Integer = 0, Cetrtek As Integer = 0, Petek As Integer = 0, Sobota As Integer = 0, Nedelja As Integer = 0

    Private Stopnja_1 As Integer = 0, Stopnja_2 As Integer = 0, Stopnja_3 As Integer = 0, Stopnja_4 As Integer = 0, Stopnja_5 As Integer = 0
    Private S1_Vino As Decimal = 0, S1_Pivo As Decimal = 0, S1_Zgano As Decimal = 0
    Private S2_Vino As Decimal = 0, S2_Pivo As Decimal = 0, S2_Zgano As Decimal = 0
    Private S3_Vino As Decimal = 0, S3_Pivo As Decimal = 0, S3_Zgano As Decimal = 0
    Private S4_Vino As Decimal = 0, S4_Pivo As Decimal = 0, S4_Zgano As Decimal = 0
    Private S5_Vino As Decimal = 0, S5_Pivo As Decimal = 0, S5_Zgano As Decimal = 0

    Private Pomlad As Integer = 0, Poletje As Integer = 0, Jesen As Integer = 0, Zima As Integer = 0
    Private Vino_Pomlad As Decimal = 0, Pivo_Pomlad As Decimal = 0, Zgano_Pomlad As Decimal = 0
    Private Vino_Poletje As Decimal = 0, Pivo_Poletje As Decimal = 0, Zgano_Poletje As Decimal = 0
    Private Vino_Jesen As Decimal = 0, Pivo_Jesen As Decimal = 0, Zgano_Jesen As Decimal = 0
    Private Vino_Zima As Decimal = 0, Pivo_Zima As Decimal = 0, Zgano_Zima As Decimal = 0

    ''' <summary>
    ''' Upper bound 12 gives 13 elements, but only indexes 0 to 11 (month minus one) are filled or
    ''' cleared.
    ''' </summary>
    Private Meseci(12) As String
    Private Meseci_Alkohol(12) As String
    ''' <summary>
    ''' Upper bound 365 gives 366 slots, one for each possible DayOfYear including 31 December of a
    ''' leap year.
    ''' </summary>
    Private Vnosi_Dnevi(365) As String
    ''' <summary>
    ''' Evaluated when the module is first initialised, so MAIN's year combo box must exist by then;
    ''' Count - 1 as the upper bound gives one slot per listed year.
    ''' </summary>
    Private Stevilo_Zabav_v_Letih(MAIN.ToolStripComboBox1.Items.Count - 1) As String
    Private Razmak_med_Zabavami_1 As Integer = 0
    Private Razmak_med_Zabavami_2 As Integer = 0
    Private Maksimalni_Razmak_med_Zabavami As Integer = 0
    Private Minimalni_Razmak_med_Zabavami As Integer = 0
    ''' <summary>
    ''' Stored as decimal fractions: 1/10 = 0.1, 3/100 = 0.03, 333/1000 = 0.333.
    ''' </summary>
    Public Cisti_Alkohol_Vino As Decimal = 1 / 10
    Public Cisti_Alkohol_Pivo As Decimal = 3 / 100
    Public Cisti_Alkohol_Zgano As Decimal = 333 / 1000
    Public Razgradnja_Vino As Decimal = 60
    Public Razgradnja_Pivo As Decimal = 24
    Public Razgradnja_Zgano As Decimal = 200
    ''' <summary>
    ''' Highest valid index into Stevilo_Zabav_v_Letih, not the number of years.
    ''' </summary>
    Private Stevilo_Let As Integer = MAIN.ToolStripComboBox1.Items.Count - 1
    Public Tabela_Skupni_Vnosi As DataTable
    Public Skupne_Statistike As Boolean = False

    Public Sub Osnovni_Podatki()
        Vino_Skupaj = 0
        Pivo_Skupaj = 0
        Zgano_Skupaj = 0

        Ponedeljek = 0
        Torek = 0
        Sreda = 0
        Cetrtek = 0
        Petek = 0
        Sobota = 0
        Nedelja = 0

        Stopnja_1 = 0
        Stopnja_2 = 0
        Stopnja_3 = 0
        Stopnja_4 = 0
        Stopnja_5 = 0

        S1_Vino = 0
        S1_Pivo = 0
        S1_Zgano = 0
        S2_Vino = 0
        S2_Pivo = 0
        S2_Zgano = 0
        S3_Vino = 0
        S3_Pivo = 0
        S3_Zgano = 0
        S4_Vino = 0
        S4_Pivo = 0
        S4_Zgano = 0
        S5_Vino = 0
        S5_Pivo = 0
        S5_Zgano = 0

        Pomlad = 0
        Poletje = 0
        Jesen = 0
        Zima = 0

        Vino_Pomlad = 0
        Pivo_Pomlad = 0
        Zgano_Pomlad = 0
        Vino_Poletje = 0
        Pivo_Poletje = 0
        Zgano_Poletje = 0
        Vino_Jesen = 0
        Pivo_Jesen = 0
        Zgano_Jesen = 0
        Vino_Zima = 0
        Pivo_Zima = 0
        Zgano_Zima = 0

        Razmak_med_Zabavami_1 = 0
        Razmak_med_Zabavami_2 = 0
        ' Starts at the largest day count so that the first gap measured always replaces it,
        ' whereas the maximum starts at 0.
        Minimalni_Razmak_med_Zabavami = 365
        Maksimalni_Razmak_med_Zabavami = 0
        Popito_Maksimum = 0

        Array.Clear(Meseci, 0, 12)
        Array.Clear(Meseci_Alkohol, 0, 12)
        Array.Clear(Vnosi_Dnevi, 0, 366)
        ' The year list can grow after the module starts, so both are sized from it on every run.
        ReDim Stevilo_Zabav_v_Letih(MAIN.ToolStripComboBox1.Items.Count - 1)
        Stevilo_Let = MAIN.ToolStripComboBox1.Items.Count - 1

        Dim Tabela As DataTable
        ' Nalozi_Tabelo_Vseh_Vnosov has to run first, because Tabela_Skupni_Vnosi is read directly
        ' after it.
        If Skupne_Statistike = True Then
            Nalozi_Tabelo_Vseh_Vnosov()
            Tabela = Tabela_Skupni_Vnosi
        Else
            Tabela = Baza.Tabela_Seznam
        End If

        Preimenuj_Labele()
        ' Taken before the loop from the chosen table's row count. Every row is counted, whatever
        ' its level or season.
        Vnosi = Tabela.Rows.Count
        ' The combo box's selected item, converted to String.
        Leto = MAIN.ToolStripComboBox1.SelectedItem

        Dim Leto_Razmaka As Integer = 0
        ' Each row must carry the columns vino, pivo, zgano, datum, cisti_alkohol, dan_stevilka
        ' and stopnja, because all of them are read on every pass.
        For Each r As DataRow In Tabela.Rows
            'Popito vsega
            Vino_Skupaj += r("vino")
            Pivo_Skupaj += r("pivo")
            Zgano_Skupaj += r("zgano")

            'Razdelitev po mesecih
            Meseci(CDate(r("datum")).Month - 1) += 1
            Meseci_Alkohol(CDate(r("datum")).Month - 1) += r("cisti_alkohol")

            'Razdelitev po dnevih
            Vnosi_Dnevi(CDate(r("datum")).DayOfYear - 1) = 1

            'Razdelitev po letih
            Stevilo_Zabav_v_Letih(MAIN.ToolStripComboBox1.Items.IndexOf(CDate(r("datum")).Year.ToString)) += 1

            'Vkolikšnem intervalu se pivci - najdaljša in najkrajša odsotnost
            Razmak_med_Zabavami_2 = CDate(r("datum")).DayOfYear
            ' Gaps are measured between consecutive rows in table order. Razmak_med_Zabavami_1
            ' holds the previous row's day of year, so rows on day 10 and day 25 give 15. For the
            ' first row of each year the gap is measured from 0, as days of year restart with it.
            If CDate(r("datum")).Year <> Leto_Razmaka Then Razmak_med_Zabavami_1 = 0
            Leto_Razmaka = CDate(r("datum")).Year
            ' Example: if a year's first row falls on day 40, then the reset above gives a gap of
            ' 40 - 0 = 40.
            If Maksimalni_Razmak_med_Zabavami < Razmak_med_Zabavami_2 - Razmak_med_Zabavami_1 Then Maksimalni_Razmak_med_Zabavami = Razmak_med_Zabavami_2 - Razmak_med_Zabavami_1
            If Minimalni_Razmak_med_Zabavami > Razmak_med_Zabavami_2 - Razmak_med_Zabavami_1 Then Minimalni_Razmak_med_Zabavami = Razmak_med_Zabavami_2 - Razmak_med_Zabavami_1
            Razmak_med_Zabavami_1 = CDate(r("datum")).DayOfYear

            'Najväč alkohola v telo
            If Popito_Maksimum < r("cisti_alkohol") Then
                Popito_Maksimum = r("cisti_alkohol")
                Popito_Maksimum_Vrstica = r
            End If

            'Dnevi v tednu
            Select Case r("dan_stevilka")
                ' Weekday numbers begin with 0 for Sunday. A value outside 0 to 6 is not counted
                ' on any day.
                Case 0 : Nedelja += 1
                Case 1 : Ponedeljek += 1
                Case 2 : Torek += 1
                Case 3 : Sreda += 1
                Case 4 : Cetrtek += 1
                Case 5 : Petek += 1
                Case 6 : Sobota += 1
            End Select

            'Statistika glede na stopnjo
            Select Case r("stopnja")
                ' Only levels 1 to 5 are tallied. Rows with any other stopnja add to the totals
                ' but to no level.
                Case 1
                    Stopnja_1 += 1
                    S1_Vino += r("vino")
                    S1_Pivo += r("pivo")
                    S1_Zgano += r("zgano")
                Case 2
                    Stopnja_2 += 1
                    S2_Vino += r("vino")
                    S2_Pivo += r("pivo")
                    S2_Zgano += r("zgano")
                Case 3
                    Stopnja_3 += 1
                    S3_Vino += r("vino")
                    S3_Pivo += r("pivo")
                    S3_Zgano += r("zgano")
                Case 4
                    Stopnja_4 += 1
                    S4_Vino += r("vino")
                    S4_Pivo += r("pivo")
                    S4_Zgano += r("zgano")
                Case 5
                    Stopnja_5 += 1
                    S5_Vino += r("vino")
                    S5_Pivo += r("pivo")
                    S5_Zgano += r("zgano")
            End Select

            'Statistika glede na letni cas
            Letni_Cas_Datum = r("datum")
            ' Winter runs from 21 December to 20 March. The first test covers January to 20 March,
            ' measured from the previous year's 21 December; the second covers 21 to 31 December.
            ' For example, 5 January 2020 falls on or after 21 December 2019 and before 21 March
            ' 2020, so it counts as winter.
            If (Letni_Cas_Datum >= New Date(Letni_Cas_Datum.Year - 1, 12, 21) And Letni_Cas_Datum < New Date(Letni_Cas_Datum.Year, 3, 21)) Or (Letni_Cas_Datum >= New Date(Letni_Cas_Datum.Year, 12, 21) And Letni_Cas_Datum < New Date(Letni_Cas_Datum.Year + 1, 3, 21)) Then
                Zima += 1
                Vino_Zima += r("vino")
                Pivo_Zima += r("pivo")
                Zgano_Zima += r("zgano")
            ElseIf Letni_Cas_Datum >= New Date(Letni_Cas_Datum.Year, 3, 21) And Letni_Cas_Datum < New Date(Letni_Cas_Datum.Year, 6, 21) Then
                Pomlad += 1
                Vino_Pomlad += r("vino")
                Pivo_Pomlad += r("pivo")
                Zgano_Pomlad += r("zgano")
            ElseIf Letni_Cas_Datum >= New Date(Letni_Cas_Datum.Year, 6, 21) And Letni_Cas_Datum < New Date(Letni_Cas_Datum.Year, 9, 21) Then
                Poletje += 1
                Vino_Poletje += r("vino")
                Pivo_Poletje += r("pivo")
                Zgano_Poletje += r("zgano")
            ElseIf Letni_Cas_Datum >= New Date(Letni_Cas_Datum.Year, 9, 21) And Letni_Cas_Datum < New Date(Letni_Cas_Datum.Year, 12, 21) Then
                Jesen += 1
                Vino_Jesen += r("vino")
                Pivo_Jesen += r("pivo")
                Zgano_Jesen += r("zgano")
            End If
        Next

        'Povprecje vsake dolocene kolicine pijace glede na stopnjo
        If Stopnja_1 > 0 Then
            ' From here on the S1 to S5 fields hold averages per entry, not sums. For example, two
            ' level-1 rows with vino 2 and 4 leave S1_Vino at 3.
            S1_Vino /= Stopnja_1
            S1_Pivo /= Stopnja_1
            S1_Zgano /= Stopnja_1
        End If
        If Stopnja_2 > 0 Then
            S2_Vino /= Stopnja_2
            S2_Pivo /= Stopnja_2
            S2_Zgano /= Stopnja_2
        End If
        If Stopnja_3 > 0 Then
            S3_Vino /= Stopnja_3
            S3_Pivo /= Stopnja_3
            S3_Zgano /= Stopnja_3
        End If
        If Stopnja_4 > 0 Then
            S4_Vino /= Stopnja_4
            S4_Pivo /= Stopnja_4
            S4_Zgano /= Stopnja_4
        End If
        ' A level with no rows skips its division, so its averages stay 0 instead of dividing by
        ' zero.
        If Stopnja_5 > 0 Then
            S5_Vino /= Stopnja_5
            S5_Pivo /= Stopnja_5
            S5_Zgano /= Stopnja_5
        End If

        'Povprecje pitja glede na letni cas
        If Pomlad > 0 Then
            Vino_Pomlad /= Pomlad
            Pivo_Pomlad /= Pomlad
            Zgano_Pomlad /= Pomlad
        End If
        If Poletje > 0 Then
            Vino_Poletje /= Poletje
            Pivo_Poletje /= Poletje
            Zgano_Poletje /= Poletje
        End If
        If Jesen > 0 Then
            Vino_Jesen /= Jesen
            Pivo_Jesen /= Jesen
            Zgano_Jesen /= Jesen
        End If
        If Zima > 0 Then
            Vino_Zima /= Zima
            Pivo_Zima /= Zima
            Zgano_Zima /= Zima
        End If


    End Sub

End Module
