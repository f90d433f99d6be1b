''' <summary>
''' Lets the user pick the program's language from ListView1, whose items carry a display name as
''' their text and a file name in subitem 1. Loading sets translated captions and fills the list.
''' Selecting an item shows that file's details. Button1 stores the choice in My.Settings, then
''' calls the refresh routines on MAIN before closing.
''' </summary>
Public Class Jezik_Ogled

    Private Sub Jezik_Ogled_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MAIN.Icon
        Me.Text = Sporocilo(9)
        Label1.Text = Sporocilo(55) & ":"
        Button1.Text = Sporocilo(56)
        Button2.Text = Sporocilo(46)
        Nalozi_Spisek_Jezikov()
    End Sub

    ''' <summary>Subitem 1 of an item holds its file name in Jezik_Mapa.</summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, so with no item selected
        ' SelectedItems(0) would throw.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Prikazi_Podrobnosti_Jezika(Jezik_Mapa & ListView1.SelectedItems(0).SubItems(1).Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        My.Settings.Prog_Jezik_Datoteka = ListView1.SelectedItems(0).SubItems(1).Text
        My.Settings.Prog_Jezik_Ime = ListView1.SelectedItems(0).Text
        ' The choice is saved before the refresh calls below run, and the form closes only after
        ' they finish.
        My.Settings.Save()
        Nalozi_Izbran_Jezik()
        Preimenuj_MAIN()
        Nalozi_Seznam_Dni(MAIN.ToolStripComboBox1.SelectedItem)
        MAIN.Klikni_DataGrid()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MAIN.Odpri_Naslov("mailto:" & LinkLabel1.Text)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MAIN.Odpri_Naslov(LinkLabel2.Text)
    End Sub
End Class
