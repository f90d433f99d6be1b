' Loads the program's interface text from SQLite language files in the lang folder, and lists
' those files so one can be chosen. Nalozi_Izbran_Jezik reads the Language table of the chosen
' file into Tabela_Jezik and fills Seznam_Jezik with the ids in the same order, so Sporocilo can
' turn a message number into its text. Preimenuj_MAIN then applies those texts to the main window.
' Nalozi_Spisek_Jezikov and Prikazi_Podrobnosti_Jezika read each file's Metadata table for the
' language picker. All queries share one module-level connection, command and reader, so only one
' query may be in progress at a time.
Imports System
Imports System.IO
Imports System.Threading
Imports System.Data.OleDb
Imports System.Data.SQLite
Imports System.Data.SQLite.SQLiteFunction

Imports System.Text
Imports System.Drawing.Bitmap
Imports System.Drawing
Imports System.Windows.Forms

Module Jezik
    ''' <summary>
    ''' Shared by every query method; each one closes it if open, replaces the connection string
    ''' with its own file, and closes it again in Finally.
    ''' </summary>
    Dim conn As New SQLiteConnection
    Dim cmd As New SQLiteCommand
    Dim rd As IDataReader

    ''' <summary>
    ''' The path ends with a backslash, so file names are appended to it directly.
    ''' </summary>
    Public Jezik_Mapa As String = My.Application.Info.DirectoryPath & "\lang\" 'Mapa jezikov.

    Public Tabela_Jezik As DataTable
    ''' <summary>
    ''' Used as a parallel index: item i holds the id of row i in Tabela_Jezik.
    ''' </summary>
    Public Seznam_Jezik As New ComboBox

    ''' <summary>
    ''' File names relative to Jezik_Mapa; the default is used when no setting exists and the
    ''' culture is not sl-SI, or when the chosen file is missing.
    ''' </summary>
    Public Jezik_Default = "lang_eng.s3db"
    Public Jezik_SLO = "lang_slo.s3db"


    Public Dolzina_Pijace_Max As Integer = 0 'Pri nalaganju jezika spremenimo, da dobimo največjo dolžino Pijače v glavnem oknu.


    Public Sub Nalozi_Spisek_Jezikov()
        ' Creating the folder first keeps GetFiles from failing when the folder does not exist
        ' yet.
        If Not Directory.Exists(Jezik_Mapa) Then Directory.CreateDirectory(Jezik_Mapa)


        Try
            Dim Mapa As New IO.DirectoryInfo(Jezik_Mapa)
            Dim Datoteke As IO.FileInfo() = Mapa.GetFiles

            Dim Datoteka As IO.FileInfo
            Dim Ime_Jezika As String = ""

            Jezik_Ogled.ListView1.View = View.Tile
            Jezik_Ogled.ListView1.TileSize = New Size(182, 35)
            Jezik_Ogled.ListView1.LargeImageList = Jezik_Ogled.ImageList1
            ' The two columns give each tile its two text lines: the language name and the file
            ' name.
            Jezik_Ogled.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {New System.Windows.Forms.ColumnHeader, New System.Windows.Forms.ColumnHeader})
            For Each Datoteka In Datoteke 'Zanka skozi vse datoteke.
                ' Any file whose name starts with "lang_" counts, whatever its extension, and is
                ' opened as an SQLite database.
                If Datoteka.Name.StartsWith("lang_") Then
                    ' On a failed read this returns "Error" after showing its own message, so the
                    ' file is still listed.
                    Ime_Jezika = Preberi_Opis_Jezika(Datoteka.FullName)
                    Dim Vnos1 As New ListViewItem(New String() {Ime_Jezika, Datoteka.Name}, 0)
                    Vnos1.Font = New Font("Tahoma", 9, FontStyle.Bold)
                    Vnos1.SubItems(1).Font = New Font("Tahoma", 8, FontStyle.Regular)
                    Jezik_Ogled.ListView1.Items.AddRange(New ListViewItem() {Vnos1})
                End If
            Next

        Catch ex As Exception
            MsgBox(Sporocilo(65) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns language_name from the Metadata table; with several rows the last one wins, and with
    ''' no rows the result is an empty string.
    ''' </summary>
    Public Function Preberi_Opis_Jezika(ByVal Datoteka As String)
        Try

            If conn.State = ConnectionState.Open Then conn.Close() '<-- preverimo stanje conn.
            conn.ConnectionString = "Data Source=" & Datoteka & ";New=False;Version=3;UTF8Encoding=True;" 'shranimo pot do datoteke s podatki

            conn.Open() 'odpremo bazo
            cmd = conn.CreateCommand

            cmd.CommandText = "SELECT language_name FROM Metadata;"

            rd = cmd.ExecuteReader

            Dim Ime_Jezika As String = ""
            While rd.Read
                Ime_Jezika = Convert.ToString(rd.Item(rd.GetOrdinal("language_name")))
            End While

            rd.Close()

            Return Ime_Jezika

        Catch ex As Exception
            MsgBox(Sporocilo(66) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
            Return "Error"
        Finally
            cmd.Dispose()
            conn.Close() 'zapremo bazo
        End Try
    End Function


    ''' <summary>
    ''' Texts 67 to 69 label the fields, so the current language must already be loaded.
    ''' </summary>
    Public Sub Prikazi_Podrobnosti_Jezika(ByVal Datoteka As String)
        Try

            If conn.State = ConnectionState.Open Then conn.Close() '<-- preverimo stanje conn.
            conn.ConnectionString = "Data Source=" & Datoteka & ";New=False;Version=3;UTF8Encoding=True;" 'shranimo pot do datoteke s podatki

            conn.Open() 'odpremo bazo
            cmd = conn.CreateCommand

            cmd.CommandText = "SELECT language_name, language_description, language_last_updated, creator_name, creator_mail, creator_url FROM Metadata;"

            rd = cmd.ExecuteReader

            ' Each row overwrites the controls, so only the last Metadata row stays on screen.
            While rd.Read
                With Jezik_Ogled
                    .Label5.Text = Sporocilo(67) & ": " & Convert.ToString(rd.Item(rd.GetOrdinal("language_name")))
                    .Label7.Text = Sporocilo(68) & ": " & Convert.ToString(rd.Item(rd.GetOrdinal("language_last_updated")))
                    .RichTextBox1.Text = Convert.ToString(rd.Item(rd.GetOrdinal("language_description")))
                    .Label22.Text = Sporocilo(69) & ": " & Convert.ToString(rd.Item(rd.GetOrdinal("creator_name")))
                    .LinkLabel1.Text = Convert.ToString(rd.Item(rd.GetOrdinal("creator_mail")))
                    .LinkLabel2.Text = Convert.ToString(rd.Item(rd.GetOrdinal("creator_url")))
                End With
            End While

            rd.Close()

        Catch ex As Exception
            MsgBox(Sporocilo(66) & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close() 'zapremo bazo
        End Try
    End Sub

    ''' <summary>
    ''' The saved setting comes first; when it is empty, the regional culture decides between
    ''' Slovenian and the default.
    ''' </summary>
    Public Sub Nalozi_Izbran_Jezik()
        Dim Jezik = My.Settings.Prog_Jezik_Datoteka

        If Jezik = "" Then
            ' The full culture name must match exactly, so only sl-SI selects Slovenian.
            If System.Threading.Thread.CurrentThread.CurrentCulture.ToString = "sl-SI" Then 'Preverimo regionalne nastavitve.
                Jezik = Jezik_SLO
            Else
                Jezik = Jezik_Default 'Če ni slovenske RN, naloži privzeto (angleški jezik).
            End If
        End If

        ' Only the chosen file is checked; if the default file is missing too, opening it fails in
        ' the Try and the Catch shows the error.
        If Not File.Exists(Jezik_Mapa & Jezik) Then Jezik = Jezik_Default

        Tabela_Jezik = New DataTable("Tabela jezik") 'Ustvarimo tabelo jezik in nato dodamo stolpce.
        ' Seznam_Jezik is cleared together with the new table so that row and item positions stay
        ' aligned.
        Seznam_Jezik.Items.Clear()
        With Tabela_Jezik
            .Columns.Add(New System.Data.DataColumn("id", Type.GetType("System.Decimal")))
            .Columns.Add(New System.Data.DataColumn("text", Type.GetType("System.String")))
            .Columns.Add(New System.Data.DataColumn("text_description", Type.GetType("System.String")))
        End With

        Dim Vrstica As DataRow

        Try
            If conn.State = ConnectionState.Open Then conn.Close() '<-- preverimo stanje conn.
            conn.ConnectionString = "Data Source=" & Jezik_Mapa & Jezik & ";New=False;Version=3;UTF8Encoding=True;" 'shranimo pot do datoteke s podatki

            conn.Open() 'odpremo bazo
            cmd = conn.CreateCommand

            cmd.CommandText = "SELECT id, text, text_description FROM Language;"
            rd = cmd.ExecuteReader
            While rd.Read
                Vrstica = Tabela_Jezik.NewRow
                ' Each id is written to the row and also appended to Seznam_Jezik, so both get the
                ' same index for that record.
                For Each Stolpec As DataColumn In Tabela_Jezik.Columns
                    If Stolpec.ColumnName = "id" Then
                        Vrstica.Item(Stolpec) = Convert.ToDecimal(rd.Item(rd.GetOrdinal("id")))
                        Seznam_Jezik.Items.Add(Convert.ToDecimal(rd.Item(rd.GetOrdinal("id"))))
                    ElseIf Stolpec.ColumnName = "text" Then
                        Vrstica.Item(Stolpec) = Convert.ToString(rd.Item(rd.GetOrdinal("text")))
                    ElseIf Stolpec.ColumnName = "text_description" Then
                        Vrstica.Item(Stolpec) = Convert.ToString(rd.Item(rd.GetOrdinal("text_description")))
                    End If
                Next
                Tabela_Jezik.Rows.Add(Vrstica)
            End While
            ' Marks the loaded rows as unchanged.
            Tabela_Jezik.AcceptChanges()
            rd.Close()

            ' A hidden auto-sizing label on MAIN measures each text's pixel width in MAIN's font.
            Dim testLabel As New Label
            testLabel.AutoSize = True
            MAIN.Controls.Add(testLabel)
            testLabel.Visible = False

            testLabel.Text = Sporocilo(24)
            ' Dolzina_Pijace_Max starts again from 0 on every load, so it holds the widest text of
            ' the language loaded last.
            Dolzina_Pijace_Max = 0
            If testLabel.Width > Dolzina_Pijace_Max Then Dolzina_Pijace_Max = testLabel.Width

            testLabel.Text = Sporocilo(25)
            If testLabel.Width > Dolzina_Pijace_Max Then Dolzina_Pijace_Max = testLabel.Width

            testLabel.Text = Sporocilo(26)
            If testLabel.Width > Dolzina_Pijace_Max Then Dolzina_Pijace_Max = testLabel.Width
            ' Adds a small margin: for widths of 60, 75 and 68 the maximum is 75, and the stored
            ' value is 79.
            Dolzina_Pijace_Max += 4
            testLabel.Dispose()

        Catch ex As Exception
            MsgBox("Error loading the Language file: " & Jezik & System.Environment.NewLine & System.Environment.NewLine & "Make sure that the file is located in the \lang directory." & System.Environment.NewLine & "You can get a new language file if you visit www.languages.example." & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.Critical)
        Finally
            cmd.Dispose()
            conn.Close() 'zapremo bazo
        End Try
    End Sub


    ''' <summary>
    ''' Must run after Nalozi_Izbran_Jezik; before that every caption becomes "#n missing!".
    ''' </summary>
    Public Sub Preimenuj_MAIN()
        With MAIN
            .ToolStripLabel2.Text = Sporocilo(1) & ":"
            .ToolStripButton3.Text = Sporocilo(2)
            ' Each tooltip copies the caption set on the line before it.
            .ToolStripButton3.ToolTipText = .ToolStripButton3.Text
            .ToolStripButton2.Text = Sporocilo(3)
            .ToolStripButton2.ToolTipText = .ToolStripButton2.Text
            .ToolStripButton4.Text = Sporocilo(4)
            .ToolStripButton4.ToolTipText = .ToolStripButton4.Text

            .ToolStripDropDownButton1.Text = Sporocilo(5)
            .ToolStripDropDownButton1.ToolTipText = .ToolStripDropDownButton1.Text
            .LetneStatistikeToolStripMenuItem.Text = Sporocilo(6) & "..."
            .SkupneStatistikeToolStripMenuItem.Text = Sporocilo(7) & "..."

            .ToolStripDropDownButton2.Text = Sporocilo(8)
            .ToolStripDropDownButton2.ToolTipText = .ToolStripDropDownButton2.Text
            ' Text 8 serves both the dropdown button and its menu item, which adds "...".
            .NastavitveToolStripMenuItem.Text = Sporocilo(8) & "..."
            .JezikToolStripMenuItem.Text = Sporocilo(9) & "..."

            .ToolStripButton1.Text = Sporocilo(10)
            .ToolStripButton1.ToolTipText = .ToolStripButton1.Text
            .ToolStripLabel3.Text = Sporocilo(30)

            .Label9.Text = Sporocilo(20) & ":"
            .Label8.Text = Sporocilo(31) & ":"
            ' Texts 24 to 26 are the same texts measured for Dolzina_Pijace_Max, here shown with a
            ' colon after them.
            .Label3.Text = Sporocilo(24) & ":"
            .Label4.Text = Sporocilo(25) & ":"
            .Label5.Text = Sporocilo(26) & ":"

            .Label12.Text = Sporocilo(32) & ":"
            .Label15.Text = Sporocilo(27) & ":"
            .Label18.Text = Sporocilo(33) & ":"
            .Label21.Text = Sporocilo(34) & ":"
            .Label24.Text = Sporocilo(35) & ":"
        End With
    End Sub

    ''' <summary>
    ''' Finds the record whose id equals Stevilka and returns its text column.
    ''' </summary>
    Public Function Sporocilo(ByVal Stevilka As Integer)
        Try
            ' FindStringExact matches the number's string form against each item's text, and the
            ' index it returns selects the row at the same position. If nothing matches, it gives
            ' -1, and Rows(-1) throws.
            Return Tabela_Jezik.Rows(Seznam_Jezik.FindStringExact(Stevilka))("text")
        Catch ex As Exception
            ' This also covers a call made before any language is loaded, when Tabela_Jezik is
            ' still Nothing.
            Return "#" & Stevilka & " missing!"
        End Try
    End Function

End Module
