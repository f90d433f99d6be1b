' Fills the year statistics section of the Statistike_Ogled form from counts and amounts that
' other code has already stored in shared variables. Each of the five levels gets a count with its
' share of Vnosi, and the counts feed a weighted average and a five-bar chart. For each level, the
' stored wine, beer and spirit amounts are then shown in dL or oz, as a number of drinks of the
' size held in Kolicina_Pijace_*, and as a total in units of Standardna_Pijaca. The routine reads
' those shared totals, writes label and chart content and overwrites the Temp_C_A_* variables, so
' the totals must be filled before it runs.
Partial Module Statistike

    ''' <summary>
    ''' Display text comes from Sporocilo by index, so the indexes used here must match its message
    ''' table; the level counts and S*_ amounts are read but not changed.
    ''' </summary>
    Sub Stopnje_v_Letu()

        With Statistike_Ogled

            .GroupBox7.Text = Sporocilo(117)
            .Label89.Text = Sporocilo(118) & ":"

            ' Each label shows the count and its percentage of Vnosi, not of the sum of the five
            ' counts; Stopnja_1 = 3 with Vnosi = 12 reads 3x [25.0 %]. The division is unguarded,
            ' so Vnosi is expected to be non-zero.
            .Label70.Text = Format(Stopnja_1, "0,0") & "x  [" & Format(((Stopnja_1 * 100) / Vnosi), "0,0.0") & " %]"
            .Label71.Text = Format(Stopnja_2, "0,0") & "x  [" & Format(((Stopnja_2 * 100) / Vnosi), "0,0.0") & " %]"
            .Label72.Text = Format(Stopnja_3, "0,0") & "x  [" & Format(((Stopnja_3 * 100) / Vnosi), "0,0.0") & " %]"
            .Label73.Text = Format(Stopnja_4, "0,0") & "x  [" & Format(((Stopnja_4 * 100) / Vnosi), "0,0.0") & " %]"
            .Label74.Text = Format(Stopnja_5, "0,0") & "x  [" & Format(((Stopnja_5 * 100) / Vnosi), "0,0.0") & " %]"

            ' Weighted mean level: each count is multiplied by its level and the sum divided by
            ' Vnosi, so counts 1,1,1,1,0 with Vnosi 4 give (1+2+3+4)/4 = 2.5.
            .Label79.Text = Sporocilo(119) & ": " & FormatNumber(((Stopnja_1 + (Stopnja_2 * 2) + (Stopnja_3 * 3) + (Stopnja_4 * 4) + (Stopnja_5 * 5)) / Vnosi), 1)

            With .Chart7
                ' One series of five points is opened; values and legends must be set before
                ' CloseData, and RecalcScale runs afterwards so the axis fits the new counts.
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 5)
                .SerLegBox = False   ' izklop legende grafov

                .Value(0, 0) = Stopnja_1
                .Value(0, 1) = Stopnja_2
                .Value(0, 2) = Stopnja_3
                .Value(0, 3) = Stopnja_4
                .Value(0, 4) = Stopnja_5

                .AxisY.Title.Text = Sporocilo(105)

                ' Legend entries label the bars 1 to 5 in the same order as the values set above.
                .Legend(0) = "1"
                .Legend(1) = "2"
                .Legend(2) = "3"
                .Legend(3) = "4"
                .Legend(4) = "5"

                .AxisY.LabelsFormat.Decimals = 0

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)

                .RecalcScale()
            End With

            .GroupBox8.Text = Sporocilo(120)
            .Label81.Text = Sporocilo(121) & ":"

            ' Labels map to levels out of numeric order: Label107, 122, 126, 127 and 115 hold
            ' levels 1 to 5, and the drink and standard-drink labels below follow their own
            ' irregular numbering too.
            If Metricni_Sistem Then
                ' Amounts are divided by 100 to show dL, so a stored 2500 displays as 25.0 dL.
                .Label107.Text = Sporocilo(24) & ": " & FormatNumber((S1_Vino / 100), 1) & " dL;  " & Sporocilo(25) & ": " & FormatNumber((S1_Pivo / 100), 1) & " dL;  " & Sporocilo(26) & ": " & FormatNumber((S1_Zgano / 100), 1) & " dL"
                .Label122.Text = Sporocilo(24) & ": " & FormatNumber((S2_Vino / 100), 1) & " dL;  " & Sporocilo(25) & ": " & FormatNumber((S2_Pivo / 100), 1) & " dL;  " & Sporocilo(26) & ": " & FormatNumber((S2_Zgano / 100), 1) & " dL"
                .Label126.Text = Sporocilo(24) & ": " & FormatNumber((S3_Vino / 100), 1) & " dL;  " & Sporocilo(25) & ": " & FormatNumber((S3_Pivo / 100), 1) & " dL;  " & Sporocilo(26) & ": " & FormatNumber((S3_Zgano / 100), 1) & " dL"
                .Label127.Text = Sporocilo(24) & ": " & FormatNumber((S4_Vino / 100), 1) & " dL;  " & Sporocilo(25) & ": " & FormatNumber((S4_Pivo / 100), 1) & " dL;  " & Sporocilo(26) & ": " & FormatNumber((S4_Zgano / 100), 1) & " dL"
                .Label115.Text = Sporocilo(24) & ": " & FormatNumber((S5_Vino / 100), 1) & " dL;  " & Sporocilo(25) & ": " & FormatNumber((S5_Pivo / 100), 1) & " dL;  " & Sporocilo(26) & ": " & FormatNumber((S5_Zgano / 100), 1) & " dL"
            Else
                ' The same stored amounts are divided by 29.57 for the oz display; 2957 shows as
                ' 100.0 oz.
                .Label107.Text = Sporocilo(24) & ": " & FormatNumber((S1_Vino / 29.57), 1) & " oz;  " & Sporocilo(25) & ": " & FormatNumber((S1_Pivo / 29.57), 1) & " oz;  " & Sporocilo(26) & ": " & FormatNumber((S1_Zgano / 29.57), 1) & " oz"
                .Label122.Text = Sporocilo(24) & ": " & FormatNumber((S2_Vino / 29.57), 1) & " oz;  " & Sporocilo(25) & ": " & FormatNumber((S2_Pivo / 29.57), 1) & " oz;  " & Sporocilo(26) & ": " & FormatNumber((S2_Zgano / 29.57), 1) & " oz"
                .Label126.Text = Sporocilo(24) & ": " & FormatNumber((S3_Vino / 29.57), 1) & " oz;  " & Sporocilo(25) & ": " & FormatNumber((S3_Pivo / 29.57), 1) & " oz;  " & Sporocilo(26) & ": " & FormatNumber((S3_Zgano / 29.57), 1) & " oz"
                .Label127.Text = Sporocilo(24) & ": " & FormatNumber((S4_Vino / 29.57), 1) & " oz;  " & Sporocilo(25) & ": " & FormatNumber((S4_Pivo / 29.57), 1) & " oz;  " & Sporocilo(26) & ": " & FormatNumber((S4_Zgano / 29.57), 1) & " oz"
                .Label115.Text = Sporocilo(24) & ": " & FormatNumber((S5_Vino / 29.57), 1) & " oz;  " & Sporocilo(25) & ": " & FormatNumber((S5_Pivo / 29.57), 1) & " oz;  " & Sporocilo(26) & ": " & FormatNumber((S5_Zgano / 29.57), 1) & " oz"
            End If

            ' The drink count for each type is its amount divided by that type's size in
            ' Kolicina_Pijace_*; the opening bracket is followed directly by the Stavek_Pijace_*
            ' text.
            .Label108.Text = "[" & FormatNumber((S1_Vino / Kolicina_Pijace_Vino), 1) & Stavek_Pijace_Vino
            .Label109.Text = "[" & FormatNumber((S1_Pivo / Kolicina_Pijace_Pivo), 1) & Stavek_Pijace_Pivo
            .Label124.Text = "[" & FormatNumber((S1_Zgano / Kolicina_Pijace_Zgano), 1) & Stavek_Pijace_Zgano

            ' The Temp_C_A_* variables are shared and overwritten for every level, so each level's
            ' three assignments must come right before its own label.
            Temp_C_A_Vino = (((S1_Vino * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((S1_Pivo * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((S1_Zgano * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            ' Sums the three types, multiplies by 1000 and divides by Standardna_Pijaca; the 1000
            ' cancels the earlier /1000, so a level reduces to sum(amount × Cisti_Alkohol) / 0.785
            ' / Standardna_Pijaca.
            .Label188.Text = (FormatNumber((((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca), 1) & " ") _
                & Sporocilo(155)

            ' Levels 2 to 5 repeat the level 1 steps with their own S*_ totals, so a change to any
            ' formula must be made in all five copies.
            .Label121.Text = "[" & FormatNumber((S2_Vino / Kolicina_Pijace_Vino), 1) & Stavek_Pijace_Vino
            .Label120.Text = "[" & FormatNumber((S2_Pivo / Kolicina_Pijace_Pivo), 1) & Stavek_Pijace_Pivo
            .Label119.Text = "[" & FormatNumber((S2_Zgano / Kolicina_Pijace_Zgano), 1) & Stavek_Pijace_Zgano

            Temp_C_A_Vino = (((S2_Vino * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((S2_Pivo * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((S2_Zgano * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            .Label189.Text = (FormatNumber((((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca), 1) & " ") _
                & Sporocilo(155)

            .Label125.Text = "[" & FormatNumber((S3_Vino / Kolicina_Pijace_Vino), 1) & Stavek_Pijace_Vino
            .Label123.Text = "[" & FormatNumber((S3_Pivo / Kolicina_Pijace_Pivo), 1) & Stavek_Pijace_Pivo
            .Label118.Text = "[" & FormatNumber((S3_Zgano / Kolicina_Pijace_Zgano), 1) & Stavek_Pijace_Zgano

            Temp_C_A_Vino = (((S3_Vino * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((S3_Pivo * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((S3_Zgano * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            .Label191.Text = (FormatNumber((((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca), 1) & " ") _
                & Sporocilo(155)

            .Label116.Text = "[" & FormatNumber((S4_Vino / Kolicina_Pijace_Vino), 1) & Stavek_Pijace_Vino
            .Label114.Text = "[" & FormatNumber((S4_Pivo / Kolicina_Pijace_Pivo), 1) & Stavek_Pijace_Pivo
            .Label110.Text = "[" & FormatNumber((S4_Zgano / Kolicina_Pijace_Zgano), 1) & Stavek_Pijace_Zgano

            Temp_C_A_Vino = (((S4_Vino * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((S4_Pivo * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((S4_Zgano * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            .Label193.Text = (FormatNumber((((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca), 1) & " ") _
                & Sporocilo(155)

            .Label113.Text = "[" & FormatNumber((S5_Vino / Kolicina_Pijace_Vino), 1) & Stavek_Pijace_Vino
            .Label112.Text = "[" & FormatNumber((S5_Pivo / Kolicina_Pijace_Pivo), 1) & Stavek_Pijace_Pivo
            .Label111.Text = "[" & FormatNumber((S5_Zgano / Kolicina_Pijace_Zgano), 1) & Stavek_Pijace_Zgano

            Temp_C_A_Vino = (((S5_Vino * Cisti_Alkohol_Vino) / 1000) / 0.785)
            Temp_C_A_Pivo = (((S5_Pivo * Cisti_Alkohol_Pivo) / 1000) / 0.785)
            Temp_C_A_Zgano = (((S5_Zgano * Cisti_Alkohol_Zgano) / 1000) / 0.785)
            ' Last use of the Temp_C_A_* values; they still hold the level 5 results after the
            ' routine returns.
            .Label195.Text = (FormatNumber((((Temp_C_A_Vino + Temp_C_A_Pivo + Temp_C_A_Zgano) * 1000) / Standardna_Pijaca), 1) & " ") _
                & Sporocilo(155)

        End With
    End Sub

End Module
