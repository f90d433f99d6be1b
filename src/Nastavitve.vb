''' <summary>
''' Copies twelve text fields and two choices from My.Settings into the form. Button1 checks the
''' numeric fields, writes everything back and saves, then calls Osvezi_Nastavitve,
''' Nalozi_Seznam_Dni and MAIN.Klikni_DataGrid before closing. Button2 closes without saving.
''' </summary>
Public Class Nastavitve

    Private Sub Nastavitve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MAIN.Icon
        Me.Text = Sporocilo(8)
        Label1.Text = Sporocilo(136) & ":"
        Label2.Text = Sporocilo(137) & ":"
        Label3.Text = Sporocilo(140) & ":"
        Label4.Text = Sporocilo(143) & ":"
        Label5.Text = Sporocilo(147) & ":"
        Label6.Text = Sporocilo(144)
        Label7.Text = Sporocilo(145)
        Label8.Text = Sporocilo(146)
        Label9.Text = Sporocilo(24) & ":"
        Label10.Text = Sporocilo(25) & ":"
        Label11.Text = Sporocilo(26) & ":"
        Button1.Text = Sporocilo(45)
        Button2.Text = Sporocilo(46)
        ' The item order is tied to the settings: index 0 of each combo is what Button1 stores as
        ' True.
        ComboBox1.Items.AddRange(New Object() {Sporocilo(138), Sporocilo(139)})
        ComboBox2.Items.AddRange(New Object() {Sporocilo(141), Sporocilo(142)})

        With My.Settings
            TextBox1.Text = .User_Teza
            ' User_Spol True is male, the first item; Prog_Metricni_Sistem True is the first unit item.
            ComboBox1.SelectedIndex = If(.User_Spol, 0, 1)
            ComboBox2.SelectedIndex = If(.Prog_Metricni_Sistem, 0, 1)
            TextBox2.Text = .Prog_Dovoljen_Alkohol_Kri
            TextBox3.Text = .Prog_Standardna_Pijaca
            TextBox4.Text = .Prog_Drzavno_Povprecje_Vino
            TextBox5.Text = .User_Pijaca_Vino_Ime
            TextBox6.Text = .User_Pijaca_Vino_Kolicina
            TextBox7.Text = .Prog_Drzavno_Povprecje_Pivo
            TextBox8.Text = .User_Pijaca_Pivo_Ime
            TextBox9.Text = .User_Pijaca_Pivo_Kolicina
            TextBox10.Text = .Prog_Drzavno_Povprecje_Zgano
            TextBox11.Text = .User_Pijaca_Zgano_Ime
            TextBox12.Text = .User_Pijaca_Zgano_Kolicina
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every numeric field is checked before any setting is written, so one bad entry leaves
        ' all settings unchanged and the first failing box gets the focus. TextBox5, 8 and 11 hold
        ' names and are not checked.
        For Each Polje As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox6, TextBox7, TextBox9, TextBox10, TextBox12}
            If Not IsNumeric(Polje.Text) Then
                MsgBox(Sporocilo(47), MsgBoxStyle.Exclamation)
                Polje.Focus()
                Exit Sub
            End If
        Next

        With My.Settings
            ' The check above guards these CDec calls; without it, a non-numeric entry would throw
            ' here.
            .User_Teza = CDec(TextBox1.Text)
            .User_Spol = (ComboBox1.SelectedIndex = 0)
            .Prog_Metricni_Sistem = (ComboBox2.SelectedIndex = 0)
            .Prog_Dovoljen_Alkohol_Kri = CDec(TextBox2.Text)
            .Prog_Standardna_Pijaca = CDec(TextBox3.Text)
            ' TextBox4, 7 and 10 must be numeric to pass the check, yet they are stored as the
            ' text itself.
            .Prog_Drzavno_Povprecje_Vino = TextBox4.Text
            .User_Pijaca_Vino_Ime = TextBox5.Text
            .User_Pijaca_Vino_Kolicina = CDec(TextBox6.Text)
            .Prog_Drzavno_Povprecje_Pivo = TextBox7.Text
            .User_Pijaca_Pivo_Ime = TextBox8.Text
            .User_Pijaca_Pivo_Kolicina = CDec(TextBox9.Text)
            .Prog_Drzavno_Povprecje_Zgano = TextBox10.Text
            .User_Pijaca_Zgano_Ime = TextBox11.Text
            .User_Pijaca_Zgano_Kolicina = CDec(TextBox12.Text)
            ' Save is the MySettings override, which reassigns every property before the base
            ' save.
            .Save()
        End With

        ' The refresh runs only after Save, and only when every numeric field has passed the
        ' check.
        Osvezi_Nastavitve()
        Nalozi_Seznam_Dni(MAIN.ToolStripComboBox1.SelectedItem)
        MAIN.Klikni_DataGrid()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
