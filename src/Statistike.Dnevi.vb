' Fills the day-statistics part of the Statistike_Ogled form from shared module counters such as
' Vnosi, the weekday counts and the gap values. Captions come from Jezik.Sporocilo. The value
' labels are aligned four pixels right of the widest caption in each group. Counts and percentages
' are shown against a fixed 365-day year and 52 weekends. Three ChartFX Lite charts get the same
' numbers. Each chart is filled between OpenData and CloseData and then rescaled.
Partial Module Statistike

#Region "Dnevi v Letu"
    Public Sub Dnevi_v_Letu()
        With Statistike_Ogled
            '------------------------------------------------------ Prerisava vrednost ----------------------------------------------------------------------------
            With .GroupBox4 : .Text = Jezik.Sporocilo(96) : End With
            .Label36.Text = Jezik.Sporocilo(97) & ":" 'Text
            .Label37.Text = Jezik.Sporocilo(98) & ":"  'Text
            ' Widths are read only after the captions are set, so the value column follows the
            ' current text. For example, widths 80 and 95 with Label36.Left at 10 put the values
            ' at 95 + 4 + 10 = 109.
            Dim pozicija_width As Integer = 0
            If .Label36.Width > pozicija_width Then : pozicija_width = .Label36.Width : End If
            If .Label37.Width > pozicija_width Then : pozicija_width = .Label37.Width : End If
            Dim pozicija_left As Integer = pozicija_width + 4 + .Label36.Left

            .Label38.Left = pozicija_left 'Item
            .Label39.Left = pozicija_left 'Item
            ' Sober days are 365 minus Vnosi. With Vnosi = 73 this is 292 days, and 292 * 100 /
            ' 365 = 80, shown as "80 %". The / operator gives a Double, so nothing is truncated
            ' before Format rounds.
            .Label38.Text = Format(365 - Vnosi, "0,0") & " " & Jezik.Sporocilo(99) & "  [" & Format(((365 - Vnosi) * 100) / 365, "0,0") & " %]" 'Item
            .Label39.Text = Format(Vnosi, "00,0") & " " & Jezik.Sporocilo(99) & "  [" & Format((Vnosi * 100) / 365, "0,0") & " %]" 'Item

            ' The 365 shown here is the same fixed year length used as the divisor above.
            .Label66.Text = Jezik.Sporocilo(100) & ": 365"
            '------------------------------------------------------ Nariše številčni pie ---------------------------------------------------------------------
            .GroupBox6.Text = Jezik.Sporocilo(101)
            .Label65.Text = Jezik.Sporocilo(102) & ":"  'Text
            .Label64.Text = Jezik.Sporocilo(103) & ":"  'Text

            pozicija_width = 0
            If .Label65.Width > pozicija_width Then : pozicija_width = .Label65.Width : End If
            If .Label64.Width > pozicija_width Then : pozicija_width = .Label64.Width : End If
            pozicija_left = pozicija_width + 4 + .Label65.Left

            .Label63.Left = pozicija_left 'Item
            .Label62.Left = pozicija_left 'Item
            ' Skupno counts Friday plus Saturday entries as weekend entries, set against 52
            ' weekends.
            Dim Skupno As Integer
            Skupno = Petek + Sobota
            .Label63.Text = (52 - CDbl(Format(Skupno, "0,0"))) & "  [" & Format(((52 - Skupno) * 100) / 52, "0,0") & " %]"
            .Label62.Text = Format(Skupno, "0,0") & "  [" & Format((Skupno * 100) / 52, "0,0") & " %]"

            .Label67.Text = Jezik.Sporocilo(104) & ": 52"
            With .Chart6
                ' Opens one series with two points. Values and legends must be written before
                ' CloseData, and RecalcScale runs after it so the axis fits the new numbers.
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 2)
                .SerLegBox = False
                .Value(0, 0) = 52 - Skupno
                .Value(0, 1) = Skupno
                ' Point 1 is the weekend-with-entries slice, drawn in gold.
                .Point(1).Color = (System.Drawing.Color.Gold)

                .Legend(0) = "Trezni vikendi"
                .Legend(1) = "Vinjeni vikendi"
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With
            With .Chart4
                ' Same two-point layout as Chart6, but over 365 days: point 0 holds days without
                ' entries and point 1 holds Vnosi in gold.
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 2)
                .SerLegBox = False
                .Value(0, 0) = 365 - Vnosi
                .Value(0, 1) = Vnosi
                .Point(1).Color = (System.Drawing.Color.Gold)

                .Legend(0) = "Trezni dnevi"
                .Legend(1) = "Vinjeni dnevi"
                .AxisY.LabelsFormat.Decimals = 1
                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With
            '------------------------------------------------------ razporeja dneve v tednu---------------------------------------------------------------------
            .GroupBox5.Text = Jezik.Sporocilo(186)
            .Label43.Text = Jezik.Sporocilo(187) & ":" 'Item
            .Label42.Text = Jezik.Sporocilo(13) & ":" 'Text
            .Label41.Text = Jezik.Sporocilo(14) & ":" 'Text
            .Label45.Text = Jezik.Sporocilo(15) & ":" 'Text
            .Label47.Text = Jezik.Sporocilo(16) & ":" 'Text
            .Label49.Text = Jezik.Sporocilo(17) & ":" 'Text
            .Label51.Text = Jezik.Sporocilo(18) & ":" 'Text
            .Label53.Text = Jezik.Sporocilo(19) & ":" 'Text

            pozicija_width = 0
            If .Label42.Width > pozicija_width Then : pozicija_width = .Label42.Width : End If
            If .Label41.Width > pozicija_width Then : pozicija_width = .Label41.Width : End If
            If .Label45.Width > pozicija_width Then : pozicija_width = .Label45.Width : End If
            If .Label47.Width > pozicija_width Then : pozicija_width = .Label47.Width : End If
            If .Label49.Width > pozicija_width Then : pozicija_width = .Label49.Width : End If
            If .Label51.Width > pozicija_width Then : pozicija_width = .Label51.Width : End If
            If .Label53.Width > pozicija_width Then : pozicija_width = .Label53.Width : End If
            ' All seven weekday captions share one value column, measured from Label42's left
            ' edge.
            pozicija_left = pozicija_width + 4 + .Label42.Left

            .Label55.Left = pozicija_left
            .Label56.Left = pozicija_left
            .Label57.Left = pozicija_left
            .Label58.Left = pozicija_left
            .Label59.Left = pozicija_left
            .Label60.Left = pozicija_left
            .Label61.Left = pozicija_left

            ' Each weekday share is its count over Vnosi, with one decimal. For example, 10 of 80
            ' gives 12.5 %. When Vnosi is 0, the Double division yields NaN or Infinity instead of
            ' throwing, and Format prints that.
            .Label55.Text = Format(Ponedeljek, "0,0") & "x" & "  [" & Format(((Ponedeljek * 100) / Vnosi), "0,0.0") & " %]" 'Item
            .Label56.Text = Format(Torek, "0,0") & "x" & "  [" & Format(((Torek * 100) / Vnosi), "0,0.0") & " %]"  'Item
            .Label57.Text = Format(Sreda, "0,0") & "x" & "  [" & Format(((Sreda * 100) / Vnosi), "0,0.0") & " %]" 'Item
            .Label58.Text = Format(Cetrtek, "0,0") & "x" & "  [" & Format(((Cetrtek * 100) / Vnosi), "0,0.0") & " %]" 'Item
            .Label59.Text = Format(Petek, "0,0") & "x" & "  [" & Format(((Petek * 100) / Vnosi), "0,0.0") & " %]" 'Item
            .Label60.Text = Format(Sobota, "0,0") & "x" & "  [" & Format(((Sobota * 100) / Vnosi), "0,0.0") & " %]" 'Item
            .Label61.Text = Format(Nedelja, "0,0") & "x" & "  [" & Format(((Nedelja * 100) / Vnosi), "0,0.0") & " %]" 'Item
            '------------------------------------------------------ Nariše bar Chart ---------------------------------------------------------------------
            With .Chart5
                ' Seven points, one per weekday. Index 0 to 6 runs from Monday to Sunday and must
                ' stay in step with Legend indices 0 to 6 below.
                .OpenData(SoftwareFX.ChartFX.Lite.COD.Values, 1, 7)
                .SerLegBox = False

                .Value(0, 0) = Ponedeljek
                .Value(0, 1) = Torek
                .Value(0, 2) = Sreda
                .Value(0, 3) = Cetrtek
                .Value(0, 4) = Petek
                .Value(0, 5) = Sobota
                .Value(0, 6) = Nedelja

                .AxisY.Title.Text = Jezik.Sporocilo(105)

                .Legend(0) = Jezik.Sporocilo(106)
                .Legend(1) = Jezik.Sporocilo(107)
                .Legend(2) = Jezik.Sporocilo(108)
                .Legend(3) = Jezik.Sporocilo(109)
                .Legend(4) = Jezik.Sporocilo(110)
                .Legend(5) = Jezik.Sporocilo(111)
                .Legend(6) = Jezik.Sporocilo(112)
                ' Weekday counts are whole numbers, so the Y labels show no decimals. The pies
                ' above use one decimal.
                .AxisY.LabelsFormat.Decimals = 0
                .CloseData(SoftwareFX.ChartFX.Lite.COD.Values)
                .RecalcScale()
            End With
            '------------------------------------------------------ Prerisava vrednost ----------------------------------------------------------------------------
            .Label163.Text = Jezik.Sporocilo(113) & ":" 'Text
            .Label161.Text = Jezik.Sporocilo(115) & ":" 'Text
            .Label159.Text = Jezik.Sporocilo(116) & ":" 'Text
            pozicija_width = 0
            If .Label163.Width > pozicija_width Then : pozicija_width = .Label163.Width : End If
            If .Label161.Width > pozicija_width Then : pozicija_width = .Label161.Width : End If
            If .Label159.Width > pozicija_width Then : pozicija_width = .Label159.Width : End If
            ' Third caption group. Its value column is measured from Label163's left edge.
            pozicija_left = pozicija_width + 4 + .Label163.Left
            '------------------------------------------------------ Napolni Labelle ---------------------------------------------------------------------------------
            .Label158.Left = pozicija_left 'Item
            .Label157.Left = pozicija_left 'Item
            .Label156.Left = pozicija_left 'Item

            ' The average gap is 365 divided by Vnosi. For example, 73 entries give 5. Zero
            ' entries give Infinity, as with the percentages above.
            .Label158.Text = Jezik.Sporocilo(114) & " " & Format(365 / Vnosi, "0,0") & " " & Jezik.Sporocilo(189)
            ' The minimum and maximum gaps are read from module fields and only formatted here,
            ' with the same unit text, Sporocilo(189), as the average.
            .Label157.Text = Format(Minimalni_Razmak_med_Zabavami, "0,0") & " " & Jezik.Sporocilo(189)
            .Label156.Text = Format(Maksimalni_Razmak_med_Zabavami, "0,0") & " " & Jezik.Sporocilo(189)
        End With
    End Sub
#End Region

End Module
