' Fills the chart and label controls on the Statistike_Ogled form with per-period statistics,
' using totals already held in module-level variables that these routines only read. Letni_Casi
' covers the four seasons: entry counts with percentages in a legend and a chart, then
' drink-volume charts per season. Meseci_v_Letu charts entry counts and average volume per entry
' for months 1 to 12. Zabave_v_Letih charts the count per year, taking the year names from the
' main window's combo box. Each chart is filled between OpenData and CloseData and then rescaled,
' and captions come from Sporocilo by index.
Partial Module Statistike

    'Letni časi

    Public Sub Letni_Casi()
        With Statistike_Ogled

            .GroupBox9.Text = Sporocilo(122)

            .Label131.Text = Sporocilo(123) & ":"
            .Label130.Text = Sporocilo(124) & ":"
            .Label133.Text = Sporocilo(125) & ":"
            .Label135.Text = Sporocilo(126) & ":"


            'Poravnava številk v legendi
            Dim Najdaljsa As Integer = 0
            If .Label131.Width > Najdaljsa Then Najdaljsa = .Label131.Width
            If .Label130.Width > Najdaljsa Then Najdaljsa = .Label130.Width
            If .Label133.Width > Najdaljsa Then Najdaljsa = .Label133.Width
            If .Label135.Width > Najdaljsa Then Najdaljsa = .Label135.Width

            ' Every value label uses Label131's Left as the base, so the captions are assumed to
            ' share that left edge.
            .Label129.Left = .Label131.Left + Najdaljsa + 4
            .Label136.Left = .Label129.Left
            .Label137.Left = .Label129.Left
            .Label138.Left = .Label129.Left

            ' Shows the count with thousands grouping, then its share of Vnosi to one decimal. For
            ' example, Pomlad = 25 and Vnosi = 200 gives 25 * 100 / 200 = 12.5, shown as 25x
            ' [12.5 %].
            .Label129.Text = Format(Pomlad, "0,0") & "x  [" & Format(Pomlad * 100 / Vnosi, "0,0.0") & " %]"
            .Label136.Text = Format(Poletje, "0,0") & "x  [" & Format(Poletje * 100 / Vnosi, "0,0.0") & " %]"
            .Label137.Text = Format(Jesen, "0,0") & "x  [" & Format(Jesen * 100 / Vnosi, "0,0.0") & " %]"
            .Label138.Text = Format(Zima, "0,0") & "x  [" & Format(Zima * 100 / Vnosi, "0,0.0") & " %]"

            'Risanje grafa
            With .Chart8
                ' Opens one series with four points, one per season. The order spring, summer,
                ' autumn, winter must match the Legend indexes below.
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 4)
                .SerLegBox = False
                .LegendBox = True

                .Value(0, 0) = Pomlad
                .Value(0, 1) = Poletje
                .Value(0, 2) = Jesen
                .Value(0, 3) = Zima

                ' Legend captions reuse the same texts as the labels above, so the chart and the
                ' text legend name the seasons identically.
                .Legend(0) = Sporocilo(123)
                .Legend(1) = Sporocilo(124)
                .Legend(2) = Sporocilo(125)
                .Legend(3) = Sporocilo(126)

                .AxisY.LabelsFormat.Decimals = 1

                ' CloseData commits the values, and RecalcScale refits the Y axis to them.
                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With


            .GroupBox10.Text = Sporocilo(131)
            .Label152.Text = Sporocilo(132) & ":"

            'Risanje grafa
            With .Chart9
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 4)

                ' Volumes are divided by 100 for the dL axis or by 29.57 for the oz axis, then
                ' rounded to one decimal. For example, 500 gives 5.0 dL or 500 / 29.57 = 16.9 oz.
                If Metricni_Sistem = True Then
                    .Value(0, 0) = FormatNumber(Vino_Pomlad / 100, 1)
                    .Value(0, 1) = FormatNumber(Vino_Poletje / 100, 1)
                    .Value(0, 2) = FormatNumber(Vino_Jesen / 100, 1)
                    .Value(0, 3) = FormatNumber(Vino_Zima / 100, 1)

                    .AxisY.Title.Text = "dL"
                Else
                    .Value(0, 0) = FormatNumber(Vino_Pomlad / 29.57, 1)
                    .Value(0, 1) = FormatNumber(Vino_Poletje / 29.57, 1)
                    .Value(0, 2) = FormatNumber(Vino_Jesen / 29.57, 1)
                    .Value(0, 3) = FormatNumber(Vino_Zima / 29.57, 1)

                    .AxisY.Title.Text = "oz"
                End If

                .SerLegBox = False
                .Series(0).Color = Color.DarkRed

                ' The three volume charts differ only in source variables, series colour and
                ' title, so a change to one usually belongs in all three.
                .Titles(0).Text = UCase(Sporocilo(24))
                .Titles(0).TextColor = Color.Blue

                .Legend(0) = Sporocilo(127)
                .Legend(1) = Sporocilo(128)
                .Legend(2) = Sporocilo(129)
                .Legend(3) = Sporocilo(130)

                .AxisY.LabelsFormat.Decimals = 1

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With

            With .Chart10
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 4)

                If Metricni_Sistem = True Then
                    .Value(0, 0) = FormatNumber(Pivo_Pomlad / 100, 1)
                    .Value(0, 1) = FormatNumber(Pivo_Poletje / 100, 1)
                    .Value(0, 2) = FormatNumber(Pivo_Jesen / 100, 1)
                    .Value(0, 3) = FormatNumber(Pivo_Zima / 100, 1)

                    .AxisY.Title.Text = "dL"
                Else
                    .Value(0, 0) = FormatNumber(Pivo_Pomlad / 29.57, 1)
                    .Value(0, 1) = FormatNumber(Pivo_Poletje / 29.57, 1)
                    .Value(0, 2) = FormatNumber(Pivo_Jesen / 29.57, 1)
                    .Value(0, 3) = FormatNumber(Pivo_Zima / 29.57, 1)

                    .AxisY.Title.Text = "oz"
                End If

                .SerLegBox = False
                .Series(0).Color = Color.Gold

                .Titles(0).Text = UCase(Sporocilo(25))
                .Titles(0).TextColor = Color.Blue

                .Legend(0) = Sporocilo(127)
                .Legend(1) = Sporocilo(128)
                .Legend(2) = Sporocilo(129)
                .Legend(3) = Sporocilo(130)

                .AxisY.LabelsFormat.Decimals = 1

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With

            With .Chart11
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 4)

                If Metricni_Sistem = True Then
                    .Value(0, 0) = FormatNumber(Zgano_Pomlad / 100, 1)
                    .Value(0, 1) = FormatNumber(Zgano_Poletje / 100, 1)
                    .Value(0, 2) = FormatNumber(Zgano_Jesen / 100, 1)
                    .Value(0, 3) = FormatNumber(Zgano_Zima / 100, 1)

                    .AxisY.Title.Text = "dL"
                Else
                    .Value(0, 0) = FormatNumber(Zgano_Pomlad / 29.57, 1)
                    .Value(0, 1) = FormatNumber(Zgano_Poletje / 29.57, 1)
                    .Value(0, 2) = FormatNumber(Zgano_Jesen / 29.57, 1)
                    .Value(0, 3) = FormatNumber(Zgano_Zima / 29.57, 1)

                    .AxisY.Title.Text = "oz"
                End If

                .SerLegBox = False
                .Series(0).Color = Color.WhiteSmoke

                .Titles(0).Text = UCase(Sporocilo(26))
                .Titles(0).TextColor = Color.Blue

                .Legend(0) = Sporocilo(127)
                .Legend(1) = Sporocilo(128)
                .Legend(2) = Sporocilo(129)
                .Legend(3) = Sporocilo(130)

                .AxisY.LabelsFormat.Decimals = 1

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With

        End With
    End Sub

    'Meseci
    Public Sub Meseci_v_Letu()

        With Statistike_Ogled

            .TabControl2.TabPages(0).Text = Sporocilo(134)
            ' The second tab is captioned only if it exists.
            If .TabControl2.TabPages.Count > 1 Then .TabControl2.TabPages(1).Text = Sporocilo(188)

            'Število vnosov
            With Statistike_Ogled.Chart12

                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 12)
                .SerLegBox = False

                ' Point i holds month i + 1, so the legend shows 1 to 12, and Meseci is indexed 0
                ' to 11 by month.
                For i As Integer = 0 To 11
                    .Value(0, i) = Meseci(i)
                    .Legend(i) = i + 1
                Next

                .AxisY.Title.Text = Sporocilo(105)
                .AxisY.LabelsFormat.Decimals = 0

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()

            End With

            With Statistike_Ogled.Chart15

                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 12)
                .SerLegBox = False

                ' Plots the average volume per entry for each month. For example,
                ' Meseci_Alkohol(i) = 1500 and Meseci(i) = 3 gives 500 / 100 = 5 dL.
                For i As Integer = 0 To 11
                    If Metricni_Sistem = True Then
                        ' Months with no entries get no value assigned, which avoids dividing by
                        ' zero. The axis title is set only when at least one month has entries.
                        If Meseci(i) > 0 Then
                            .Value(0, i) = Meseci_Alkohol(i) / Meseci(i) / 100
                            .AxisY.Title.Text = "dL"
                        End If
                    Else
                        If Meseci(i) > 0 Then
                            .Value(0, i) = Meseci_Alkohol(i) / Meseci(i) / 29.57
                            .AxisY.Title.Text = "oz"
                        End If
                    End If

                    .Legend(i) = i + 1
                Next

                .AxisY.LabelsFormat.Decimals = 2

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()

            End With

        End With

    End Sub

    'LETNICA ZABAV
    Public Sub Zabave_v_Letih()
        With Statistike_Ogled
            .GroupBox12.Text = Sporocilo(135)

            With Statistike_Ogled.Chart13
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, Stevilo_Let)
                .SerLegBox = False

                ' stevec is the last combo item index. The loop walks from that index down to 1,
                ' so item 0 is never charted. For example, with 4 items stevec is 3, and points 0,
                ' 1 and 2 take items 3, 2 and 1. With one item or none, nothing is plotted.
                Dim stevec As Integer = MAIN.ToolStripComboBox1.Items.Count - 1

                For i As Integer = 0 To stevec - 1
                    ' Stevilo_Zabav_v_Letih is read at the same index as the combo item, so the
                    ' two must stay aligned. The point count opened above comes from Stevilo_Let,
                    ' not from the combo.
                    .Value(0, i) = Stevilo_Zabav_v_Letih(stevec - i)
                    .Legend(i) = MAIN.ToolStripComboBox1.Items(stevec - i)
                Next

                .AxisY.Title.Text = Sporocilo(105)
                .AxisY.LabelsFormat.Decimals = 0

                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With
        End With

    End Sub
End Module
