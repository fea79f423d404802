''' <summary>
''' Info window on non-ferrous metals; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Nichteisenmetalle
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Nichteisenmetalle",
                   "Nichteisenmetalle sind alle Metalle außer Eisen, zum Beispiel" & vbCrLf & "Aluminium, Kupfer, Zink, Zinn, Titan und ihre Legierungen" & vbCrLf & "wie Messing und Bronze. Sie sind oft leicht, gut leitend" & vbCrLf & "und korrosionsbeständig." & vbCrLf & vbCrLf & "Verwendung: Leichtbau, Elektrotechnik, Gleitlager, Armaturen.")
    End Sub
End Class
