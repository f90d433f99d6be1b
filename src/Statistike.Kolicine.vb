' Fills the statistics view Statistike_Ogled with amount statistics, as label texts and four
' ChartFX Lite charts. Letna_Kolicina_Popitega only reads module-level values: the per-kind totals
' in mL (Vino_Skupaj, Pivo_Skupaj, Zgano_Skupaj), the entry count Vnosi, the row
' Popito_Maksimum_Vrstica, the national averages Povprecje_* in litres and the per-kind factors.
' Those values must therefore hold the current data before it is called. Metricni_Sistem chooses
' metric or US units throughout, and Skupne_Statistike chooses whether the totals are first
' divided by Stevilo_Let. The shared scratch values Temp_C_A_* are overwritten section by section,
' so each block of labels must follow the computation it reads.
Imports SoftwareFX.ChartFX.Lite
Imports System.Data.SQLite

Partial Module Statistike

#Region "Letna količina popitega"
    ''' <summary>
    ''' Builds the view in fixed order: totals for the period, average per entry, average per day,
    ''' the largest single entry, national averages, percentage comparison with those averages, and
    ''' finally four charts. Temp_C_A_Skupaj and Temp_C_A_Povprecje are set in the national-average
    ''' part and are read again by Label154 and Chart14 at the end.
    ''' </summary>
    Public Sub Letna_Kolicina_Popitega()
        With Statistike_Ogled
            ' Sporocilo(24), (25) and (26) caption the vino, pivo and zgano rows in every section
            ' and also title Chart1 to Chart3 below. Sporocilo(33) captions the pure alcohol row.
            .Label14.Text = Jezik.Sporocilo(31) & ":"
            .Label139.Text = Jezik.Sporocilo(33) & ":"
            .Label165.Text = Jezik.Sporocilo(24) & ":"
            .Label166.Text = Jezik.Sporocilo(25) & ":"
            .Label167.Text = Jezik.Sporocilo(26) & ":"
            ' The value column starts Dolzina_Pijace_Max pixels right of the first caption. Label6
            ' and Label7 copy that Left so the three values line up in one column.
            .Label2.Left = .Label165.Left + Jezik.Dolzina_Pijace_Max
            .Label6.Left = .Label2.Left
            .Label7.Left = .Label2.Left
            If Metricni_Sistem = True Then
                ' Totals are in mL, so dividing by 1000 gives litres. The bracket is the total
                ' divided by the per-kind serving Kolicina_Pijace_Vino, rounded to a whole number,
                ' and Stavek_Pijace_Vino supplies the rest of the bracket text. Example: 73,000 mL
                ' shows 73.00 L, and with a serving of 200 the count is 365.
                .Label2.Text = Format(Vino_Skupaj / 1000, "0,0.00") & " L  [" & FormatNumber(Vino_Skupaj / Kolicina_Pijace_Vino, 0) & Stavek_Pijace_Vino
                .Label6.Text = Format(Pivo_Skupaj / 1000, "0,0.00") & " L  [" & FormatNumber(Pivo_Skupaj / Kolicina_Pijace_Pivo, 0) & Stavek_Pijace_Pivo
                .Label7.Text = Format(Zgano_Skupaj / 1000, "0,0.00") & " L  [" & FormatNumber(Zgano_Skupaj / Kolicina_Pijace_Zgano, 0) & Stavek_Pijace_Zgano
            Else
                ' 3785.412 mL make one US gallon, so 73,000 mL shows as 19.28 gal. The serving
                ' count in the bracket does not depend on the unit.
                .Label2.Text = Format(Vino_Skupaj / 3785.412, "0,0.00") & " gal  [" & FormatNumber(Vino_Skupaj / Kolicina_Pijace_Vino, 0) & Stavek_Pijace_Vino
                .Label6.Text = Format(Pivo_Skupaj / 3785.412, "0,0.00") & " gal  [" & FormatNumber(Pivo_Skupaj / Kolicina_Pijace_Pivo, 0) & Stavek_Pijace_Pivo
                .Label7.Text = Format(Zgano_Skupaj / 3785.412, "0,0.00") & " gal  [" & FormatNumber(Zgano_Skupaj / Kolicina_Pijace_Zgano, 0) & Stavek_Pijace_Zgano
            End If
            ' Pure alcohol in litres is the mL total times the per-kind factor, divided by 1000
            ' and then by 0.785. Example with a factor of 0.12: 73,000 × 0.12 = 8,760, then 8.76,
            ' then about 11.16 L.
            Temp_C_A_Vino = ((Vino_Skupaj * Cisti_Alkohol_Vino / 1000) / 0.785)
            Temp_C_A_Pivo = ((Pivo_Skupaj * Cisti_Alkohol_Pivo / 1000) / 0.785)
            Temp_C_A_Zgano = ((Zgano_Skupaj * Cisti_Alkohol_Zgano / 1000) / 0.785)
            If Metricni_Sistem = True Then
                .Label140.Text = FormatNumber(Temp_C_A_Vino, 2) & " L"
                .Label141.Text = FormatNumber(Temp_C_A_Pivo, 2) & " L"
                .Label142.Text = FormatNumber(Temp_C_A_Zgano, 2) & " L"
            Else
                ' 2.113 pints per litre turn the litre figures into pints. The Temp values
                ' themselves stay in litres.
                .Label140.Text = FormatNumber(Temp_C_A_Vino * 2.113, 2) & " pt"
                .Label141.Text = FormatNumber(Temp_C_A_Pivo * 2.113, 2) & " pt"
                .Label142.Text = FormatNumber(Temp_C_A_Zgano * 2.113, 2) & " pt"
            End If
            ' Standard drinks are the pure alcohol in litres times 1000, divided by
            ' Standardna_Pijaca, shown to one decimal. Example: 11.16 L with Standardna_Pijaca 10
            ' gives 1,116.0.
            .Label140.Text = .Label140.Text & "  [" & FormatNumber(Temp_C_A_Vino * 1000 / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label141.Text = .Label141.Text & "  [" & FormatNumber(Temp_C_A_Pivo * 1000 / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label142.Text = .Label142.Text & "  [" & FormatNumber(Temp_C_A_Zgano * 1000 / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            If Metricni_Sistem = True Then
                ' Label212 adds the three kinds for the whole period, using the same litre figures
                ' as the three rows above.
                .Label212.Text = FormatNumber(Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano, 2) & " L"
            Else
                .Label212.Text = FormatNumber((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 2.113, 2) & " pt"
            End If
            .Label212.Text = .Label212.Text & "  [" & FormatNumber(((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"

            ' Second section: averages per entry. Every figure here is divided by Vnosi, so Vnosi
            ' must not be zero for the numbers to mean anything.
            .GroupBox2.Text = Jezik.Sporocilo(79)
            .Label13.Text = Jezik.Sporocilo(80) & ":"
            .Label168.Text = Jezik.Sporocilo(24) & ":"
            .Label169.Text = Jezik.Sporocilo(25) & ":"
            .Label170.Text = Jezik.Sporocilo(26) & ":"
            .Label182.Text = Jezik.Sporocilo(33) & ":"
            .Label12.Left = .Label168.Left + Jezik.Dolzina_Pijace_Max
            .Label10.Left = .Label12.Left
            .Label1.Left = .Label12.Left
            If Metricni_Sistem = True Then
                ' Per-entry mL is the total divided by Vnosi, and dividing by 100 gives dL.
                ' Example: 73,000 mL over 365 entries is 200 mL, which shows as 2.00 dL. The
                ' serving count in the bracket keeps one decimal, because per-entry values are
                ' small.
                .Label12.Text = FormatNumber((Vino_Skupaj / Vnosi) / 100, 2) & " dL  [" & FormatNumber((Vino_Skupaj / Vnosi) / Kolicina_Pijace_Vino, 1) & Stavek_Pijace_Vino
                .Label10.Text = FormatNumber((Pivo_Skupaj / Vnosi) / 100, 2) & " dL  [" & FormatNumber((Pivo_Skupaj / Vnosi) / Kolicina_Pijace_Pivo, 1) & Stavek_Pijace_Pivo
                .Label1.Text = FormatNumber((Zgano_Skupaj / Vnosi) / 100, 2) & " dL  [" & FormatNumber((Zgano_Skupaj / Vnosi) / Kolicina_Pijace_Zgano, 1) & Stavek_Pijace_Zgano
            Else
                ' 29.57 mL per fluid ounce, so 200 mL shows as 6.76 oz.
                .Label12.Text = FormatNumber((Vino_Skupaj / Vnosi) / 29.57, 2) & " oz  [" & FormatNumber((Vino_Skupaj / Vnosi) / Kolicina_Pijace_Vino, 1) & Stavek_Pijace_Vino
                .Label10.Text = FormatNumber((Pivo_Skupaj / Vnosi) / 29.57, 2) & " oz  [" & FormatNumber((Pivo_Skupaj / Vnosi) / Kolicina_Pijace_Pivo, 1) & Stavek_Pijace_Pivo
                .Label1.Text = FormatNumber((Zgano_Skupaj / Vnosi) / 29.57, 2) & " oz  [" & FormatNumber((Zgano_Skupaj / Vnosi) / Kolicina_Pijace_Zgano, 1) & Stavek_Pijace_Zgano
            End If
            ' This overwrites the period values in Temp_C_A_*. That is harmless only because every
            ' label using the period values was already filled above.
            Temp_C_A_Vino = (((Vino_Skupaj / Vnosi) * Cisti_Alkohol_Vino / 1000) / 0.785)
            Temp_C_A_Pivo = (((Pivo_Skupaj / Vnosi) * Cisti_Alkohol_Pivo / 1000) / 0.785)
            Temp_C_A_Zgano = (((Zgano_Skupaj / Vnosi) * Cisti_Alkohol_Zgano / 1000) / 0.785)
            If Metricni_Sistem = True Then
                ' Multiplying litres by 10 gives dL. On the imperial branch, 33.814 fluid ounces
                ' per litre is used instead.
                .Label80.Text = FormatNumber(Temp_C_A_Vino * 10, 2) & " dL"
                .Label180.Text = FormatNumber(Temp_C_A_Pivo * 10, 2) & " dL"
                .Label181.Text = FormatNumber(Temp_C_A_Zgano * 10, 2) & " dL"
            Else
                .Label80.Text = FormatNumber(Temp_C_A_Vino * 33.814, 2) & " oz"
                .Label180.Text = FormatNumber(Temp_C_A_Pivo * 33.814, 2) & " oz"
                .Label181.Text = FormatNumber(Temp_C_A_Zgano * 33.814, 2) & " oz"
            End If
            .Label80.Text = .Label80.Text & "  [" & FormatNumber((Temp_C_A_Vino * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label180.Text = .Label180.Text & "  [" & FormatNumber((Temp_C_A_Pivo * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label181.Text = .Label181.Text & "  [" & FormatNumber((Temp_C_A_Zgano * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            If Metricni_Sistem = True Then
                .Label213.Text = FormatNumber((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 10, 2) & " dL"
            Else
                .Label213.Text = FormatNumber(((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 33.814), 2) & " oz"
            End If
            .Label213.Text = .Label213.Text & "  [" & FormatNumber(((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            ' Third section: averages per day. Captions and alignment follow the same pattern as
            ' the first section.
            .Label171.Text = Jezik.Sporocilo(24) & ":"
            .Label172.Text = Jezik.Sporocilo(25) & ":"
            .Label173.Text = Jezik.Sporocilo(26) & ":"
            .Label183.Text = Jezik.Sporocilo(33) & ":"
            .Label21.Left = .Label171.Left + Jezik.Dolzina_Pijace_Max
            .Label19.Left = .Label21.Left
            .Label16.Left = .Label21.Left
            ' In combined mode the totals span Stevilo_Let years, so they are first reduced to one
            ' year. Dividing by 36500 is 365 days times 100 mL per dL. Example: 73,000 mL in a
            ' year gives 2.00 dL a day, or 6.76 oz at 0.2957 dL per oz. The pure alcohol takes the
            ' daily mL, the total divided by 365.
            If Skupne_Statistike = False Then
                ' Outside combined mode the totals already cover one year, so only the division by
                ' 365 days is needed to get the daily mL.
                Temp_C_A_Vino = (((Vino_Skupaj / 365) * Cisti_Alkohol_Vino / 1000) / 0.785)
                Temp_C_A_Pivo = (((Pivo_Skupaj / 365) * Cisti_Alkohol_Pivo / 1000) / 0.785)
                Temp_C_A_Zgano = (((Zgano_Skupaj / 365) * Cisti_Alkohol_Zgano / 1000) / 0.785)
                If Metricni_Sistem = True Then
                    .Label21.Text = FormatNumber(Vino_Skupaj / 36500, 2) & " dL"
                    .Label19.Text = FormatNumber(Pivo_Skupaj / 36500, 2) & " dL"
                    .Label16.Text = FormatNumber(Zgano_Skupaj / 36500, 2) & " dL"
                Else
                    .Label21.Text = FormatNumber((Vino_Skupaj / 36500) / 0.2957, 2) & " oz"
                    .Label19.Text = FormatNumber((Pivo_Skupaj / 36500) / 0.2957, 2) & " oz"
                    .Label16.Text = FormatNumber((Zgano_Skupaj / 36500) / 0.2957, 2) & " oz"
                End If
            Else
                ' This is the same per-year reduction as above, so the pure alcohol matches the
                ' displayed daily amounts.
                Temp_C_A_Vino = (((((Vino_Skupaj / Stevilo_Let) / 365) * Cisti_Alkohol_Vino) / 1000) / 0.785)
                Temp_C_A_Pivo = (((((Pivo_Skupaj / Stevilo_Let) / 365) * Cisti_Alkohol_Pivo) / 1000) / 0.785)
                Temp_C_A_Zgano = (((((Zgano_Skupaj / Stevilo_Let) / 365) * Cisti_Alkohol_Zgano) / 1000) / 0.785)
                If Metricni_Sistem = True Then
                    .Label21.Text = FormatNumber((Vino_Skupaj / Stevilo_Let) / 36500, 2) & " dL"
                    .Label19.Text = FormatNumber((Pivo_Skupaj / Stevilo_Let) / 36500, 2) & " dL"
                    .Label16.Text = FormatNumber((Zgano_Skupaj / Stevilo_Let) / 36500, 2) & " dL"
                Else
                    .Label21.Text = FormatNumber((Vino_Skupaj / Stevilo_Let) / 36500 / 0.2957, 2) & " oz"
                    .Label19.Text = FormatNumber((Pivo_Skupaj / Stevilo_Let) / 36500 / 0.2957, 2) & " oz"
                    .Label16.Text = FormatNumber((Zgano_Skupaj / Stevilo_Let) / 36500 / 0.2957, 2) & " oz"
                End If
            End If
            ' Temp_C_A_* now holds daily litres. Multiplying by 1000 shows mL with three decimals,
            ' since daily amounts are small.
            If Metricni_Sistem = True Then
                .Label184.Text = FormatNumber(Temp_C_A_Vino * 1000, 3) & " mL"
                .Label185.Text = FormatNumber(Temp_C_A_Pivo * 1000, 3) & " mL"
                .Label186.Text = FormatNumber(Temp_C_A_Zgano * 1000, 3) & " mL"
            Else
                .Label184.Text = FormatNumber(Temp_C_A_Vino * 33.814, 3) & " oz"
                .Label185.Text = FormatNumber(Temp_C_A_Pivo * 33.814, 3) & " oz"
                .Label186.Text = FormatNumber(Temp_C_A_Zgano * 33.814, 3) & " oz"
            End If
            ' Daily standard drinks get two decimals, not one as elsewhere, so small fractions
            ' still show.
            .Label184.Text = .Label184.Text & "  [" & FormatNumber((Temp_C_A_Vino * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"
            .Label185.Text = .Label185.Text & "  [" & FormatNumber((Temp_C_A_Pivo * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"
            .Label186.Text = .Label186.Text & "  [" & FormatNumber((Temp_C_A_Zgano * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"
            If Metricni_Sistem = True Then
                ' Label216 sums the daily pure alcohol of the three kinds. It uses the same Temp
                ' values as the rows above, so it equals their sum before rounding.
                .Label216.Text = FormatNumber((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000, 2) & " mL"
            Else
                .Label216.Text = FormatNumber(((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 33.814), 3) & " oz"
            End If
            .Label216.Text = .Label216.Text & "  [" & FormatNumber(((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"

            ' Fourth section: the single largest entry. The caption Label207 includes that row's
            ' "datum" value directly in the text.
            .GroupBox13.Text = Jezik.Sporocilo(163)
            .Label207.Text = Jezik.Sporocilo(164) & " " & Popito_Maksimum_Vrstica("datum") & ":"
            .Label206.Text = Jezik.Sporocilo(33) & ":"
            If Metricni_Sistem = True Then
                ' The row's per-kind amounts are in mL like the totals, so dividing by 100 gives
                ' dL and dividing by 29.57 gives oz.
                .Label210.Text = FormatNumber(Popito_Maksimum_Vrstica("vino") / 100, 2) & " dL"
                .Label209.Text = FormatNumber(Popito_Maksimum_Vrstica("pivo") / 100, 2) & " dL"
                .Label208.Text = FormatNumber(Popito_Maksimum_Vrstica("zgano") / 100, 2) & " dL"
            Else
                .Label210.Text = FormatNumber(Popito_Maksimum_Vrstica("vino") / 29.57, 2) & " oz"
                .Label209.Text = FormatNumber(Popito_Maksimum_Vrstica("pivo") / 29.57, 2) & " oz"
                .Label208.Text = FormatNumber(Popito_Maksimum_Vrstica("zgano") / 29.57, 2) & " oz"
            End If
            ' Pure alcohol per kind for that entry uses the same factor-and-divide formula as the
            ' totals. The results are again litres in Temp_C_A_*.
            Temp_C_A_Vino = ((Popito_Maksimum_Vrstica("vino") * Cisti_Alkohol_Vino / 1000) / 0.785)
            Temp_C_A_Pivo = ((Popito_Maksimum_Vrstica("pivo") * Cisti_Alkohol_Pivo / 1000) / 0.785)
            Temp_C_A_Zgano = ((Popito_Maksimum_Vrstica("zgano") * Cisti_Alkohol_Zgano / 1000) / 0.785)
            If Metricni_Sistem = True Then
                .Label203.Text = FormatNumber(Temp_C_A_Vino * 10, 2) & " dL"
                .Label204.Text = FormatNumber(Temp_C_A_Pivo * 10, 2) & " dL"
                .Label205.Text = FormatNumber(Temp_C_A_Zgano * 10, 2) & " dL"
            Else
                .Label203.Text = FormatNumber(Temp_C_A_Vino * 33.814, 3) & " oz"
                .Label204.Text = FormatNumber(Temp_C_A_Pivo * 33.814, 3) & " oz"
                .Label205.Text = FormatNumber(Temp_C_A_Zgano * 33.814, 3) & " oz"
            End If
            .Label203.Text = .Label203.Text & "  [" & FormatNumber((Temp_C_A_Vino * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label204.Text = .Label204.Text & "  [" & FormatNumber((Temp_C_A_Pivo * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            .Label205.Text = .Label205.Text & "  [" & FormatNumber((Temp_C_A_Zgano * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"
            If Metricni_Sistem = True Then
                ' The total comes from the row's own cisti_alkohol column, not from the three
                ' values computed above, so it need not equal their sum. That column is already
                ' in mL, so it is divided by 100 for dL, and for the standard drinks it goes to
                ' Standardna_Pijaca without the ×1000 used elsewhere.
                .Label218.Text = FormatNumber(Popito_Maksimum_Vrstica("cisti_alkohol") / 100, 2) & " dL"
            Else
                .Label218.Text = FormatNumber(Popito_Maksimum_Vrstica("cisti_alkohol") / 29.57, 2) & " oz"
            End If
            .Label218.Text = .Label218.Text & "  [" & FormatNumber(Popito_Maksimum_Vrstica("cisti_alkohol") / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"

            ' Fifth section: national averages. Povprecje_* are litres, so they are shown with "
            ' L" without conversion.
            .Label22.Text = Jezik.Sporocilo(82) & ":"
            .Label174.Text = Jezik.Sporocilo(24) & ":"
            .Label175.Text = Jezik.Sporocilo(25) & ":"
            .Label176.Text = Jezik.Sporocilo(26) & ":"
            .Label28.Left = .Label174.Left + Jezik.Dolzina_Pijace_Max
            .Label26.Left = .Label28.Left
            .Label23.Left = .Label28.Left
            If Metricni_Sistem = True Then
                ' The averages are multiplied by 1000 to mL before dividing by the serving size,
                ' matching the mL totals used in the first section.
                .Label28.Text = Format(Povprecje_Vino, "0,0.00") & " L  [" & FormatNumber((Povprecje_Vino * 1000) / Kolicina_Pijace_Vino, 0) & Stavek_Pijace_Vino
                .Label26.Text = Format(Povprecje_Pivo, "0,0.00") & " L  [" & FormatNumber((Povprecje_Pivo * 1000) / Kolicina_Pijace_Pivo, 0) & Stavek_Pijace_Pivo
                .Label23.Text = Format(Povprecje_Zgano, "0,0.00") & " L  [" & FormatNumber((Povprecje_Zgano * 1000) / Kolicina_Pijace_Zgano, 0) & Stavek_Pijace_Zgano
            Else
                ' Averages are litres, so they are divided by 3.785 litres per gallon. The mL
                ' totals above are divided by 3785.412 instead.
                .Label28.Text = Format(Povprecje_Vino / 3.785, "0,0.00") & " gal  [" & FormatNumber((Povprecje_Vino * 1000) / Kolicina_Pijace_Vino, 0) & Stavek_Pijace_Vino
                .Label26.Text = Format(Povprecje_Pivo / 3.785, "0,0.00") & " gal  [" & FormatNumber((Povprecje_Pivo * 1000) / Kolicina_Pijace_Pivo, 0) & Stavek_Pijace_Pivo
                .Label23.Text = Format(Povprecje_Zgano / 3.785, "0,0.00") & " gal  [" & FormatNumber((Povprecje_Zgano * 1000) / Kolicina_Pijace_Zgano, 0) & Stavek_Pijace_Zgano
            End If

            .Label146.Text = Jezik.Sporocilo(33) & ":"
            ' The ×1000 and /1000 cancel, leaving litres × factor / 0.785. This is the same
            ' formula as for the user's totals, so the two results can be compared.
            Temp_C_A_Vino = (((Povprecje_Vino * 1000 * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((Povprecje_Pivo * 1000 * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((Povprecje_Zgano * 1000 * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            If Metricni_Sistem = True Then
                .Label143.Text = FormatNumber(Temp_C_A_Vino, 1) & " L"
                .Label144.Text = FormatNumber(Temp_C_A_Pivo, 1) & " L"
                .Label145.Text = FormatNumber(Temp_C_A_Zgano, 1) & " L"
            Else
                .Label143.Text = FormatNumber(Temp_C_A_Vino * 2.113, 1) & " pt"
                .Label144.Text = FormatNumber(Temp_C_A_Pivo * 2.113, 1) & " pt"
                .Label145.Text = FormatNumber(Temp_C_A_Zgano * 2.113, 1) & " pt"
            End If
            .Label143.Text = .Label143.Text & "  [" & FormatNumber((Temp_C_A_Vino * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"
            .Label144.Text = .Label144.Text & "  [" & FormatNumber((Temp_C_A_Pivo * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"
            .Label145.Text = .Label145.Text & "  [" & FormatNumber((Temp_C_A_Zgano * 1000) / Standardna_Pijaca, 2) & " " & Jezik.Sporocilo(155) & "]"

            ' Temp_C_A_Skupaj is the user's yearly pure alcohol in litres, summed over the three
            ' kinds. It must be set here, before Label151, Label154 and Chart14 read it.
            If Skupne_Statistike = False Then
                ' In combined mode this is the per-year pure alcohol, unlike Label212, which shows
                ' the whole total. Label151, the sign of Label154 and Chart14 compare this
                ' per-year value with the national average. Summing the three kinds over the whole
                ' span would overstate the comparison by a factor of Stevilo_Let.
                Temp_C_A_Skupaj = ((Vino_Skupaj * Cisti_Alkohol_Vino / 1000) / 0.785) + ((Pivo_Skupaj * Cisti_Alkohol_Pivo / 1000) / 0.785) + ((Zgano_Skupaj * Cisti_Alkohol_Zgano / 1000) / 0.785)
            Else
                Temp_C_A_Skupaj = (((((Vino_Skupaj / Stevilo_Let) * Cisti_Alkohol_Vino) / 1000) / 0.785) + ((((Pivo_Skupaj / Stevilo_Let) * Cisti_Alkohol_Pivo) / 1000 / 0.785)) + ((((Zgano_Skupaj / Stevilo_Let) * Cisti_Alkohol_Zgano) / 1000) / 0.785))
            End If
            ' The metric branch shows two decimals and the imperial pint branch shows one. Both
            ' convert the same litre value.
            If Metricni_Sistem = True Then
                .Label151.Text = FormatNumber(Temp_C_A_Skupaj, 2) & " L"
            Else
                .Label151.Text = FormatNumber(Temp_C_A_Skupaj * 2.113, 1) & " pt"
            End If
            .Label151.Text = .Label151.Text & "  [" & FormatNumber((Temp_C_A_Skupaj * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"

            ' FormatNumber returns text rounded to two decimals, so Temp_C_A_Povprecje holds that
            ' rounded figure. The sign and the percentage of Label154 and Chart14 all use the
            ' rounded value, while Temp_C_A_Skupaj stays unrounded.
            Temp_C_A_Povprecje = FormatNumber(((((Povprecje_Vino * 1000 * Cisti_Alkohol_Vino) / 1000) / 0.785) + ((Povprecje_Pivo * 1000 * Cisti_Alkohol_Pivo) / 1000 / 0.785) + ((Povprecje_Zgano * 1000 * Cisti_Alkohol_Zgano) / 1000 / 0.785)), 2)
            ' Label149 shows the national yearly pure alcohol next to the user's figure in
            ' Label151, both in the same unit.
            If Metricni_Sistem = True Then
                .Label149.Text = FormatNumber(Temp_C_A_Povprecje, 2) & " L"
            Else
                .Label149.Text = FormatNumber(Temp_C_A_Povprecje * 2.113, 1) & " pt"
            End If
            .Label149.Text = .Label149.Text & "  [" & FormatNumber((Temp_C_A_Povprecje * 1000) / Standardna_Pijaca, 1) & " " & Jezik.Sporocilo(155) & "]"

            ' Sixth section: the percentage by which the user's yearly amount differs from the
            ' national average, per kind and for pure alcohol.
            .Label35.Text = Jezik.Sporocilo(84) & ":"
            .Label177.Text = Jezik.Sporocilo(24) & ":"
            .Label178.Text = Jezik.Sporocilo(25) & ":"
            .Label179.Text = Jezik.Sporocilo(26) & ":"
            .Label34.Left = .Label177.Left + Jezik.Dolzina_Pijace_Max
            .Label32.Left = .Label34.Left
            .Label29.Left = .Label34.Left
            .Label150.Text = Jezik.Sporocilo(85) & ":"
            .Label147.Text = Jezik.Sporocilo(79) & ":"
            .Label148.Text = Jezik.Sporocilo(86) & ":"
            .Label153.Text = Jezik.Sporocilo(84) & ":"
            ' The widths are read after the captions just above are set, so this must stay after
            ' those assignments. The value column then starts 4 px past the widest caption.
            Dim Najdaljsa As Integer = 0
            If .Label147.Width > Najdaljsa Then Najdaljsa = .Label147.Width
            If .Label148.Width > Najdaljsa Then Najdaljsa = .Label148.Width
            If .Label153.Width > Najdaljsa Then Najdaljsa = .Label153.Width
            .Label149.Left = .Label147.Left + Najdaljsa + 4
            .Label151.Left = .Label149.Left
            .Label154.Left = .Label149.Left
            ' Vino_Skupaj / 10 is the litre total times 100, so dividing by Povprecje_Vino gives a
            ' percentage of the average, and subtracting 100 gives the difference. Example: 73,000
            ' mL against 50 L gives 7,300 / 50 − 100 = 46, shown as "+46.0 %". A "+" is added only
            ' when the total is strictly above the average. Below it, the formatted number carries
            ' its own minus, and an equal total shows "0.0 %".
            If Skupne_Statistike = False Then
                If (Vino_Skupaj / 1000) > Povprecje_Vino Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label34.Text = Predznak & Format(((Vino_Skupaj / 10) / Povprecje_Vino) - 100, "0,0.0") & " %"
                If (Pivo_Skupaj / 1000) > Povprecje_Pivo Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label32.Text = Predznak & Format(((Pivo_Skupaj / 10) / Povprecje_Pivo) - 100, "0,0.0") & " %"
                If (Zgano_Skupaj / 1000) > Povprecje_Zgano Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label29.Text = Predznak & Format(((Zgano_Skupaj / 10) / Povprecje_Zgano) - 100, "0,0.0") & " %"
            Else
                ' Combined mode first reduces the totals to one year. Example: 146,000 mL over
                ' Stevilo_Let = 2 gives the same 73,000 mL and so the same +46.0 % as above.
                If ((Vino_Skupaj / Stevilo_Let) / 1000) > Povprecje_Vino Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label34.Text = Predznak & Format((((Vino_Skupaj / Stevilo_Let) / 10) / Povprecje_Vino) - 100, "0,0.0") & " %"
                If ((Pivo_Skupaj / Stevilo_Let) / 1000) > Povprecje_Pivo Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label32.Text = Predznak & Format((((Pivo_Skupaj / Stevilo_Let) / 10) / Povprecje_Pivo) - 100, "0,0.0") & " %"
                If ((Zgano_Skupaj / Stevilo_Let) / 1000) > Povprecje_Zgano Then
                    Predznak = "+"
                Else
                    Predznak = ""
                End If
                .Label29.Text = Predznak & Format((((Zgano_Skupaj / Stevilo_Let) / 10) / Povprecje_Zgano) - 100, "0,0.0") & " %"
            End If
            ' Label154 applies the same percentage rule to pure alcohol: Skupaj × 100 / Povprecje
            ' − 100. Example: 11.16 L against 10.00 L gives "+11.6 %". The result depends on
            ' Temp_C_A_Povprecje not being zero.
            If Temp_C_A_Skupaj > Temp_C_A_Povprecje Then
                Predznak = "+"
            Else
                Predznak = ""
            End If
            .Label154.Text = Predznak & FormatNumber(((Temp_C_A_Skupaj * 100) / Temp_C_A_Povprecje) - 100, 1) & " %"

            ' OpenData(COD.Values, 1, 2) opens one series with two points: point 0 is the national
            ' average and point 1 is the user's yearly amount. Values are written between OpenData
            ' and CloseData, and RecalcScale afterwards fits the Y axis to them.
            With Statistike_Ogled.Chart1
                .OpenData(COD.Values, 1, 2)
                If Metricni_Sistem = True Then
                    .Value(0, 0) = Povprecje_Vino
                    If Skupne_Statistike = False Then
                        ' The user's value is rounded to two decimals by FormatNumber and parsed
                        ' back with CDbl, while the average is passed unrounded.
                        .Value(0, 1) = CDbl(FormatNumber(Vino_Skupaj / 1000, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Vino_Skupaj / Stevilo_Let) / 1000, 2))
                    End If
                    .AxisY.Title.Text = "L"
                Else
                    ' Both points end up in gallons: the average in litres is divided by 3.785,
                    ' and the total in mL by 3785.412.
                    .Value(0, 0) = Povprecje_Vino / 3.785
                    If Skupne_Statistike = False Then
                        .Value(0, 1) = CDbl(FormatNumber(Vino_Skupaj / 3785.412, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Vino_Skupaj / Stevilo_Let) / 3785.412, 2))
                    End If
                    .AxisY.Title.Text = "gal"
                End If
                ' SerLegBox False hides the series legend box. Legend(0) and Legend(1) name the
                ' two points with captions 79 and 86, the same texts used for Label147 and
                ' Label148.
                .SerLegBox = False
                .Series(0).Color = Color.DarkRed
                .Titles(0).Text = UCase(Jezik.Sporocilo(24))
                .Titles(0).TextColor = Color.Blue
                .Legend(0) = Jezik.Sporocilo(79)
                .Legend(1) = Jezik.Sporocilo(86)
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(COD.Values)
                .RecalcScale()
            End With

            ' Chart2 repeats the Chart1 steps for pivo, with a gold series and caption 25 as its
            ' title.
            With Statistike_Ogled.Chart2
                .OpenData(COD.Values, 1, 2)
                If Metricni_Sistem = True Then
                    .Value(0, 0) = Povprecje_Pivo
                    If Skupne_Statistike = False Then
                        .Value(0, 1) = CDbl(FormatNumber(Pivo_Skupaj / 1000, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Pivo_Skupaj / Stevilo_Let) / 1000, 2))
                    End If
                    .AxisY.Title.Text = "L"
                Else
                    .Value(0, 0) = Povprecje_Pivo / 3.785
                    If Skupne_Statistike = False Then
                        .Value(0, 1) = CDbl(FormatNumber(Pivo_Skupaj / 3785.412, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Pivo_Skupaj / Stevilo_Let) / 3785.412, 2))
                    End If
                    .AxisY.Title.Text = "gal"
                End If
                .SerLegBox = False
                .Series(0).Color = Color.Gold
                .Titles(0).Text = UCase(Jezik.Sporocilo(25))
                .Titles(0).TextColor = Color.Blue
                .Legend(0) = Jezik.Sporocilo(79)
                .Legend(1) = Jezik.Sporocilo(86)
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(COD.Values)
                .RecalcScale()
            End With

            ' Chart3 repeats the Chart1 steps for zgano, with a whitesmoke series and caption 26
            ' as its title.
            With Statistike_Ogled.Chart3
                .OpenData(COD.Values, 1, 2)
                If Metricni_Sistem = True Then
                    .Value(0, 0) = Povprecje_Zgano
                    If Skupne_Statistike = False Then
                        .Value(0, 1) = CDbl(FormatNumber(Zgano_Skupaj / 1000, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Zgano_Skupaj / Stevilo_Let) / 1000, 2))
                    End If
                    .AxisY.Title.Text = "L"
                Else
                    .Value(0, 0) = Povprecje_Zgano / 3.785
                    If Skupne_Statistike = False Then
                        .Value(0, 1) = CDbl(FormatNumber(Zgano_Skupaj / 3785.412, 2))
                    Else
                        .Value(0, 1) = CDbl(FormatNumber((Zgano_Skupaj / Stevilo_Let) / 3785.412, 2))
                    End If
                    .AxisY.Title.Text = "gal"
                End If
                .SerLegBox = False
                .Series(0).Color = Color.WhiteSmoke
                .Titles(0).Text = UCase(Jezik.Sporocilo(26))
                .Titles(0).TextColor = Color.Blue
                .Legend(0) = Jezik.Sporocilo(79)
                .Legend(1) = Jezik.Sporocilo(86)
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(COD.Values)
                .RecalcScale()
            End With

            ' Chart14 compares pure alcohol: point 0 is the rounded national figure
            ' Temp_C_A_Povprecje and point 1 is the user's yearly Temp_C_A_Skupaj, both in litres.
            ' It must stay after those two are set. The imperial branch converts both with 2.113
            ' pints per litre.
            With Statistike_Ogled.Chart14
                .OpenData(COD.Values, 1, 2)
                If Metricni_Sistem = True Then
                    .Value(0, 0) = Temp_C_A_Povprecje
                    .Value(0, 1) = Temp_C_A_Skupaj
                    .AxisY.Title.Text = "L"
                Else
                    .Value(0, 0) = Temp_C_A_Povprecje * 2.113
                    .Value(0, 1) = Temp_C_A_Skupaj * 2.113
                    .AxisY.Title.Text = "pint"
                End If
                .SerLegBox = False
                .Series(0).Color = Color.Black
                .Titles(0).Text = UCase(Jezik.Sporocilo(33))
                .Titles(0).TextColor = Color.Blue
                .Legend(0) = Jezik.Sporocilo(79)
                .Legend(1) = Jezik.Sporocilo(86)
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(COD.Values)
                .RecalcScale()
            End With
        End With
    End Sub
#End Region

End Module
