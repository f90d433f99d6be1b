' Stand-in for the ChartFX Lite chart control: the enums and the attribute objects that the
' program sets on a Chart (series, points, titles, axes).
Imports System.Drawing.Drawing2D

Namespace SoftwareFX.ChartFX.Lite

    Public Enum COD
        Values = 1
    End Enum

    Public Enum Gallery
        Bar
        Lines
        Pie
    End Enum

    Public Class Barva
        Public Color As Color = Color.Empty
    End Class

    Public Class Naslov
        Public Text As String = ""
        Public TextColor As Color = Color.Black
    End Class

    Public Class OblikaOznak
        Public Decimals As Integer = 0
    End Class

    Public Class Mreza
        Public Color As Color = Color.Silver
        Public Style As DashStyle = DashStyle.Solid
    End Class

    Public Class Os
        Public ReadOnly Title As New Naslov
        Public ReadOnly LabelsFormat As New OblikaOznak
        Public ReadOnly Grid As New Mreza
        Public Gridlines As Boolean = False
        Public TextColor As Color = Color.Black
        ' Set by RecalcScale.
        Public Min As Double = 0, Max As Double = 1, Korak As Double = 0.2
    End Class

End Namespace
