' Prepares the data and the window for the statistics views. One routine merges the rows of every
' per-year SQLite table into one in-memory DataTable for combined statistics. Another relabels the
' statistics window and drops the tab page that does not fit the current mode. A third copies user
' settings into module fields. They share module-level state (conn, cmd, rd, Tabela_Skupni_Vnosi,
' Skupne_Statistike, Stevilo_Let) and the main form's year combo box, whose items name the tables
' that are read.
Partial Module Statistike
    

    Public Sub Nalozi_Tabelo_Vseh_Vnosov()
        'naredimo tabelo za vnosne celice
        Tabela_Skupni_Vnosi = New DataTable("Tabela skupni vnosi")
        ' The columns dan_beseda, cisti_alkohol, standardna_pijaca and opis are never set by the
        ' loop below, so after loading they stay DBNull.
        With Tabela_Skupni_Vnosi
            Dim Stolpec As New DataColumn("id", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("datum", Type.GetType("System.DateTime"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("dan_stevilka", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("dan_beseda", Type.GetType("System.String"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("cisti_alkohol", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("standardna_pijaca", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("stopnja", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("vino", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("pivo", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("zgano", Type.GetType("System.Decimal"))
            .Columns.Add(Stolpec)
            Stolpec = New DataColumn("opis", Type.GetType("System.String"))
            .Columns.Add(Stolpec)
        End With

        ' Splošna zanka bere rd po posameznih tabelah
        Try

            ' The connection is closed first because ConnectionString cannot be changed while the
            ' connection is open.
            If conn.State = ConnectionState.Open Then conn.Close()

            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"
            conn.Open()

            cmd = conn.CreateCommand()

            ' The loop starts at index 1, so item 0 is skipped. With three items, only the tables
            ' for items 1 and 2 are read. With one item or none, the loop does not run and the
            ' table stays empty.
            For lst = 1 To MAIN.ToolStripComboBox1.Items.Count - 1

                ' Double quotes inside the item are doubled so the whole name stays one quoted
                ' identifier. For example, item 2023 gives "L_2023". Rows come in id order within
                ' each table and in combo order across tables.
                cmd.CommandText = "SELECT id, datum, dan, stopnja, vino, pivo, zgano FROM """ & ("L_" & CStr(MAIN.ToolStripComboBox1.Items(lst))).Replace("""", """""") & """ ORDER BY id ASC;"
                rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim row As DataRow = Tabela_Skupni_Vnosi.NewRow()
                    ' Only columns that have a matching source column get a value. Every other
                    ' column is left DBNull.
                    For Each column As DataColumn In Tabela_Skupni_Vnosi.Columns
                        If column.ColumnName = "id" Then
                            row(column) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("id")))
                        ElseIf column.ColumnName = "datum" Then
                            row(column) = Convert.ToDateTime(rd.Item(rd.GetOrdinal("datum")))
                        ElseIf column.ColumnName = "dan_stevilka" Then
                            ' The Int16 result is converted again into the Decimal column. A value
                            ' outside the Int16 range throws and ends the whole load in the Catch
                            ' below.
                            row(column) = Convert.ToInt16(rd.Item(rd.GetOrdinal("dan")))
                        ElseIf column.ColumnName = "stopnja" Then
                            row(column) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("stopnja")))
                        ElseIf column.ColumnName = "vino" Then
                            row(column) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("vino")))
                        ElseIf column.ColumnName = "pivo" Then
                            row(column) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("pivo")))
                        ElseIf column.ColumnName = "zgano" Then
                            row(column) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("zgano")))
                        End If
                    Next
                    Tabela_Skupni_Vnosi.Rows.Add(row)
                End While

                ' This marks the rows added so far as Unchanged, so the table holds no pending
                ' inserts.
                Tabela_Skupni_Vnosi.AcceptChanges()
                ' The reader must be closed before the next pass calls ExecuteReader on the same
                ' command.
                rd.Close()

            Next

            Baza.Napolni_Seznam_z_SD(True)

        Catch ex As Exception
            ' Rows already added from earlier tables stay in the table, and Napolni_Seznam_z_SD is
            ' skipped.
            MsgBox("Napaka pri branju tabele za skupno statistiko " & Leto & "!" & Environment.NewLine & Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            ' This runs on both success and failure, so the connection is not left open.
            cmd.Dispose()
            conn.Close()
        End Try

    End Sub

    Public Sub Preimenuj_Labele()

        With Statistike_Ogled

            .LinkLabel1.Text = Jezik.Sporocilo(185)

            ' Single-year mode removes tab page 6, and combined mode removes tab page 2. Disposing
            ' a page also removes it from the TabControl, so the pages after it move down one
            ' index.
            If Skupne_Statistike = False Then
                .TabControl1.TabPages(6).Dispose()
                .Text = Jezik.Sporocilo(87) & " " & MAIN.ToolStripComboBox1.SelectedItem
                .GroupBox1.Text = Jezik.Sporocilo(77)
                .Label15.Text = Jezik.Sporocilo(81) & ":"
                .GroupBox3.Text = Jezik.Sporocilo(83)
            Else
                .TabControl1.TabPages(2).Dispose()
                .Text = Jezik.Sporocilo(88) & " " & Stevilo_Let & " " & Jezik.Sporocilo(89)
                .GroupBox1.Text = Jezik.Sporocilo(90) & Stevilo_Let & " " & Jezik.Sporocilo(91)
                .Label15.Text = Jezik.Sporocilo(92) & ":"
                .GroupBox3.Text = Jezik.Sporocilo(93)
            End If

        End With

    End Sub

    Public Sub Osvezi_Nastavitve()

        Metricni_Sistem = My.Settings.Prog_Metricni_Sistem
        ' The national averages are converted to Decimal here so later arithmetic uses Decimal.
        Povprecje_Vino = CDec(My.Settings.Prog_Drzavno_Povprecje_Vino)
        Povprecje_Pivo = CDec(My.Settings.Prog_Drzavno_Povprecje_Pivo)
        Povprecje_Zgano = CDec(My.Settings.Prog_Drzavno_Povprecje_Zgano)
        ' Each drink phrase wraps the user's drink name. For example, the name Pivo gives "x
        ' Pivo]".
        Stavek_Pijace_Vino = "x " & My.Settings.User_Pijaca_Vino_Ime & "]"
        Stavek_Pijace_Pivo = "x " & My.Settings.User_Pijaca_Pivo_Ime & "]"
        Stavek_Pijace_Zgano = "x " & My.Settings.User_Pijaca_Zgano_Ime & "]"
        Kolicina_Pijace_Vino = My.Settings.User_Pijaca_Vino_Kolicina
        Kolicina_Pijace_Pivo = My.Settings.User_Pijaca_Pivo_Kolicina
        Kolicina_Pijace_Zgano = My.Settings.User_Pijaca_Zgano_Kolicina
        Standardna_Pijaca = My.Settings.Prog_Standardna_Pijaca

    End Sub

End Module
