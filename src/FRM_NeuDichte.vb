''' <summary>
''' Window "Neue Dichte"; the layout is FRM_Leerfenster's.
''' </summary>
Public Class FRM_NeuDichte
    Inherits FRM_Leerfenster

    Public Sub New()
        MyBase.New("Neue Dichte")
    End Sub
End Class
