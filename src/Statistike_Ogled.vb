' Statistics form that, on load, takes the main window's icon, runs the registration-dependent
' setup, titles its seven tabs with Sporocilo texts and then fills them through a fixed series of
' helper calls; its link label opens MAIN's registration info address.
Partial Public Class Statistike_Ogled
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    Private Sub Statistike_Ogled_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MAIN.Icon

        Nastavi_Prog_Glede_na_Registracijo()

        ' Tabs are reached by index 0 to 6, so the control needs at least seven pages or Item
        ' throws.
        TabControl1.TabPages.Item(0).Text = Sporocilo(71)
        TabControl1.TabPages.Item(1).Text = Sporocilo(161)
        TabControl1.TabPages.Item(2).Text = Sporocilo(72)
        TabControl1.TabPages.Item(3).Text = Sporocilo(73)
        TabControl1.TabPages.Item(4).Text = Sporocilo(74)
        TabControl1.TabPages.Item(5).Text = Sporocilo(75)
        TabControl1.TabPages.Item(6).Text = Sporocilo(76)

        Osnovni_Podatki()

        Letna_Kolicina_Popitega()

        Dnevi_v_Letu()

        Stopnje_v_Letu()

        Letni_Casi()

        Meseci_v_Letu()

        Zabave_v_Letih()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MAIN.Odpri_Naslov(MAIN.Prog_Register_Info_URL)
    End Sub
End Class
