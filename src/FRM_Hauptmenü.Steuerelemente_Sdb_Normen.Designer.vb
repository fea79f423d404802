Partial Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents WB_Sdb As WebBrowser
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents TXT_Suche_Sdb As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents BTM_Vollansicht_Sdb As Button
    Friend WithEvents Label51 As Label
    Friend WithEvents RB_ISO As RadioButton
    Friend WithEvents RB_EN As RadioButton
    Friend WithEvents RB_DIN As RadioButton
    Friend WithEvents TXT_Suche_Norm_ISO As TextBox
    Friend WithEvents TXT_Suche_Norm_EN As TextBox
    Friend WithEvents TXT_Norm_KZ As TextBox
    Friend WithEvents CBO_Ausgabe As ComboBox
End Class
