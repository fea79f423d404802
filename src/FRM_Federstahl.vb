''' <summary>
''' Code side of the partial form; the controls and layout live in InitializeComponent.
''' </summary>
Public Class FRM_Federstahl

End Class
