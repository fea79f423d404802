''' <summary>
''' Full view of the standard's PDF that the main menu's PDF() last downloaded.
''' </summary>
Public Class FRM_PDF_Zoom
    Private Sub FRM_PDF_Zoom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WB_Zoom.Navigate("C:\Users\Public\Downloads\Norm.pdf")
    End Sub
End Class
