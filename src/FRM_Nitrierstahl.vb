''' <summary>
''' Info window on nitriding steel; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Nitrierstahl
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Nitrierstahl",
                   "Nitrierstähle enthalten Legierungselemente wie Chrom," & vbCrLf & "Aluminium und Molybdän, die mit Stickstoff harte Nitride" & vbCrLf & "bilden. Beim Nitrieren entsteht eine sehr harte, verschleiß-" & vbCrLf & "feste Randschicht bei geringem Verzug." & vbCrLf & vbCrLf & "Verwendung: Spindeln, Kurbelwellen, Zahnräder, Werkzeuge.")
    End Sub
End Class
