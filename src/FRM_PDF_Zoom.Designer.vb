<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PDF_Zoom
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WB_Zoom = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'WB_Zoom
        '
        Me.WB_Zoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WB_Zoom.Location = New System.Drawing.Point(0, 0)
        Me.WB_Zoom.Name = "WB_Zoom"
        Me.WB_Zoom.Size = New System.Drawing.Size(1067, 800)
        Me.WB_Zoom.TabIndex = 0
        '
        'FRM_PDF_Zoom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 800)
        Me.Controls.Add(Me.WB_Zoom)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_PDF_Zoom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vollansicht"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WB_Zoom As WebBrowser
End Class
