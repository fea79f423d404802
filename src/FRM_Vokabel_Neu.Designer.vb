<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Vokabel_Neu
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
        Me.LBL_Englisch = New System.Windows.Forms.Label()
        Me.TXT_Englisch = New System.Windows.Forms.TextBox()
        Me.LBL_Deutsch = New System.Windows.Forms.Label()
        Me.TXT_Deutsch = New System.Windows.Forms.TextBox()
        Me.BTM_Save = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBL_Englisch
        '
        Me.LBL_Englisch.AutoSize = True
        Me.LBL_Englisch.Location = New System.Drawing.Point(25, 28)
        Me.LBL_Englisch.Name = "LBL_Englisch"
        Me.LBL_Englisch.TabIndex = 3
        Me.LBL_Englisch.Text = "Englisch"
        '
        'TXT_Englisch
        '
        Me.TXT_Englisch.Location = New System.Drawing.Point(120, 25)
        Me.TXT_Englisch.Name = "TXT_Englisch"
        Me.TXT_Englisch.Size = New System.Drawing.Size(270, 25)
        Me.TXT_Englisch.TabIndex = 0
        '
        'LBL_Deutsch
        '
        Me.LBL_Deutsch.AutoSize = True
        Me.LBL_Deutsch.Location = New System.Drawing.Point(25, 68)
        Me.LBL_Deutsch.Name = "LBL_Deutsch"
        Me.LBL_Deutsch.TabIndex = 4
        Me.LBL_Deutsch.Text = "Deutsch"
        '
        'TXT_Deutsch
        '
        Me.TXT_Deutsch.Location = New System.Drawing.Point(120, 65)
        Me.TXT_Deutsch.Name = "TXT_Deutsch"
        Me.TXT_Deutsch.Size = New System.Drawing.Size(270, 25)
        Me.TXT_Deutsch.TabIndex = 1
        '
        'BTM_Save
        '
        Me.BTM_Save.Location = New System.Drawing.Point(270, 115)
        Me.BTM_Save.Name = "BTM_Save"
        Me.BTM_Save.Size = New System.Drawing.Size(120, 30)
        Me.BTM_Save.TabIndex = 2
        Me.BTM_Save.Text = "Speichern"
        Me.BTM_Save.UseVisualStyleBackColor = True
        '
        'FRM_Vokabel_Neu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 170)
        Me.Controls.Add(Me.BTM_Save)
        Me.Controls.Add(Me.TXT_Deutsch)
        Me.Controls.Add(Me.LBL_Deutsch)
        Me.Controls.Add(Me.TXT_Englisch)
        Me.Controls.Add(Me.LBL_Englisch)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Vokabel_Neu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vokabel anlegen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LBL_Englisch As Label
    Friend WithEvents TXT_Englisch As TextBox
    Friend WithEvents LBL_Deutsch As Label
    Friend WithEvents TXT_Deutsch As TextBox
    Friend WithEvents BTM_Save As Button
End Class
