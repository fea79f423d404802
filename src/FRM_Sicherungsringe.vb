''' <summary>
''' Window "Sicherungsringe"; the layout is FRM_Leerfenster's.
''' </summary>
Public Class FRM_Sicherungsringe
    Inherits FRM_Leerfenster

    Public Sub New()
        MyBase.New("Sicherungsringe")
    End Sub
End Class
