' Stand-in for the ChartFX Lite chart control: a Control that keeps the values it is given and
' paints them as bars (the default), a line or pie slices, with the title, the legends as the
' points' names, the Y axis title, a scale fitted by RecalcScale, point labels and grid lines.
Imports System.Collections.Generic
Imports System.Drawing.Drawing2D

Namespace SoftwareFX.ChartFX.Lite

    Public Class Chart
        Inherits Control

        Private Shared ReadOnly Privzete_Barve As Color() = {Color.SteelBlue, Color.Gold, Color.IndianRed, Color.SeaGreen, Color.Orange, Color.MediumPurple, Color.Teal, Color.Sienna}

        Private Vrednosti(-1, -1) As Double
        Private ReadOnly Legende As New Dictionary(Of Integer, String)
        Private ReadOnly Serije As New Dictionary(Of Integer, Barva)
        Private ReadOnly Tocke As New Dictionary(Of Integer, Barva)
        Private _Gallery As Gallery = Gallery.Bar

        Public ReadOnly Titles As New List(Of Naslov) From {New Naslov}
        Public ReadOnly AxisX As New Os
        Public ReadOnly AxisY As New Os
        Public SerLegBox As Boolean = False
        Public LegendBox As Boolean = False
        Public PointLabels As Boolean = False
        Public InsideColor As Color = Color.White
        Public LineWidth As Integer = 1
        Public TopGap As Integer = 0, BottomGap As Integer = 0, LeftGap As Integer = 0, RightGap As Integer = 0

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Gallery() As Gallery
            Get
                Return _Gallery
            End Get
            Set(ByVal value As Gallery)
                _Gallery = value
                Invalidate()
            End Set
        End Property

        Public Property NSeries() As Integer
            Get
                Return Vrednosti.GetLength(0)
            End Get
            Set(ByVal value As Integer)
                Preoblikuj(value, NValues)
            End Set
        End Property

        Public Property NValues() As Integer
            Get
                Return Vrednosti.GetLength(1)
            End Get
            Set(ByVal value As Integer)
                Preoblikuj(NSeries, value)
            End Set
        End Property

        ''' <summary>Starts a new set of data: every point of every series has no value yet.</summary>
        Public Sub OpenData(ByVal Vrsta As COD, ByVal Serij As Integer, ByVal Tock As Integer)
            ReDim Vrednosti(Serij - 1, Tock - 1)
            For s As Integer = 0 To Serij - 1
                For t As Integer = 0 To Tock - 1
                    Vrednosti(s, t) = Double.NaN
                Next
            Next
        End Sub

        Public Sub CloseData(ByVal Vrsta As COD)
            Invalidate()
        End Sub

        Public Property Value(ByVal Serija As Integer, ByVal Tocka As Integer) As Double
            Get
                Return Vrednosti(Serija, Tocka)
            End Get
            Set(ByVal value As Double)
                Vrednosti(Serija, Tocka) = value
            End Set
        End Property

        Public Property Legend(ByVal Tocka As Integer) As String
            Get
                Dim Besedilo As String = Nothing
                If Legende.TryGetValue(Tocka, Besedilo) Then Return Besedilo
                Return ""
            End Get
            Set(ByVal value As String)
                Legende(Tocka) = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property Series(ByVal i As Integer) As Barva
            Get
                If Not Serije.ContainsKey(i) Then Serije(i) = New Barva
                Return Serije(i)
            End Get
        End Property

        Public ReadOnly Property Point(ByVal i As Integer) As Barva
            Get
                If Not Tocke.ContainsKey(i) Then Tocke(i) = New Barva
                Return Tocke(i)
            End Get
        End Property

        ''' <summary>Fits the Y scale to the values: from 0 (or the lowest value below 0) to a round
        ''' step above the highest one, in about five steps.</summary>
        Public Sub RecalcScale()
            Dim Najmanj As Double = 0, Najvec As Double = 0
            For Each v As Double In Vrednosti
                If Double.IsNaN(v) Then Continue For
                Najmanj = Math.Min(Najmanj, v)
                Najvec = Math.Max(Najvec, v)
            Next
            If Najvec = Najmanj Then Najvec = Najmanj + 1
            ' Room above the highest value for its label; no step finer than the labels' decimals.
            Najvec += (Najvec - Najmanj) * 0.08
            Dim Korak As Double = Math.Max((Najvec - Najmanj) / 5, Math.Pow(10, -AxisY.LabelsFormat.Decimals))
            Dim Red As Double = Math.Pow(10, Math.Floor(Math.Log10(Korak)))
            For Each m As Double In {1, 2, 2.5, 5, 10}
                If m * Red >= Korak Then Korak = m * Red : Exit For
            Next
            AxisY.Korak = Korak
            AxisY.Min = Math.Floor(Najmanj / Korak) * Korak
            AxisY.Max = Math.Ceiling(Najvec / Korak) * Korak
            Invalidate()
        End Sub

        Private Sub Preoblikuj(ByVal Serij As Integer, ByVal Tock As Integer)
            Dim Stare = Vrednosti
            OpenData(COD.Values, Serij, Tock)
            For s As Integer = 0 To Math.Min(Serij, Stare.GetLength(0)) - 1
                For t As Integer = 0 To Math.Min(Tock, Stare.GetLength(1)) - 1
                    Vrednosti(s, t) = Stare(s, t)
                Next
            Next
            Invalidate()
        End Sub

        Private Function Barva_Tocke(ByVal Serija As Integer, ByVal Tocka As Integer, ByVal Po_Tockah As Boolean) As Color
            If Tocke.ContainsKey(Tocka) AndAlso Not Tocke(Tocka).Color.IsEmpty Then Return Tocke(Tocka).Color
            If Not Po_Tockah AndAlso Serije.ContainsKey(Serija) AndAlso Not Serije(Serija).Color.IsEmpty Then Return Serije(Serija).Color
            Return Privzete_Barve(If(Po_Tockah, Tocka, Serija) Mod Privzete_Barve.Length)
        End Function

        Private Function Oznaka(ByVal v As Double) As String
            Return v.ToString("N" & AxisY.LabelsFormat.Decimals)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim Okvir As New Rectangle(4 + LeftGap, 4 + TopGap, Width - 8 - LeftGap - RightGap, Height - 8 - TopGap - BottomGap)
            Dim Naslov As Naslov = Titles(0)
            If Naslov.Text <> "" Then
                Dim Visina As Integer = CInt(g.MeasureString(Naslov.Text, Font).Height)
                Using c As New SolidBrush(Naslov.TextColor)
                    g.DrawString(Naslov.Text, Font, c, New RectangleF(Okvir.X, Okvir.Y, Okvir.Width, Visina), New StringFormat With {.Alignment = StringAlignment.Center})
                End Using
                Okvir.Y += Visina : Okvir.Height -= Visina
            End If
            If Okvir.Width < 10 OrElse Okvir.Height < 10 OrElse NValues = 0 Then Exit Sub
            If _Gallery = Gallery.Pie Then Risi_Pito(g, Okvir) Else Risi_Osi(g, Okvir)
        End Sub

        Private Sub Risi_Pito(ByVal g As Graphics, ByVal Okvir As Rectangle)
            Dim Vsota As Double = 0
            For t As Integer = 0 To NValues - 1
                If Not Double.IsNaN(Vrednosti(0, t)) AndAlso Vrednosti(0, t) > 0 Then Vsota += Vrednosti(0, t)
            Next
            Dim Premer As Integer = Math.Min(Okvir.Height, Okvir.Width \ 2)
            Dim Krog As New Rectangle(Okvir.X, Okvir.Y + (Okvir.Height - Premer) \ 2, Premer, Premer)
            Dim Kot As Single = -90
            Dim Vrstica As Single = Okvir.Y
            For t As Integer = 0 To NValues - 1
                Dim v As Double = Vrednosti(0, t)
                Using c As New SolidBrush(Barva_Tocke(0, t, True))
                    If Vsota > 0 AndAlso Not Double.IsNaN(v) AndAlso v > 0 Then
                        Dim Lok As Single = CSng(360 * v / Vsota)
                        g.FillPie(c, Krog, Kot, Lok)
                        g.DrawPie(Pens.White, Krog, Kot, Lok)
                        Kot += Lok
                    End If
                    g.FillRectangle(c, Krog.Right + 8, Vrstica + 3, 10, 10)
                End Using
                Dim Besedilo As String = Legend(t)
                If Not Double.IsNaN(v) Then Besedilo &= ": " & Oznaka(v)
                g.DrawString(Besedilo, Font, Brushes.Black, Krog.Right + 22, Vrstica)
                Vrstica += Font.Height + 2
            Next
        End Sub

        Private Sub Risi_Osi(ByVal g As Graphics, ByVal Okvir As Rectangle)
            Dim Sirina_Oznak As Single = Math.Max(g.MeasureString(Oznaka(AxisY.Max), Font).Width, g.MeasureString(Oznaka(AxisY.Min), Font).Width)
            If AxisY.Title.Text <> "" Then Sirina_Oznak += Font.Height
            Dim Graf As New RectangleF(Okvir.X + Sirina_Oznak + 4, Okvir.Y + Font.Height \ 2, Okvir.Width - Sirina_Oznak - 8, Okvir.Height - Font.Height * 2 - 4)
            If Graf.Width < 4 OrElse Graf.Height < 4 Then Exit Sub
            Using c As New SolidBrush(InsideColor)
                g.FillRectangle(c, Graf)
            End Using
            Dim Razpon As Double = AxisY.Max - AxisY.Min
            If Razpon <= 0 Then Razpon = 1
            Dim Y = Function(v As Double) CSng(Graf.Bottom - (v - AxisY.Min) / Razpon * Graf.Height)

            ' The Y scale with its labels and, where asked, its grid lines.
            Using Mreza As New Pen(AxisY.Grid.Color) With {.DashStyle = AxisY.Grid.Style}, Tekst As New SolidBrush(AxisY.TextColor)
                Dim Koraki As Integer = CInt(Math.Round(Razpon / AxisY.Korak))
                For i As Integer = 0 To Math.Max(Koraki, 1)
                    Dim v As Double = AxisY.Min + i * AxisY.Korak
                    If v > AxisY.Max + AxisY.Korak / 2 Then Exit For
                    If AxisY.Gridlines Then g.DrawLine(Mreza, Graf.Left, Y(v), Graf.Right, Y(v))
                    Dim Besedilo As String = Oznaka(v)
                    g.DrawString(Besedilo, Font, Tekst, Graf.Left - g.MeasureString(Besedilo, Font).Width - 2, Y(v) - Font.Height \ 2)
                Next
            End Using
            If AxisY.Title.Text <> "" Then
                Dim Stanje = g.Save()
                g.TranslateTransform(Okvir.X, Graf.Top + Graf.Height / 2)
                g.RotateTransform(-90)
                g.DrawString(AxisY.Title.Text, Font, Brushes.Black, -g.MeasureString(AxisY.Title.Text, Font).Width / 2, 0)
                g.Restore(Stanje)
            End If

            ' One slot per point along X, with the point's legend below it.
            Dim Reza As Single = Graf.Width / NValues
            Using Mreza As New Pen(AxisX.Grid.Color) With {.DashStyle = AxisX.Grid.Style}, Tekst As New SolidBrush(AxisX.TextColor)
                For t As Integer = 0 To NValues - 1
                    Dim Sredina As Single = Graf.Left + Reza * (t + 0.5F)
                    If AxisX.Gridlines Then g.DrawLine(Mreza, Sredina, Graf.Top, Sredina, Graf.Bottom)
                    Dim Besedilo As String = Legend(t)
                    Dim Sirina As Single = g.MeasureString(Besedilo, Font).Width
                    g.DrawString(Besedilo, Font, Tekst, Sredina - Sirina / 2, Graf.Bottom + 2)
                Next
            End Using
            g.DrawRectangle(Pens.Gray, Graf.X, Graf.Y, Graf.Width, Graf.Height)

            For s As Integer = 0 To NSeries - 1
                Dim Prejsnja As PointF? = Nothing
                For t As Integer = 0 To NValues - 1
                    Dim v As Double = Vrednosti(s, t)
                    If Double.IsNaN(v) Then Prejsnja = Nothing : Continue For
                    Dim Sredina As Single = Graf.Left + Reza * (t + 0.5F)
                    Dim Vrh As Single = Y(v), Dno As Single = Y(Math.Max(AxisY.Min, Math.Min(0, AxisY.Max)))
                    If _Gallery = Gallery.Lines Then
                        Using p As New Pen(Barva_Tocke(s, -1, False), LineWidth)
                            If Prejsnja.HasValue Then g.DrawLine(p, Prejsnja.Value, New PointF(Sredina, Vrh))
                            g.DrawEllipse(p, Sredina - 2, Vrh - 2, 4, 4)
                        End Using
                        Prejsnja = New PointF(Sredina, Vrh)
                    Else
                        Dim Sirina As Single = Reza * 0.7F / NSeries
                        Using c As New SolidBrush(Barva_Tocke(s, t, False))
                            g.FillRectangle(c, Sredina - Reza * 0.35F + s * Sirina, Math.Min(Vrh, Dno), Sirina, Math.Abs(Dno - Vrh))
                        End Using
                    End If
                    If PointLabels Then
                        Dim Besedilo As String = Oznaka(v)
                        g.DrawString(Besedilo, Font, Brushes.Black, Sredina - g.MeasureString(Besedilo, Font).Width / 2, Vrh - Font.Height)
                    End If
                Next
            Next
        End Sub

    End Class

End Namespace
