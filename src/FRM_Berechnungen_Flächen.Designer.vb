<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FRM_Berechnungen_Flächen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim WerkstoffLabel As System.Windows.Forms.Label
        Dim DichteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Berechnungen_Flächen))
        Me.BT_Ergebnis = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LB_a = New System.Windows.Forms.Label()
        Me.TB_Höhe = New System.Windows.Forms.TextBox()
        Me.lb_SeiteA = New System.Windows.Forms.Label()
        Me.TB_SeiteB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_SeiteA = New System.Windows.Forms.TextBox()
        Me.LB_SeiteB = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LB_h = New System.Windows.Forms.Label()
        Me.LB_Höhe = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LB_b = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BT_Formel_A = New System.Windows.Forms.Button()
        Me.LB_Volumen = New System.Windows.Forms.Label()
        Me.LB_Dichte = New System.Windows.Forms.Label()
        Me.LB_Gewicht = New System.Windows.Forms.Label()
        Me.LB_Dichte_Einheit = New System.Windows.Forms.Label()
        Me.LB_Torlalin = New System.Windows.Forms.Label()
        Me.BTM_DichteNeu = New System.Windows.Forms.Button()
        Me.CBO_WerkstoffDB = New System.Windows.Forms.ComboBox()
        Me.TXT_DichteDB = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        WerkstoffLabel = New System.Windows.Forms.Label()
        DichteLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WerkstoffLabel
        '
        WerkstoffLabel.AutoSize = True
        WerkstoffLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WerkstoffLabel.Location = New System.Drawing.Point(425, 160)
        WerkstoffLabel.Name = "WerkstoffLabel"
        WerkstoffLabel.Size = New System.Drawing.Size(75, 19)
        WerkstoffLabel.TabIndex = 11
        WerkstoffLabel.Text = "Werkstoff:"
        '
        'DichteLabel
        '
        DichteLabel.AutoSize = True
        DichteLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DichteLabel.Location = New System.Drawing.Point(430, 213)
        DichteLabel.Name = "DichteLabel"
        DichteLabel.Size = New System.Drawing.Size(55, 19)
        DichteLabel.TabIndex = 13
        DichteLabel.Text = "Dichte:"
        '
        'BT_Ergebnis
        '
        Me.BT_Ergebnis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Ergebnis.Location = New System.Drawing.Point(15, 305)
        Me.BT_Ergebnis.Name = "BT_Ergebnis"
        Me.BT_Ergebnis.Size = New System.Drawing.Size(143, 30)
        Me.BT_Ergebnis.TabIndex = 8
        Me.BT_Ergebnis.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LB_a)
        Me.GroupBox1.Controls.Add(Me.TB_Höhe)
        Me.GroupBox1.Controls.Add(Me.lb_SeiteA)
        Me.GroupBox1.Controls.Add(Me.TB_SeiteB)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TB_SeiteA)
        Me.GroupBox1.Controls.Add(Me.LB_SeiteB)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LB_h)
        Me.GroupBox1.Controls.Add(Me.LB_Höhe)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LB_b)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 143)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingabefelder"
        '
        'LB_a
        '
        Me.LB_a.AutoSize = True
        Me.LB_a.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LB_a.Location = New System.Drawing.Point(18, 31)
        Me.LB_a.Name = "LB_a"
        Me.LB_a.Size = New System.Drawing.Size(29, 19)
        Me.LB_a.TabIndex = 1
        Me.LB_a.Text = "a ="
        Me.LB_a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TB_Höhe
        '
        Me.TB_Höhe.AcceptsReturn = True
        Me.TB_Höhe.Location = New System.Drawing.Point(55, 97)
        Me.TB_Höhe.MaxLength = 10
        Me.TB_Höhe.Name = "TB_Höhe"
        Me.TB_Höhe.Size = New System.Drawing.Size(64, 27)
        Me.TB_Höhe.TabIndex = 2
        Me.TB_Höhe.Text = "0"
        Me.TB_Höhe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_SeiteA
        '
        Me.lb_SeiteA.AutoSize = True
        Me.lb_SeiteA.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_SeiteA.Location = New System.Drawing.Point(166, 31)
        Me.lb_SeiteA.Name = "lb_SeiteA"
        Me.lb_SeiteA.Size = New System.Drawing.Size(55, 19)
        Me.lb_SeiteA.TabIndex = 1
        Me.lb_SeiteA.Text = "Seite a"
        '
        'TB_SeiteB
        '
        Me.TB_SeiteB.AcceptsReturn = True
        Me.TB_SeiteB.Location = New System.Drawing.Point(55, 64)
        Me.TB_SeiteB.MaxLength = 10
        Me.TB_SeiteB.Name = "TB_SeiteB"
        Me.TB_SeiteB.Size = New System.Drawing.Size(64, 27)
        Me.TB_SeiteB.TabIndex = 2
        Me.TB_SeiteB.Text = "0"
        Me.TB_SeiteB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 19)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "mm"
        '
        'TB_SeiteA
        '
        Me.TB_SeiteA.AcceptsReturn = True
        Me.TB_SeiteA.Location = New System.Drawing.Point(55, 31)
        Me.TB_SeiteA.Name = "TB_SeiteA"
        Me.TB_SeiteA.Size = New System.Drawing.Size(64, 27)
        Me.TB_SeiteA.TabIndex = 2
        Me.TB_SeiteA.Text = "0"
        Me.TB_SeiteA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LB_SeiteB
        '
        Me.LB_SeiteB.AutoSize = True
        Me.LB_SeiteB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_SeiteB.Location = New System.Drawing.Point(166, 67)
        Me.LB_SeiteB.Name = "LB_SeiteB"
        Me.LB_SeiteB.Size = New System.Drawing.Size(56, 19)
        Me.LB_SeiteB.TabIndex = 1
        Me.LB_SeiteB.Text = "Seite b"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(125, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 19)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "mm"
        '
        'LB_h
        '
        Me.LB_h.AutoSize = True
        Me.LB_h.Location = New System.Drawing.Point(21, 100)
        Me.LB_h.Name = "LB_h"
        Me.LB_h.Size = New System.Drawing.Size(29, 19)
        Me.LB_h.TabIndex = 1
        Me.LB_h.Text = "h ="
        Me.LB_h.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_Höhe
        '
        Me.LB_Höhe.AutoSize = True
        Me.LB_Höhe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Höhe.Location = New System.Drawing.Point(166, 103)
        Me.LB_Höhe.Name = "LB_Höhe"
        Me.LB_Höhe.Size = New System.Drawing.Size(45, 19)
        Me.LB_Höhe.TabIndex = 1
        Me.LB_Höhe.Text = "Höhe"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "mm"
        '
        'LB_b
        '
        Me.LB_b.AutoSize = True
        Me.LB_b.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LB_b.Location = New System.Drawing.Point(18, 65)
        Me.LB_b.Name = "LB_b"
        Me.LB_b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LB_b.Size = New System.Drawing.Size(29, 19)
        Me.LB_b.TabIndex = 1
        Me.LB_b.Text = "b ="
        Me.LB_b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Fläche:"
        '
        'BT_Formel_A
        '
        Me.BT_Formel_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BT_Formel_A.Enabled = False
        Me.BT_Formel_A.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BT_Formel_A.FlatAppearance.BorderSize = 3
        Me.BT_Formel_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BT_Formel_A.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Formel_A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BT_Formel_A.Location = New System.Drawing.Point(15, 50)
        Me.BT_Formel_A.Name = "BT_Formel_A"
        Me.BT_Formel_A.Size = New System.Drawing.Size(110, 48)
        Me.BT_Formel_A.TabIndex = 5
        Me.BT_Formel_A.UseVisualStyleBackColor = False
        '
        'LB_Volumen
        '
        Me.LB_Volumen.AutoSize = True
        Me.LB_Volumen.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Volumen.Location = New System.Drawing.Point(430, 15)
        Me.LB_Volumen.Name = "LB_Volumen"
        Me.LB_Volumen.Size = New System.Drawing.Size(73, 19)
        Me.LB_Volumen.TabIndex = 6
        Me.LB_Volumen.Text = "Volumen:"
        '
        'LB_Dichte
        '
        Me.LB_Dichte.AutoSize = True
        Me.LB_Dichte.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Dichte.Location = New System.Drawing.Point(580, 15)
        Me.LB_Dichte.Name = "LB_Dichte"
        Me.LB_Dichte.Size = New System.Drawing.Size(57, 19)
        Me.LB_Dichte.TabIndex = 6
        Me.LB_Dichte.Text = "Dichte:"
        '
        'LB_Gewicht
        '
        Me.LB_Gewicht.AutoSize = True
        Me.LB_Gewicht.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Gewicht.Location = New System.Drawing.Point(730, 15)
        Me.LB_Gewicht.Name = "LB_Gewicht"
        Me.LB_Gewicht.Size = New System.Drawing.Size(55, 19)
        Me.LB_Gewicht.TabIndex = 6
        Me.LB_Gewicht.Text = "Masse:"
        '
        'LB_Dichte_Einheit
        '
        Me.LB_Dichte_Einheit.AutoSize = True
        Me.LB_Dichte_Einheit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Dichte_Einheit.Location = New System.Drawing.Point(485, 239)
        Me.LB_Dichte_Einheit.Name = "LB_Dichte_Einheit"
        Me.LB_Dichte_Einheit.Size = New System.Drawing.Size(56, 19)
        Me.LB_Dichte_Einheit.TabIndex = 15
        Me.LB_Dichte_Einheit.Text = "kg/dm³"
        '
        'LB_Torlalin
        '
        Me.LB_Torlalin.AutoSize = True
        Me.LB_Torlalin.Font = New System.Drawing.Font("Chiller", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Torlalin.Location = New System.Drawing.Point(755, 321)
        Me.LB_Torlalin.Name = "LB_Torlalin"
        Me.LB_Torlalin.Size = New System.Drawing.Size(112, 31)
        Me.LB_Torlalin.TabIndex = 16
        Me.LB_Torlalin.Text = "J.Torlalin"
        '
        'BTM_DichteNeu
        '
        Me.BTM_DichteNeu.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTM_DichteNeu.Location = New System.Drawing.Point(707, 180)
        Me.BTM_DichteNeu.Name = "BTM_DichteNeu"
        Me.BTM_DichteNeu.Size = New System.Drawing.Size(30, 30)
        Me.BTM_DichteNeu.TabIndex = 0
        Me.BTM_DichteNeu.TabStop = False
        Me.BTM_DichteNeu.Text = "+"
        Me.BTM_DichteNeu.UseVisualStyleBackColor = True
        Me.BTM_DichteNeu.Visible = False
        '
        'CBO_WerkstoffDB
        '
        Me.CBO_WerkstoffDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBO_WerkstoffDB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBO_WerkstoffDB.FormattingEnabled = True
        Me.CBO_WerkstoffDB.Location = New System.Drawing.Point(430, 180)
        Me.CBO_WerkstoffDB.Name = "CBO_WerkstoffDB"
        Me.CBO_WerkstoffDB.Size = New System.Drawing.Size(260, 27)
        Me.CBO_WerkstoffDB.Sorted = True
        Me.CBO_WerkstoffDB.TabIndex = 0
        Me.CBO_WerkstoffDB.TabStop = False
        '
        'TXT_DichteDB
        '
        Me.TXT_DichteDB.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TXT_DichteDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_DichteDB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DichteDB.Location = New System.Drawing.Point(430, 235)
        Me.TXT_DichteDB.MaxLength = 7
        Me.TXT_DichteDB.Name = "TXT_DichteDB"
        Me.TXT_DichteDB.ReadOnly = True
        Me.TXT_DichteDB.Size = New System.Drawing.Size(55, 27)
        Me.TXT_DichteDB.TabIndex = 19
        Me.TXT_DichteDB.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Masse
        Me.PictureBox1.Location = New System.Drawing.Point(734, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Dichte
        Me.PictureBox2.Location = New System.Drawing.Point(584, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(431, 37)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'FRM_Berechnungen_Flächen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 361)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TXT_DichteDB)
        Me.Controls.Add(Me.CBO_WerkstoffDB)
        Me.Controls.Add(Me.BTM_DichteNeu)
        Me.Controls.Add(Me.LB_Torlalin)
        Me.Controls.Add(Me.LB_Dichte_Einheit)
        Me.Controls.Add(DichteLabel)
        Me.Controls.Add(WerkstoffLabel)
        Me.Controls.Add(Me.BT_Ergebnis)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LB_Gewicht)
        Me.Controls.Add(Me.LB_Dichte)
        Me.Controls.Add(Me.LB_Volumen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_Formel_A)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Berechnungen_Flächen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flächenberechnung"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BT_Ergebnis As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LB_a As Label
    Friend WithEvents TB_Höhe As TextBox
    Friend WithEvents lb_SeiteA As Label
    Friend WithEvents TB_SeiteB As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TB_SeiteA As TextBox
    Friend WithEvents LB_SeiteB As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents LB_h As Label
    Friend WithEvents LB_Höhe As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LB_b As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents BT_Formel_A As Button
    Friend WithEvents LB_Volumen As Label
    Friend WithEvents LB_Dichte As Label
    Friend WithEvents LB_Gewicht As Label
    Friend WithEvents CB_Werkstoff As ComboBox
    Friend WithEvents LB_Dichte_Einheit As Label
    Friend WithEvents LB_Torlalin As Label
    Friend WithEvents BTM_DichteNeu As Button
    Friend WithEvents CBO_WerkstoffDB As ComboBox
    Friend WithEvents TXT_DichteDB As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
End Class
