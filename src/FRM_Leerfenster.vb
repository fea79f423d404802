''' <summary>
''' Layout shared by the windows whose content is not part of this program yet: an empty window,
''' named after its own class and carrying its title.
''' </summary>
Public Class FRM_Leerfenster

    Protected Sub New(Titel As String)
        InitializeComponent()
        Me.Name = Me.GetType().Name
        Me.Text = Titel
    End Sub
End Class
