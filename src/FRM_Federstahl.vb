''' <summary>
''' Info window on spring steel; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Federstahl
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Federstahl",
                   "Federstähle haben eine hohe Elastizitätsgrenze und können" & vbCrLf & "stark verformt werden, ohne bleibend verformt zu werden." & vbCrLf & "Sie werden meist vergütet oder kaltverfestigt." & vbCrLf & vbCrLf & "Verwendung: Schrauben- und Blattfedern, Federringe," & vbCrLf & "Sicherungsringe und Spannelemente.")
    End Sub
End Class
