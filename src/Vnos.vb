''' <summary>
''' A form for adding or editing one entry: a date from the calendar, three amounts, a level from 1
''' to 5 chosen by radio buttons, and a note. The caller sets Uredi and Vnos_ID before the form
''' loads. When Uredi is False, Load clears the fields to a fresh entry. While the user types, each
''' amount's unit label is recomputed. Button1 checks that all three amounts are numeric and hands
''' every value to Shrani_Uredi_Vnos, and the form closes only when that call returns True.
''' </summary>
Public Class Vnos
    Public Uredi As Boolean
    Public Vnos_ID As Integer

    Private Sub Vnos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MAIN.Icon
        Label1.Text = Sporocilo(43) & ":"
        Label2.Text = Sporocilo(24) & ":"
        Label3.Text = Sporocilo(25) & ":"
        Label4.Text = Sporocilo(26) & ":"
        Label5.Text = Sporocilo(44) & ":"
        Button1.Text = Sporocilo(45)
        Button2.Text = Sporocilo(46)
        ' MAIN fills the form before showing it for an edit; a new entry starts on today's date.
        If Uredi = False Then
            MonthCalendar1.SetDate(Date.Today)
            TextBox2.Text = "0"
            TextBox3.Text = "0"
            TextBox4.Text = "0"
            RadioButton1.Checked = True
        End If
        ' Run once here so the unit labels match Metricni_Sistem even when no TextChanged event
        ' has fired.
        Osvezi_Enote()
        ' DateChanged is raised only by a change of date, so the date label needs this first fill.
        Osvezi_Datum()
    End Sub

    ''' <summary>The chosen date is also written out beside the calendar.</summary>
    Private Sub Osvezi_Datum() Handles MonthCalendar1.DateChanged
        Label6.Text = Sporocilo(20) & ": " & MonthCalendar1.SelectionStart.ToLongDateString
    End Sub

    ''' <summary>
    ''' The label beside each amount shows its unit and, in brackets, the amount in L (mL / 1000)
    ''' or in gal (oz / 128).
    ''' </summary>
    Private Sub Osvezi_Enote() Handles TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged
        Dim Polja() As TextBox = {TextBox2, TextBox3, TextBox4}
        Dim Enote() As Label = {Label19, Label20, Label21}
        For i As Integer = 0 To 2
            Dim Kolicina As Decimal = 0
            ' Empty or non-numeric text counts as 0, so the label shows 0.00 while the text is
            ' unfinished. Metric 750 shows as "mL (0.75 L)", and 64 oz shows as "oz (0.50 gal)".
            If IsNumeric(Polja(i).Text) Then Kolicina = CDec(Polja(i).Text)
            If Metricni_Sistem = True Then
                Enote(i).Text = "mL (" & FormatNumber(Kolicina / 1000, 2) & " L)"
            Else
                Enote(i).Text = "oz (" & FormatNumber(Kolicina / 128, 2) & " gal)"
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All three amounts must pass IsNumeric before the CDec calls below. Otherwise message 47
        ' is shown and nothing is saved.
        If Not (IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text) And IsNumeric(TextBox4.Text)) Then
            MsgBox(Sporocilo(47), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Level 1 is the default, so RadioButton1 is never read here.
        Dim Stopnja As Integer = 1
        If RadioButton2.Checked Then Stopnja = 2
        If RadioButton3.Checked Then Stopnja = 3
        If RadioButton4.Checked Then Stopnja = 4
        If RadioButton5.Checked Then Stopnja = 5
        ' If saving returns anything but True, the form stays open with its values, so the user
        ' can correct them.
        If Shrani_Uredi_Vnos(MonthCalendar1.SelectionStart.Date, Stopnja, CDec(TextBox2.Text), CDec(TextBox3.Text), CDec(TextBox4.Text), RichTextBox1.Text, Uredi, Vnos_ID) = True Then Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
