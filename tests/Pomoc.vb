Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>All tests share one program; its windows are closed after the last one.</summary>
<CollectionDefinition("Program")>
Public Class Program_Zbirka
    Implements ICollectionFixture(Of Zapiranje)
End Class

Public Class Zapiranje
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class

''' <summary>Starts the program afresh for each test, as a user's first start in an empty folder.</summary>
Module Pomoc
    Public ReadOnly Mapa As String = AppDomain.CurrentDomain.BaseDirectory

    ' The program's default form instances.
    Public ReadOnly Property MAIN As Drink_Prog.MAIN
        Get
            Return Drink_Prog.My.MyProject.Forms.MAIN
        End Get
    End Property
    Public ReadOnly Property Vnos As Drink_Prog.Vnos
        Get
            Return Drink_Prog.My.MyProject.Forms.Vnos
        End Get
    End Property

    Public Sub Nov_Zagon(Optional ByVal Prazna_Mapa As Boolean = True)
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("en-US")
        Thread.CurrentThread.CurrentCulture = CultureInfo.DefaultThreadCurrentCulture
        Call New Zapiranje().Dispose()
        If Prazna_Mapa Then
            SQLite.SQLiteConnection.ClearAllPools()
            For Each Datoteka In {"Baza.s3db", "drinkprog.dll"}
                File.Delete(Path.Combine(Mapa, Datoteka))
            Next
            ' No settings saved yet, as on a user's first start.
            For Each Datoteka In Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories)
                If Datoteka.Contains("xunit.console.exe_") Then File.Delete(Datoteka)
            Next
            Drink_Prog.My.MySettings.Default.Reload()
        Else
            ' The next start reads the settings that the last one saved.
            Drink_Prog.My.MySettings.Default.Reload()
        End If
        MAIN.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action and answers every message box it shows with the given button; returns the
    ''' texts of those boxes.
    ''' </summary>
    Public Function Sporocila(ByVal Akcija As Action, Optional ByVal Odgovor As DialogResult = DialogResult.OK) As List(Of String)
        Dim Besedila As New List(Of String)
        Dim Ura As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler Ura.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If f.GetType.Name = "MessageBoxForm" Then
                                         Besedilo_Okna(f, Besedila)
                                         f.DialogResult = Odgovor
                                     End If
                                 Next
                             End Sub
        Ura.Start()
        Try
            Akcija()
        Finally
            Ura.Stop()
            Ura.Dispose()
        End Try
        Return Besedila
    End Function

    Private Sub Besedilo_Okna(ByVal f As Form, ByVal Besedila As List(Of String))
        Besedila.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
    End Sub

    ''' <summary>Adds an entry through the entry editor, as toolbar button 3 does.</summary>
    Public Sub Dodaj_Vnos(ByVal Datum As Date, ByVal Stopnja As Integer, ByVal Vino As String, ByVal Pivo As String, ByVal Zgano As String, Optional ByVal Opis As String = "")
        MAIN.ToolStripButton3.PerformClick()
        Vnos.MonthCalendar1.SetDate(Datum)
        Vnos.TextBox2.Text = Vino
        Vnos.TextBox3.Text = Pivo
        Vnos.TextBox4.Text = Zgano
        Vnos.RichTextBox1.Text = Opis
        CType(Vnos.Controls.Item("RadioButton" & Stopnja), RadioButton).Checked = True
        Vnos.Button1.PerformClick()
    End Sub
End Module
