''' <summary>
''' Window "Scheiben"; the layout is FRM_Leerfenster's.
''' </summary>
Public Class FRM_Scheiben
    Inherits FRM_Leerfenster

    Public Sub New()
        MyBase.New("Scheiben")
    End Sub
End Class
