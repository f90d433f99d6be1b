Imports System.Data.SQLite

Module Serijska
    ' The registration store is drinkprog.dll beside the exe: an SQLite database with one table
    ' for the stored serial and user name. The SQLite library on this system has no encryption,
    ' so no password is set on it.

    Public Sub Ustvari_DrinkProg_DLL()
        Using conn As New SQLiteConnection("Data Source=" & MAIN.Prog_Serijska_Baza & ";New=True;Version=3;UTF8Encoding=True;")
            conn.Open()
            Using cmd As SQLiteCommand = conn.CreateCommand
                cmd.CommandText = "CREATE TABLE Registracija (serijska TEXT, uporabnik TEXT);"
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns the stored serial ("" where there is none) and puts the stored user name into
    ''' MAIN.Prog_Registracija_User.
    ''' </summary>
    Public Function Dobi_Shranjeno_Serijsko() As String
        Dim Serijska As String = ""
        Try
            Using conn As New SQLiteConnection("Data Source=" & MAIN.Prog_Serijska_Baza & ";New=False;Version=3;UTF8Encoding=True;")
                conn.Open()
                Using cmd As SQLiteCommand = conn.CreateCommand
                    cmd.CommandText = "SELECT serijska, uporabnik FROM Registracija;"
                    Using rd As IDataReader = cmd.ExecuteReader
                        While rd.Read
                            Serijska = Convert.ToString(rd.Item("serijska"))
                            MAIN.Prog_Registracija_User = Convert.ToString(rd.Item("uporabnik"))
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Serijska = ""
        End Try
        Return Serijska
    End Function

    ' The licence check stays in force: no serial scheme is known here and no key is made, so it
    ' accepts no serial, empty or not, and the copy stays unregistered.
    Public Function Preveri_Registracijo(ByVal Serijska As String) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Shows the unregistered state: the "go pro" picture on MAIN and, while the statistics window
    ''' is open, its link to the registration page. The statistics window is not created here.
    ''' </summary>
    Public Sub Nastavi_Prog_Glede_na_Registracijo()
        MAIN.PictureBox2.Visible = Not MAIN.Prog_Registracija
        If My.Forms.m_Statistike_Ogled IsNot Nothing AndAlso Not My.Forms.m_Statistike_Ogled.IsDisposed Then
            My.Forms.m_Statistike_Ogled.LinkLabel1.Visible = Not MAIN.Prog_Registracija
        End If
    End Sub

End Module
