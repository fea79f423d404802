<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Login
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
        Me.LBL_User = New System.Windows.Forms.Label()
        Me.TXT_User = New System.Windows.Forms.TextBox()
        Me.LBL_PW = New System.Windows.Forms.Label()
        Me.TXT_PW = New System.Windows.Forms.TextBox()
        Me.BTM_Login = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBL_User
        '
        Me.LBL_User.AutoSize = True
        Me.LBL_User.Location = New System.Drawing.Point(25, 28)
        Me.LBL_User.Name = "LBL_User"
        Me.LBL_User.TabIndex = 3
        Me.LBL_User.Text = "Anwender"
        '
        'TXT_User
        '
        Me.TXT_User.Location = New System.Drawing.Point(120, 25)
        Me.TXT_User.Name = "TXT_User"
        Me.TXT_User.Size = New System.Drawing.Size(210, 25)
        Me.TXT_User.TabIndex = 0
        '
        'LBL_PW
        '
        Me.LBL_PW.AutoSize = True
        Me.LBL_PW.Location = New System.Drawing.Point(25, 68)
        Me.LBL_PW.Name = "LBL_PW"
        Me.LBL_PW.TabIndex = 4
        Me.LBL_PW.Text = "Passwort"
        '
        'TXT_PW
        '
        Me.TXT_PW.Location = New System.Drawing.Point(120, 65)
        Me.TXT_PW.Name = "TXT_PW"
        Me.TXT_PW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_PW.Size = New System.Drawing.Size(210, 25)
        Me.TXT_PW.TabIndex = 1
        '
        'BTM_Login
        '
        Me.BTM_Login.Location = New System.Drawing.Point(210, 115)
        Me.BTM_Login.Name = "BTM_Login"
        Me.BTM_Login.Size = New System.Drawing.Size(120, 30)
        Me.BTM_Login.TabIndex = 2
        Me.BTM_Login.Text = "Anmelden"
        Me.BTM_Login.UseVisualStyleBackColor = True
        '
        'FRM_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(Me.BTM_Login)
        Me.Controls.Add(Me.TXT_PW)
        Me.Controls.Add(Me.LBL_PW)
        Me.Controls.Add(Me.TXT_User)
        Me.Controls.Add(Me.LBL_User)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anmeldung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LBL_User As Label
    Friend WithEvents TXT_User As TextBox
    Friend WithEvents LBL_PW As Label
    Friend WithEvents TXT_PW As TextBox
    Friend WithEvents BTM_Login As Button
End Class
