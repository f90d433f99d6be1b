' Main window of a drink log that stores per-day amounts of wine, beer and spirits. At load it
' prepares language, files, registration, database and the year list, then shows the current
' year's days and the details of the selected day. Every detail view reads the row under
' Currency_Seznam into the shared DataRowView_Seznam and derives volumes, pure alcohol, breakdown
' time and a blood-alcohol estimate from shared factors and My.Settings. Toolbar and menu handlers
' open the entry, settings, language and statistics forms; editing first copies the current row
' into Vnos. The Zagon flag stops the year combo's change event from reloading the list while
' loading is still running.
Imports SoftwareFX.ChartFX.Lite
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Management


Public Class MAIN
    'Spremeljivke
    Public Prog_Baza As String = My.Application.Info.DirectoryPath & "\Baza.s3db"
    Public Prog_Serijska_Baza As String = My.Application.Info.DirectoryPath & "\drinkprog.dll"
    Public Prog_Serijska_Pass As String = "SERIAL_PASSWORD_PLACEHOLDER"
    ''' <summary>
    ''' True only while Form1_Load runs; ToolStripComboBox1_SelectedIndexChanged checks it and exits
    ''' early.
    ''' </summary>
    Dim Zagon As Boolean
    Public Prog_Page_URL As String = "http://www.tracker-app.example"
    Public Prog_Download_URL As String = "http://www.tracker-app.example/dl_eng.php"
    Public Prog_Language_URL As String = "http://www.tracker-app.example/lang_eng.php"
    Public Prog_Register_Info_URL As String = "http://www.tracker-app.example/version_eng.php"
    Public Prog_Register_Potek_URL As String = "http://www.tracker-app.example/forum/index.php?topic=17.msg34#msg34"
    ''' <summary>
    ''' Stays False unless Form1_Load finds a valid stored serial; the all-years statistics menu
    ''' checks it.
    ''' </summary>
    Public Prog_Registracija As Boolean = False
    Public Prog_Registracija_User As String = ""

    ' Mono's Process.Start(Naslov) opens no address on Linux (its shell-execute gives up before
    ' the desktop's opener), so there the address goes to xdg-open, a program on PATH.
    Public Sub Odpri_Naslov(ByVal Naslov As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The address is wrapped in quotes so that one containing spaces or ampersands reaches
            ' xdg-open as a single argument.
            Process.Start("xdg-open", """" & Naslov & """")
        Else
            Process.Start(Naslov)
        End If
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Zagon = True
        Nalozi_Izbran_Jezik()
        Preveri_Datoteke()

        ' Registration must be decided before Nastavi_Prog_Glede_na_Registracijo runs. A failed
        ' check leaves the default False in place.
        If Preveri_Registracijo(Dobi_Shranjeno_Serijsko) = True Then Prog_Registracija = True
        Nastavi_Prog_Glede_na_Registracijo()
        Preimenuj_MAIN()
        Preveri_Bazo()
        Nalozi_Combo_Leta()
        ' Setting SelectedItem raises SelectedIndexChanged, which does nothing here because Zagon
        ' is True. The load then fills the day list itself, after Osvezi_Nastavitve has refreshed
        ' the settings.
        ToolStripComboBox1.SelectedItem = Date.Now.Year.ToString
        Osvezi_Nastavitve()
        Nalozi_Seznam_Dni(ToolStripComboBox1.SelectedItem)
        Klikni_DataGrid()
        Zagon = False
    End Sub

    Public Sub Klikni_DataGrid()
        ' The click handler never reads its event arguments and takes the row from
        ' Currency_Seznam.Current, so passing Nothing simply refreshes the details of the current
        ' row.
        DataGridView3_CellClick(ToolStripComboBox1, Nothing)
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        If Zagon = True Then Exit Sub
        Nalozi_Seznam_Dni(ToolStripComboBox1.SelectedItem)
        DataGridView3_CellClick(ToolStripComboBox1, Nothing)
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        ' An empty year has no current row, so the labels keep their previous text.
        If Tabela_Seznam.Rows.Count = 0 Then Exit Sub
        DataRowView_Seznam = Currency_Seznam.Current
        Label10.Text = DataRowView_Seznam("datum") & " (" & DataRowView_Seznam("dan_beseda") & ")"
        ' The amount labels start after Label3 at a width taken from Jezik.Dolzina_Pijace_Max, so
        ' they line up whatever the drink names' length in the chosen language.
        Label2.Left = Label3.Left + Jezik.Dolzina_Pijace_Max
        Label6.Left = Label2.Left
        Label7.Left = Label2.Left
        Label14.Text = DataRowView_Seznam("stopnja")
        RichTextBox1.Text = DataRowView_Seznam("opis")
        ' Each amount is scaled by its own Cisti_Alkohol factor and the same two constants. The
        ' total is shown times 10 in dL, or times 33.814 in oz.
        Dim Vino_Cisti As Decimal = ((DataRowView_Seznam("vino") * Cisti_Alkohol_Vino) / 1000) / 0.785
        Dim Pivo_Cisti As Decimal = ((DataRowView_Seznam("pivo") * Cisti_Alkohol_Pivo) / 1000) / 0.785
        Dim Zgano_Cisti As Decimal = ((DataRowView_Seznam("zgano") * Cisti_Alkohol_Zgano) / 1000) / 0.785
        If Metricni_Sistem = True Then
            ' Metric display divides the stored amount by 100 for decilitres: 250 shows "2.5 dL".
            ' Otherwise it multiplies by 0.0338: 300 shows "10.1 oz".
            Label2.Text = FormatNumber(DataRowView_Seznam("vino") / 100, 1) & " dL"
            Label6.Text = FormatNumber(DataRowView_Seznam("pivo") / 100, 1) & " dL"
            Label7.Text = FormatNumber(DataRowView_Seznam("zgano") / 100, 1) & " dL"
            Label16.Text = FormatNumber((Vino_Cisti + Pivo_Cisti + Zgano_Cisti) * 10, 1) & " dL"
        Else
            Label2.Text = FormatNumber(DataRowView_Seznam("vino") * 0.0338, 1) & " oz"
            Label6.Text = FormatNumber(DataRowView_Seznam("pivo") * 0.0338, 1) & " oz"
            Label7.Text = FormatNumber(DataRowView_Seznam("zgano") * 0.0338, 1) & " oz"
            Label16.Text = FormatNumber((Vino_Cisti + Pivo_Cisti + Zgano_Cisti) * 33.814, 1) & " oz"
        End If
        Label16.Text = Label16.Text & "  [" & DataRowView_Seznam("standardna_pijaca") & " " & Sporocilo(155) & "]"

        Dim Vino_Razgradnja As Decimal = 0
        Dim Pivo_Razgradnja As Decimal = 0
        Dim Zgano_Razgradnja As Decimal = 0

        ' Breakdown time charges each drink's Razgradnja rate per 100 stored units. Example: 300
        ' of wine at a rate of 40 gives 120, and dividing by 60 shows "2.0 h".
        Vino_Razgradnja = (DataRowView_Seznam("vino") / 100) * Razgradnja_Vino
        Pivo_Razgradnja = (DataRowView_Seznam("pivo") / 100) * Razgradnja_Pivo
        Zgano_Razgradnja = (DataRowView_Seznam("zgano") / 100) * Razgradnja_Zgano

        Label19.Text = FormatNumber((Vino_Razgradnja + Pivo_Razgradnja + Zgano_Razgradnja) / 60, 1) & " h"

        Dim Casica As Decimal = 0
        Dim Skupaj As Decimal = 0
        Dim Promil_ene_casice As Decimal
        ' User_Spol True uses 0.7 times the body weight as the divisor, False uses 0.6. A weight
        ' of 70 gives 49 or 42.
        If My.Settings.User_Spol = True Then
            Casica = My.Settings.User_Teza * 0.7
        Else
            Casica = My.Settings.User_Teza * 0.6
        End If
        ' The weighted alcohol sum is rounded to one decimal before dividing. A sum of 24.5 with a
        ' divisor of 49 gives Skupaj 0.5.
        Promil_ene_casice = FormatNumber(((DataRowView_Seznam("vino") * Cisti_Alkohol_Vino) + _
            (DataRowView_Seznam("pivo") * Cisti_Alkohol_Pivo) + (DataRowView_Seznam("zgano") * Cisti_Alkohol_Zgano)), 1)
        Skupaj = Promil_ene_casice / Casica
        ' Both branches show the same numbers. Metric labels them g/kg and mg/L, the other branch
        ' labels both ‰. The second figure and the allowed limit from settings are both multiplied
        ' by 0.48.
        If Metricni_Sistem = True Then
            Label22.Text = FormatNumber(Skupaj, 2) & " g/kg " & Sporocilo(36)
            Label25.Text = Sporocilo(38) & ": " & My.Settings.Prog_Dovoljen_Alkohol_Kri & " g/kg " & Sporocilo(36)
            Label27.Text = FormatNumber(Skupaj * 0.48, 2) & " mg/L " & Sporocilo(37)
            Label26.Text = Sporocilo(38) & ": " & FormatNumber(My.Settings.Prog_Dovoljen_Alkohol_Kri * 0.48, 2) & " mg/L " & Sporocilo(37)
        Else
            Label22.Text = FormatNumber(Skupaj, 2) & " ‰"
            Label25.Text = Sporocilo(38) & ": " & My.Settings.Prog_Dovoljen_Alkohol_Kri & " ‰"
            Label27.Text = FormatNumber(Skupaj * 0.48, 2) & " ‰"
            Label26.Text = Sporocilo(38) & ": " & FormatNumber(My.Settings.Prog_Dovoljen_Alkohol_Kri * 0.48, 2) & " ‰"

        End If


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Oprog.Show()
    End Sub

    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        Odpri_Naslov(Prog_Page_URL)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Vnos.Show()
        Vnos.Text = ToolStripButton3.Text
        ' Uredi False puts the entry form into new-entry mode. Here it is set after Show, whereas
        ' the edit handler sets it before.
        Vnos.Uredi = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Tabela_Seznam.Rows.Count = 0 Then Exit Sub
        Vnos.Uredi = True
        DataRowView_Seznam = Currency_Seznam.Current
        ' Vnos_ID carries the row id so the entry form edits this day instead of adding one.
        Vnos.Vnos_ID = DataRowView_Seznam("id")
        Vnos.Text = ToolStripButton2.Text
        Vnos.MonthCalendar1.SetDate(System.Convert.ToDateTime(DataRowView_Seznam("datum")))
        If Metricni_Sistem = True Then
            Vnos.TextBox2.Text = FormatNumber(DataRowView_Seznam("vino"), 0)
            Vnos.TextBox3.Text = FormatNumber(DataRowView_Seznam("pivo"), 0)
            Vnos.TextBox4.Text = FormatNumber(DataRowView_Seznam("zgano"), 0)
        Else
            ' In non-metric mode the unit labels change to ounces and the amounts are converted
            ' with two decimals. Metric mode shows the stored amounts as whole numbers.
            Vnos.Label19.Text = "oz (0,00 gal)"
            Vnos.Label20.Text = "oz (0,00 gal)"
            Vnos.Label21.Text = "oz (0,00 gal)"
            Vnos.TextBox2.Text = FormatNumber(DataRowView_Seznam("vino") * 0.0338, 2)
            Vnos.TextBox3.Text = FormatNumber(DataRowView_Seznam("pivo") * 0.0338, 2)
            Vnos.TextBox4.Text = FormatNumber(DataRowView_Seznam("zgano") * 0.0338, 2)
        End If
        Vnos.RichTextBox1.Text = DataRowView_Seznam("opis")
        ' A stopnja outside 1 to 5 matches no case, so no radio button is set by this handler.
        Select Case CInt(DataRowView_Seznam("stopnja"))
            Case 1
                Vnos.RadioButton1.Checked = True
            Case 2
                Vnos.RadioButton2.Checked = True
            Case 3
                Vnos.RadioButton3.Checked = True
            Case 4
                Vnos.RadioButton4.Checked = True
            Case 5
                Vnos.RadioButton5.Checked = True
        End Select

        Vnos.Show()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            DataRowView_Seznam = Currency_Seznam.Current
            ' Nothing is deleted when the grid's current row index is not below the table's row
            ' count. Any exception, such as having no current row, ends the click silently.
            If Tabela_Seznam.Rows.Count <= DataGridView3.CurrentRow.Index Then
                Exit Sub
            End If
            Dim answer As DialogResult
            answer = MessageBox.Show(Sporocilo(40) & " " & DataRowView_Seznam("datum") & "?", Sporocilo(4), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = Windows.Forms.DialogResult.Yes Then
                Brisi_Vnos(DataRowView_Seznam("id"))

            End If
        Catch

        End Try
    End Sub

    Private Sub LetneStatistikeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetneStatistikeToolStripMenuItem.Click
        If Tabela_Seznam.Rows.Count = 0 Then
            MsgBox(Sporocilo(41), MsgBoxStyle.Critical)
        Else
            ' The yearly and all-years menus both open Statistike_Ogled. Only the
            ' Skupne_Statistike value set just before Show differs between them.
            Skupne_Statistike = False
            Statistike_Ogled.Show()
        End If
    End Sub

    Private Sub SkupneStatistikeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkupneStatistikeToolStripMenuItem.Click
        ' All-years statistics need registration, at least one entry and more than one year in the
        ' combo. Each failed check shows its own message.
        If Prog_Registracija = False Then
            MsgBox(Sporocilo(184), MsgBoxStyle.Information)
            Exit Sub
        End If
        If Tabela_Seznam.Rows.Count = 0 Then
            MsgBox(Sporocilo(41), MsgBoxStyle.Critical)
        ElseIf ToolStripComboBox1.Items.Count <= 1 Then
            MsgBox(Sporocilo(42), MsgBoxStyle.Critical)
        Else
            Skupne_Statistike = True
            Statistike_Ogled.Show()
        End If
    End Sub


    Private Sub NastavitveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastavitveToolStripMenuItem.Click
        Nastavitve.Show()
    End Sub

    Private Sub JezikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JezikToolStripMenuItem.Click
        Jezik_Ogled.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Odpri_Naslov(Prog_Register_Info_URL)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Unlike the other address handlers, this one passes a fixed address written inline rather
        ' than a field.
        Odpri_Naslov("http://www.partner-site.example")
    End Sub
End Class
