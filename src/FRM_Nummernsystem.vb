''' <summary>
''' Info window on the material number system; the layout is FRM_Werkstoffinfo's.
''' </summary>
Public Class FRM_Nummernsystem
    Inherits FRM_Werkstoffinfo

    Public Sub New()
        MyBase.New("Werkstoffnummern",
                   "Werkstoffnummern nach DIN EN 10027-2 haben die Form" & vbCrLf & "1.XXXX. Die 1 steht für Stahl, die nächsten beiden Ziffern" & vbCrLf & "für die Stahlgruppe, die letzten für die Sorte." & vbCrLf & vbCrLf & "Beispiele: 1.0037 = S235JR, 1.7225 = 42CrMo4," & vbCrLf & "1.4301 = X5CrNi18-10.")
    End Sub
End Class
