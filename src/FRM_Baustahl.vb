''' <summary>
''' Info window on structural steel; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Baustahl
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Baustahl",
                   "Allgemeine Baustähle werden meist ohne Wärmebehandlung" & vbCrLf & "verwendet. Sie sind gut schweißbar und gut umformbar;" & vbCrLf & "in der Bezeichnung steht die Mindeststreckgrenze," & vbCrLf & "zum Beispiel S235 oder S355." & vbCrLf & vbCrLf & "Verwendung: Stahlbau, Maschinengestelle, Träger, Bleche.")
    End Sub
End Class
