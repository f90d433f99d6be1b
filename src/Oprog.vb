''' <summary>
''' Shows the application title and version from the assembly info, and either the stored registered
''' user name or an unregistered text, chosen by MAIN.Prog_Registracija.
''' </summary>
Public Class Oprog

    Private Sub Oprog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MAIN.Icon
        Me.Text = Sporocilo(10)
        Label1.Text = My.Application.Info.Title
        Label2.Text = Sporocilo(57) & ": " & My.Application.Info.Version.ToString
        If MAIN.Prog_Registracija = True Then
            Label3.Text = Sporocilo(58) & ": " & MAIN.Prog_Registracija_User
        Else
            Label3.Text = Sporocilo(59)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
