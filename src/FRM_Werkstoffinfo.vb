''' <summary>
''' Layout shared by the material info windows: a heading and a description. Each window is named
''' after its own class and titled "Info" and its heading.
''' </summary>
Public Class FRM_Werkstoffinfo

    Protected Sub New(Ueberschrift As String, Beschreibung As String)
        InitializeComponent()
        Me.Name = Me.GetType().Name
        Me.Text = "Info " & Ueberschrift
        LBL_Ueberschrift.Text = Ueberschrift
        Label1.Text = Beschreibung
    End Sub
End Class
