''' <summary>
''' Info window on case-hardening steel; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Einsatzstahl
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Einsatzstahl",
                   "Einsatzstähle haben wenig Kohlenstoff (etwa 0,1 bis 0,2 %)." & vbCrLf & "Beim Einsatzhärten wird die Randschicht aufgekohlt und" & vbCrLf & "gehärtet: außen hart und verschleißfest, innen zäh." & vbCrLf & vbCrLf & "Verwendung: Zahnräder, Nockenwellen, Bolzen und Wellen" & vbCrLf & "mit hoher Verschleißbeanspruchung.")
    End Sub
End Class
