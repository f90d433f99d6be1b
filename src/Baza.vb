''' <summary>
''' Keeps a local SQLite database of daily drink entries, one table per calendar year named L_
''' followed by the year, and mirrors the selected year into a DataTable shown in
''' MAIN.DataGridView3. Each routine that touches the database reuses the single module-level
''' connection and command: it closes any open connection, sets the connection string, opens it,
''' creates a fresh command and, in Finally, disposes the command and closes the connection. A
''' routine that calls another database routine, as Shrani_Uredi_Vnos does with Preveri_Leto and
''' Nalozi_Seznam_Dni, must therefore make that call before opening or after finishing its own
''' statements. The year combo box MAIN.ToolStripComboBox1 is the list of existing tables:
''' Nalozi_Combo_Leta fills it from the database, and Preveri_Leto consults it before creating a
''' table. Saving or deleting writes to the database and then rebuilds the list through
''' Nalozi_Seznam_Dni, which fills the computed alcohol columns through Napolni_Seznam_z_SD.
''' </summary>
Module Baza
    ''' <summary>
    ''' Shared by every database routine here; each one resets its connection string and reopens it,
    ''' so no routine can rely on it staying open across a call to another routine in this module.
    ''' </summary>
    Private conn As New SQLite.SQLiteConnection
    ''' <summary>
    ''' Replaced by CreateCommand in each routine; every Finally disposes whatever command this
    ''' field holds at that moment.
    ''' </summary>
    Private cmd As New SQLite.SQLiteCommand
    ''' <summary>
    ''' Reader for the current SELECT; it is closed before the same connection runs another
    ''' statement.
    ''' </summary>
    Private rd As IDataReader

    ''' <summary>
    ''' Rebuilt by every Nalozi_Seznam_Dni call and bound to DataGridView3; its column order fixes
    ''' the grid column indexes used there.
    ''' </summary>
    Public Tabela_Seznam As DataTable
    ''' <summary>
    ''' Position manager for Tabela_Seznam, taken from the grid's binding context and replaced after
    ''' each reload, so an earlier reference tracks a table no longer shown.
    ''' </summary>
    Public Currency_Seznam As CurrencyManager
    Public DataRowView_Seznam As DataRowView

    ''' <summary>
    ''' Runs only when the database file is missing: New=True lets SQLite create the file, and the
    ''' table for the current year, e.g. L_2025, is created in it. Errors show message 11 with the
    ''' exception text.
    ''' </summary>
    Public Sub Preveri_Bazo()
        If System.IO.File.Exists(MAIN.Prog_Baza) = False Then
            Try
                If conn.State = ConnectionState.Open Then conn.Close()
                conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=True;Version=3;UTF8Encoding=True;"

                conn.Open()
                cmd = conn.CreateCommand
                ' Every CREATE TABLE in this module uses this layout; dan holds the weekday number
                ' as text, and Nalozi_Seznam_Dni reads these column names.
                cmd.CommandText = "CREATE TABLE L_" & DateTime.Now.Year & " (id INTEGER PRIMARY KEY AUTOINCREMENT,datum TEXT,dan TEXT,stopnja NUMERIC,vino NUMERIC,pivo NUMERIC,zgano NUMERIC,opis TEXT); "
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(Jezik.Sporocilo(11) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
            Finally
                cmd.Dispose()
                conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' When the file at MAIN.Prog_Serijska_Baza is missing, Serijska.Ustvari_DrinkProg_DLL is
    ''' called. If either library file is missing from the application folder, message 165 is shown
    ''' and End stops the whole program at once.
    ''' </summary>
    Public Sub Preveri_Datoteke()
        If System.IO.File.Exists(MAIN.Prog_Serijska_Baza) = False Then Serijska.Ustvari_DrinkProg_DLL()

        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ChartFX.Lite.dll") = False Then MsgBox(Jezik.Sporocilo(165), MsgBoxStyle.Critical) : End

        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\System.Data.SQLite.dll") = False Then MsgBox(Jezik.Sporocilo(165), MsgBoxStyle.Critical) : End
    End Sub

    ''' <summary>
    ''' Fills the year combo box from the database's table names, newest year first because the
    ''' names sort descending, and makes sure the current year's table exists.
    ''' </summary>
    Public Sub Nalozi_Combo_Leta()
        Try
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

            conn.Open()
            cmd = conn.CreateCommand
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table' ORDER BY name DESC;"
            rd = cmd.ExecuteReader()

            MAIN.ToolStripComboBox1.Items.Clear()
            Dim Leta As String = ""
            While rd.Read
                Leta = Convert.ToString(rd.Item(rd.GetOrdinal("name")))
                ' SQLite adds sqlite_sequence itself for AUTOINCREMENT tables; without this skip
                ' it would appear in the list as lite_sequence.
                If Leta = "sqlite_sequence" Then Continue While
                Leta = Leta.Remove(0, 2) 'odstrani L_ izpred leta
                MAIN.ToolStripComboBox1.Items.Add(Leta)
            End While

            ' The reader is closed first so the same connection can run the CREATE TABLE below.
            rd.Close()
            ' A missing current year gets its table here, and its item is appended, so it sits
            ' last rather than in the descending order of the others.
            If MAIN.ToolStripComboBox1.Items.Contains(DateTime.Now.Year.ToString) = False Then
                cmd.CommandText = "CREATE TABLE L_" & DateTime.Now.Year & " (id INTEGER PRIMARY KEY AUTOINCREMENT,datum TEXT,dan TEXT,stopnja NUMERIC,vino NUMERIC,pivo NUMERIC,zgano NUMERIC,opis TEXT); "
                cmd.ExecuteNonQuery()
                MAIN.ToolStripComboBox1.Items.Add(DateTime.Now.Year.ToString)
            End If

        Catch ex As Exception
            MsgBox(Jezik.Sporocilo(12) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every entry of table L_ plus Leto into a new Tabela_Seznam, fills the computed
    ''' columns, binds the table to DataGridView3 newest date first, and refreshes Currency_Seznam
    ''' and the row-count label. If Leto names no existing table, message 29 with the year appears
    ''' and the grid keeps its old data source.
    ''' </summary>
    Public Sub Nalozi_Seznam_Dni(ByVal Leto As String)
        Tabela_Seznam = New DataTable("Tabela seznam")
        Dim Col As DataColumn

        ' The grid formatting below relies on this column order: 0 id, 1 datum, 2 dan_stevilka, 3
        ' dan_beseda, 4 cisti_alkohol, 5 standardna_pijaca, 6 stopnja, 7 vino, 8 pivo, 9 zgano, 10
        ' opis.
        With Tabela_Seznam
            Col = New DataColumn("id", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("datum", System.Type.GetType("System.DateTime"))
            .Columns.Add(Col)
            Col = New DataColumn("dan_stevilka", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("dan_beseda", System.Type.GetType("System.String"))
            .Columns.Add(Col)
            Col = New DataColumn("cisti_alkohol", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("standardna_pijaca", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("stopnja", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("vino", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("pivo", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("zgano", System.Type.GetType("System.Decimal"))
            .Columns.Add(Col)
            Col = New DataColumn("opis", System.Type.GetType("System.String"))
            .Columns.Add(Col)
        End With

        Try
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

            conn.Open()
            cmd = conn.CreateCommand
            cmd.CommandText = "SELECT id, datum, dan, stopnja, vino, pivo, zgano, opis FROM L_" & Leto & " ORDER BY id ASC;"
            rd = cmd.ExecuteReader()

            Dim Dan_S As Integer = 0
            While rd.Read
                Dim Insert_Row As DataRow
                Insert_Row = Tabela_Seznam.NewRow()
                ' Each column is matched by name to its source field; cisti_alkohol and
                ' standardna_pijaca have no source and stay empty until Napolni_Seznam_z_SD fills
                ' them.
                For Each Col In Tabela_Seznam.Columns
                    If Col.ColumnName = "id" Then Insert_Row.Item(Col) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("id"))) : Continue For

                    ' datum is stored as text, so Convert.ToDateTime parses it with the current
                    ' culture's date rules.
                    If Col.ColumnName = "datum" Then Insert_Row.Item(Col) = Convert.ToDateTime(rd.Item(rd.GetOrdinal("datum"))) : Continue For

                    If Col.ColumnName = "dan_stevilka" Then Insert_Row.Item(Col) = Convert.ToInt16(rd.Item(rd.GetOrdinal("dan"))) : Continue For

                    ' dan holds the DayOfWeek number, 0 for Sunday through 6 for Saturday, so 1 to
                    ' 6 map to messages 13 to 18 and 0 maps to message 19; any other value leaves
                    ' the cell empty.
                    If Col.ColumnName = "dan_beseda" Then
                        Dan_S = Convert.ToInt16(rd.Item(rd.GetOrdinal("dan")))
                        If Dan_S = 1 Then Insert_Row.Item(Col) = Jezik.Sporocilo(13) : Continue For
                        If Dan_S = 2 Then Insert_Row.Item(Col) = Jezik.Sporocilo(14) : Continue For
                        If Dan_S = 3 Then Insert_Row.Item(Col) = Jezik.Sporocilo(15) : Continue For
                        If Dan_S = 4 Then Insert_Row.Item(Col) = Jezik.Sporocilo(16) : Continue For
                        If Dan_S = 5 Then Insert_Row.Item(Col) = Jezik.Sporocilo(17) : Continue For
                        If Dan_S = 6 Then Insert_Row.Item(Col) = Jezik.Sporocilo(18) : Continue For
                        If Dan_S = 0 Then Insert_Row.Item(Col) = Jezik.Sporocilo(19) : Continue For
                    End If

                    If Col.ColumnName = "stopnja" Then Insert_Row.Item(Col) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("stopnja"))) : Continue For

                    If Col.ColumnName = "vino" Then Insert_Row.Item(Col) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("vino"))) : Continue For

                    If Col.ColumnName = "pivo" Then Insert_Row.Item(Col) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("pivo"))) : Continue For

                    If Col.ColumnName = "zgano" Then Insert_Row.Item(Col) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("zgano"))) : Continue For

                    If Col.ColumnName = "opis" Then Insert_Row.Item(Col) = Convert.ToString(rd.Item(rd.GetOrdinal("opis"))) : Continue For
                Next

                Tabela_Seznam.Rows.Add(Insert_Row)
            End While
            Tabela_Seznam.AcceptChanges()
            rd.Close()

            ' The computed columns are filled after all rows exist and before binding, so the grid
            ' shows them on first display.
            Napolni_Seznam_z_SD(False)

            ' Only id, datum, dan_beseda, standardna_pijaca and stopnja stay visible; datum and
            ' stopnja are bold, and datum takes the remaining width.
            With MAIN.DataGridView3
                .DataSource = Tabela_Seznam
                .Columns(0).HeaderText = Jezik.Sporocilo(21)
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCellsExceptHeader

                .Columns(1).HeaderText = Jezik.Sporocilo(20)
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(1).DefaultCellStyle.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point)
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                .Columns(2).HeaderText = "Dan-številka"
                .Columns(2).Visible = False

                .Columns(3).HeaderText = Jezik.Sporocilo(22)
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

                .Columns(4).HeaderText = "Čisti alkohol"
                .Columns(4).Visible = False

                .Columns(5).HeaderText = Jezik.Sporocilo(162)
                .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

                .Columns(6).HeaderText = Jezik.Sporocilo(23)
                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).DefaultCellStyle.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point)
                .Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

                .Columns(7).HeaderText = Jezik.Sporocilo(24)
                .Columns(7).Visible = False

                .Columns(8).HeaderText = Jezik.Sporocilo(25)
                .Columns(8).Visible = False

                .Columns(9).HeaderText = Jezik.Sporocilo(26)
                .Columns(9).Visible = False

                .Columns(10).HeaderText = Jezik.Sporocilo(27)
                .Columns(10).Visible = False

                .RowsDefaultCellStyle.BackColor = Color.Bisque
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

                ' Sorting by datum descending shows the newest day first, whatever id order the
                ' rows were read in.
                .Sort(.Columns("datum"), System.ComponentModel.ListSortDirection.Descending)
            End With

            ' Taken after binding, so it tracks the current row of the newly bound table.
            Currency_Seznam = DirectCast(MAIN.DataGridView3.BindingContext(Tabela_Seznam), CurrencyManager)
            MAIN.ToolStripLabel1.Text = Jezik.Sporocilo(28) & " " & Tabela_Seznam.Rows.Count & "]"

        Catch ex As Exception
            MsgBox(Jezik.Sporocilo(29) & Leto & "!" & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a number into text with a period as decimal separator for the SQL literals. CDec
    ''' parses with the current culture and writes the value back in that culture, then each comma
    ''' is replaced, e.g. 12,5 becomes 12.5; swapping one character for one keeps the length, so the
    ''' fixed loop bound stays valid. Text that is not a number makes CDec throw.
    ''' </summary>
    Public Function Zamenjaj(ByVal Stevilka As String)
        Dim Polje As New TextBox

        With Polje
            .Text = Stevilka
            .Text = CDec(.Text)

            For a As Integer = 0 To Len(.Text) - 1
                .SelectionStart = a
                .SelectionLength = 1
                If .SelectedText = "," Then .SelectedText = "."
            Next

            Return .Text
        End With
    End Function

    ''' <summary>
    ''' Removes every apostrophe so the text fits inside the single-quoted literals that the insert
    ''' and update statements build. After each removal the scan restarts at Znova, because the text
    ''' is one character shorter and the For bound was fixed at the old length, e.g. it's becomes
    ''' its. Empty text is returned empty.
    ''' </summary>
    Public Function Filtriraj_SQL(ByVal Vsebina As String)
        Dim Polje As New TextBox

        With Polje
            .Text = Vsebina
Znova:
            For a As Integer = 0 To Len(.Text) - 1
                .SelectionStart = a
                .SelectionLength = 1
                If .SelectedText = "'" Then .SelectedText = "" : GoTo Znova
            Next

            Return .Text
        End With
    End Function

    ''' <summary>
    ''' Inserts a new entry (Uredi False) or updates entry Vnos_ID (Uredi True) in the table for
    ''' Datum's year, then reloads the selected year and calls MAIN.Klikni_DataGrid. Returns True on
    ''' success; on any error it shows message 53 and returns False.
    ''' </summary>
    Public Function Shrani_Uredi_Vnos(ByVal Datum As Date, ByVal Stopnja As Integer, ByVal Vino As Decimal, ByVal Pivo As Decimal, ByVal Zgano As Decimal, ByVal Opis As String, ByVal Uredi As Boolean, ByVal Vnos_ID As Integer)
        Try
            ' The weekday enum converts to its number as text, e.g. Monday gives 1, which
            ' Nalozi_Seznam_Dni reads back.
            Dim Dan As String = Datum.DayOfWeek

            ' When Metricni_Sistem is False, the amounts are multiplied by 29.573 before storing,
            ' e.g. 10 becomes 295.73.
            If Statistike.Metricni_Sistem = False Then
                Vino = Vino * 29.573
                Pivo = Pivo * 29.573
                Zgano = Zgano * 29.573
            End If

            ' The entry goes into the table of its own date's year, which is created here if the
            ' year list lacks it. An edited entry whose date leaves the selected year's table is
            ' inserted into its new year's table and deleted from the old one.
            Dim Staro_Leto As String = ""
            ' The old table is taken to be the year currently selected in the combo box, not a
            ' year read from the entry itself.
            If Uredi = True And Datum.Year.ToString <> MAIN.ToolStripComboBox1.SelectedItem Then
                Staro_Leto = MAIN.ToolStripComboBox1.SelectedItem
                Uredi = False
            End If
            ' This must run before the connection below is opened, because Preveri_Leto's Finally
            ' closes the shared connection and disposes the shared command.
            Preveri_Leto(Datum.Year)

            If conn.State = ConnectionState.Open Then conn.Close()
            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

            conn.Open()
            cmd = conn.CreateCommand
            If Uredi = False Then
                ' Amounts pass through Zamenjaj for a period separator and the description through
                ' Filtriraj_SQL; Datum is written in its string form, which Nalozi_Seznam_Dni
                ' parses back.
                cmd.CommandText = "INSERT INTO L_" & Datum.Year & " (datum, dan, stopnja, vino, pivo, zgano, opis) " & "VALUES ('" & Datum & "', '" & Dan & "', '" & Stopnja & "', '" & Zamenjaj(Vino) & "', '" & Zamenjaj(Pivo) & "', '" & Zamenjaj(Zgano) & "', '" & Filtriraj_SQL(Opis) & "');"
            Else
                cmd.CommandText = "UPDATE L_" & Datum.Year & " SET datum='" & Datum & "', dan='" & Dan & "', stopnja='" & Stopnja & "', vino='" & Zamenjaj(Vino) & "', pivo='" & Zamenjaj(Pivo) & "', zgano='" & Zamenjaj(Zgano) & "', opis='" & Filtriraj_SQL(Opis) & "' WHERE id='" & Vnos_ID & "';"
            End If
            cmd.ExecuteNonQuery()
            If Staro_Leto <> "" Then
                ' The old row is removed only after the new one was written, so a failed insert
                ' leaves the entry in its old year.
                cmd.CommandText = "DELETE FROM L_" & Staro_Leto & " WHERE id=@id;"
                cmd.Parameters.AddWithValue("@id", Vnos_ID)
                cmd.ExecuteNonQuery()
            End If

            ' This reloads the selected year, not Datum's year, so an entry saved to another year
            ' does not appear in the list shown afterwards.
            Nalozi_Seznam_Dni(MAIN.ToolStripComboBox1.SelectedItem)
            MAIN.Klikni_DataGrid()

            Return True

        Catch ex As Exception
            MsgBox(Jezik.Sporocilo(53) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
            Return False

        Finally
            cmd.Dispose()
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes entry ID from the selected year's table and reloads that year; errors show message
    ''' 54. An ID with no matching row deletes nothing and still reloads.
    ''' </summary>
    Public Sub Brisi_Vnos(ByVal ID As Integer)
        Try
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

            conn.Open()
            cmd = conn.CreateCommand
            cmd.CommandText = "DELETE FROM L_" & MAIN.ToolStripComboBox1.SelectedItem & " WHERE id='" & ID & "';"
            cmd.ExecuteNonQuery()

            Nalozi_Seznam_Dni(MAIN.ToolStripComboBox1.SelectedItem)

        Catch ex As Exception
            MsgBox(Jezik.Sporocilo(54) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Imports year 2001 from the registry into table L_2001: the value names under the year key
    ''' are dates, and each value becomes one entry. CreateSubKey opens the keys or creates them
    ''' empty, in which case nothing is imported. L_2001 must already exist for the inserts to
    ''' succeed. With no Catch, a failure closes the key and connection and passes the exception to
    ''' the caller, skipping the final message.
    ''' </summary>
    Public Sub Pretvori_Stare_Podatke()
        Dim Leto As String = "2001"
        Dim Datum As Date
        Dim Stevilka_dneva As Integer
        Dim Podatek As String
        Dim Datum_Stopnja As Integer

        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.CurrentUser
        Dim Kljuc As Microsoft.Win32.RegistryKey
        Kljuc = regKey.CreateSubKey("Software\VB and VBA Program Settings\Drink Prog\" & Leto)
        ' The year key is read once for its value names and closed, reopened below for the values,
        ' and the settings key is read in between.
        Dim Datumi As System.Array = Kljuc.GetValueNames
        Kljuc.Close()

        Kljuc = regKey.CreateSubKey("Software\VB and VBA Program Settings\Drink Prog\Nastavitve")

        ' The registry holds one total per drink for the year. Dividing it by the number of dated
        ' values gives every day the same share, so a total of 3000 over 100 dates gives 30 per
        ' day. With no dated values nothing is imported, and the divisor stays 1.
        Dim Vino As Decimal = Kljuc.GetValue(Leto & "Vino") / Math.Max(Datumi.Length, 1)
        Dim Pivo As Decimal = Kljuc.GetValue(Leto & "Pivo") / Math.Max(Datumi.Length, 1)
        Dim Zgano As Decimal = Kljuc.GetValue(Leto & "Zgano") / Math.Max(Datumi.Length, 1)
        Kljuc.Close()

        Kljuc = regKey.CreateSubKey("Software\VB and VBA Program Settings\Drink Prog\" & Leto)

        Try
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

            conn.Open()
            cmd = conn.CreateCommand

            ' Each date gets the same per-day amounts computed above, its own weekday number, and
            ' the stopnja and description packed into its value.
            For Dan As Integer = 0 To Datumi.Length - 1
                Datum = Datumi(Dan)
                Stevilka_dneva = Datum.DayOfWeek
                Podatek = Kljuc.GetValue(Datumi(Dan))

                ' The first character of the value is the stopnja and the rest is the description,
                ' e.g. 2abc gives stopnja 2 and opis abc; a one-character value gives an empty
                ' description.
                Datum_Stopnja = Podatek.Remove(1, Podatek.Length - 1)
                Podatek = Podatek.Remove(0, 1)

                cmd.CommandText = "INSERT INTO L_" & Leto & " (datum, dan, stopnja, vino, pivo, zgano, opis) " & "VALUES ('" & Datum & "', '" & Stevilka_dneva & "', '" & Datum_Stopnja & "', '" & Zamenjaj(Vino) & "', '" & Zamenjaj(Pivo) & "', '" & Zamenjaj(Zgano) & "', '" & Filtriraj_SQL(Podatek) & "');"
                cmd.ExecuteNonQuery()
            Next
        Finally
            Kljuc.Close()
            cmd.Dispose()
            conn.Close()
        End Try

        ' Reports the number of dated values read from the year key.
        MsgBox("Fertik - " & Datumi.Length & " vnosov", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Fills cisti_alkohol and standardna_pijaca for every row of Tabela_Seznam (False) or of
    ''' Statistike.Tabela_Skupni_Vnosi (True), which must therefore carry the same vino, pivo, zgano
    ''' and result columns. Each amount is multiplied by its Statistike factor and divided by 1000
    ''' and 0.785, and the sum is multiplied back by 1000; standardna_pijaca is that sum divided by
    ''' Statistike.Standardna_Pijaca.
    ''' </summary>
    Public Sub Napolni_Seznam_z_SD(ByVal Skupni_Vnosi As Boolean)
        If Skupni_Vnosi = False Then
            For Each Vrstica As DataRow In Tabela_Seznam.Rows
                Dim Vino, Pivo, Zgano As Decimal

                ' E.g. vino 200 with a wine factor of 12 and no beer or spirits: 200 × 12 / 1000 /
                ' 0.785 ≈ 3.0573, and times 1000 that gives 3057.3 after rounding.
                Vino = Vrstica.Item("vino") * Statistike.Cisti_Alkohol_Vino / 1000 / 0.785
                Pivo = Vrstica.Item("pivo") * Statistike.Cisti_Alkohol_Pivo / 1000 / 0.785
                Zgano = Vrstica.Item("zgano") * Statistike.Cisti_Alkohol_Zgano / 1000 / 0.785

                ' FormatNumber rounds to one decimal as text, which the Decimal column converts
                ' back on assignment.
                Vrstica.Item("cisti_alkohol") = FormatNumber((Vino + Pivo + Zgano) * 1000, 1)
                Vrstica.Item("standardna_pijaca") = FormatNumber(((Vino + Pivo + Zgano) * 1000) / Statistike.Standardna_Pijaca, 1)
            Next
        Else
            For Each Vrstica As DataRow In Statistike.Tabela_Skupni_Vnosi.Rows
                Dim Vino, Pivo, Zgano As Decimal

                Vino = Vrstica.Item("vino") * Statistike.Cisti_Alkohol_Vino / 1000 / 0.785
                Pivo = Vrstica.Item("pivo") * Statistike.Cisti_Alkohol_Pivo / 1000 / 0.785
                Zgano = Vrstica.Item("zgano") * Statistike.Cisti_Alkohol_Zgano / 1000 / 0.785

                Vrstica.Item("cisti_alkohol") = FormatNumber((Vino + Pivo + Zgano) * 1000, 1)
                Vrstica.Item("standardna_pijaca") = FormatNumber(((Vino + Pivo + Zgano) * 1000) / Statistike.Standardna_Pijaca, 1)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Creates table L_ plus Leto_L and adds the year to the combo box only when the combo lacks
    ''' it. The combo is the only record consulted, so Nalozi_Combo_Leta must have filled it first;
    ''' otherwise CREATE TABLE fails on an existing table and the error box shows only the exception
    ''' text. Finally disposes the command and closes the connection even when nothing was created.
    ''' </summary>
    Public Sub Preveri_Leto(ByVal Leto_L As String)
        Try
            If MAIN.ToolStripComboBox1.Items.Contains(Leto_L) = False Then
                If conn.State = ConnectionState.Open Then conn.Close()
                conn.ConnectionString = "Data Source=" & MAIN.Prog_Baza & ";New=False;Version=3;UTF8Encoding=True;"

                conn.Open()
                cmd = conn.CreateCommand

                cmd.CommandText = "CREATE TABLE L_" & Leto_L & " (id INTEGER PRIMARY KEY AUTOINCREMENT,datum TEXT,dan TEXT,stopnja NUMERIC,vino NUMERIC,pivo NUMERIC,zgano NUMERIC,opis TEXT); "
                cmd.ExecuteNonQuery()

                MAIN.ToolStripComboBox1.Items.Add(Leto_L)
            End If
        Catch ex As Exception
            MsgBox(System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close()
        End Try
    End Sub

End Module
