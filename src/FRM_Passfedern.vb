''' <summary>
''' Window "Passfedern"; the layout is FRM_Leerfenster's.
''' </summary>
Public Class FRM_Passfedern
    Inherits FRM_Leerfenster

    Public Sub New()
        MyBase.New("Passfedern")
    End Sub
End Class
