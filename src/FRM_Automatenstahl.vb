''' <summary>
''' Info window on free-cutting steel; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Automatenstahl
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Automatenstahl",
                   "Automatenstähle enthalten Schwefel und oft Blei. Die Zusätze" & vbCrLf & "bilden kurze Späne, so dass sich die Stähle auf Drehautomaten" & vbCrLf & "mit hoher Schnittgeschwindigkeit zerspanen lassen." & vbCrLf & vbCrLf & "Verwendung: Drehteile in großen Stückzahlen wie Bolzen," & vbCrLf & "Stifte, Buchsen und Schrauben.")
    End Sub
End Class
